Partial Class frmGARVIDEXConverter
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'Label812
        '
        Me.Label812.Location = New System.Drawing.Point(95, 44)
        Me.Label812.Name = "Label812"
        Me.Label812.Size = New System.Drawing.Size(68, 13)
        Me.Label812.TabIndex = 3
        Me.Label812.Text = "Flash Writes:"
        '
        'Label1493
        '
        Me.Label1493.AutoSize = True
        Me.Label1493.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1493.Location = New System.Drawing.Point(275, 44)
        Me.Label1493.Name = "Label1493"
        Me.Label1493.Size = New System.Drawing.Size(189, 13)
        Me.Label1493.TabIndex = 8
        Me.Label1493.Text = "(Number of Times Flash was written to)"
        '
        'tbGARVIDEX3_FlashCount
        '
        Me.tbGARVIDEX3_FlashCount.Location = New System.Drawing.Point(169, 41)
        Me.tbGARVIDEX3_FlashCount.Name = "tbGARVIDEX3_FlashCount"
        Me.tbGARVIDEX3_FlashCount.ReadOnly = True
        Me.tbGARVIDEX3_FlashCount.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX3_FlashCount.TabIndex = 7
        Me.tbGARVIDEX3_FlashCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1503
        '
        Me.Label1503.AutoSize = True
        Me.Label1503.Location = New System.Drawing.Point(95, 44)
        Me.Label1503.Name = "Label1503"
        Me.Label1503.Size = New System.Drawing.Size(68, 13)
        Me.Label1503.TabIndex = 6
        Me.Label1503.Text = "Flash Writes:"
        '
        'tpGARVIDEX3_ControlSettings
        '
        Me.tpGARVIDEX3_ControlSettings.BackColor = System.Drawing.Color.Cornsilk
        Me.tpGARVIDEX3_ControlSettings.Controls.Add(Me.Label750)
        Me.tpGARVIDEX3_ControlSettings.Controls.Add(Me.Label751)
        Me.tpGARVIDEX3_ControlSettings.Controls.Add(Me.tbGARVIDEX3_FtunefAtFilterMax)
        Me.tpGARVIDEX3_ControlSettings.Controls.Add(Me.tbGARVIDEX3_FtuneFilterMax)
        Me.tpGARVIDEX3_ControlSettings.Controls.Add(Me.Label733)
        Me.tpGARVIDEX3_ControlSettings.Controls.Add(Me.Label734)
        Me.tpGARVIDEX3_ControlSettings.Controls.Add(Me.Label740)
        Me.tpGARVIDEX3_ControlSettings.Controls.Add(Me.tbGARVIDEX3_Ao1Filter)
        Me.tpGARVIDEX3_ControlSettings.Controls.Add(Me.tbGARVIDEX3_CfmFilter)
        Me.tpGARVIDEX3_ControlSettings.Controls.Add(Me.Label711)
        Me.tpGARVIDEX3_ControlSettings.Controls.Add(Me.Label712)
        Me.tpGARVIDEX3_ControlSettings.Controls.Add(Me.Label691)
        Me.tpGARVIDEX3_ControlSettings.Controls.Add(Me.Label692)
        Me.tpGARVIDEX3_ControlSettings.Controls.Add(Me.tbGARVIDEX3_DuctArea)
        Me.tpGARVIDEX3_ControlSettings.Controls.Add(Me.Label633)
        Me.tpGARVIDEX3_ControlSettings.Controls.Add(Me.Label1493)
        Me.tpGARVIDEX3_ControlSettings.Controls.Add(Me.tbGARVIDEX3_FlashCount)
        Me.tpGARVIDEX3_ControlSettings.Controls.Add(Me.Label1503)
        Me.tpGARVIDEX3_ControlSettings.Location = New System.Drawing.Point(4, 49)
        Me.tpGARVIDEX3_ControlSettings.Name = "tpGARVIDEX3_ControlSettings"
        Me.tpGARVIDEX3_ControlSettings.Padding = New System.Windows.Forms.Padding(3)
        Me.tpGARVIDEX3_ControlSettings.Size = New System.Drawing.Size(509, 624)
        Me.tpGARVIDEX3_ControlSettings.TabIndex = 13
        Me.tpGARVIDEX3_ControlSettings.Text = "Control Settings"
        '
        'Label750
        '
        Me.Label750.AutoSize = True
        Me.Label750.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label750.Location = New System.Drawing.Point(275, 174)
        Me.Label750.Name = "Label750"
        Me.Label750.Size = New System.Drawing.Size(109, 13)
        Me.Label750.TabIndex = 102
        Me.Label750.Text = "(Ftune F at Filter Max)"
        '
        'Label751
        '
        Me.Label751.AutoSize = True
        Me.Label751.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label751.Location = New System.Drawing.Point(275, 148)
        Me.Label751.Name = "Label751"
        Me.Label751.Size = New System.Drawing.Size(88, 13)
        Me.Label751.TabIndex = 101
        Me.Label751.Text = "(Ftune Filter Max)"
        '
        'tbGARVIDEX3_FtunefAtFilterMax
        '
        Me.tbGARVIDEX3_FtunefAtFilterMax.Location = New System.Drawing.Point(169, 171)
        Me.tbGARVIDEX3_FtunefAtFilterMax.Name = "tbGARVIDEX3_FtunefAtFilterMax"
        Me.tbGARVIDEX3_FtunefAtFilterMax.ReadOnly = True
        Me.tbGARVIDEX3_FtunefAtFilterMax.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX3_FtunefAtFilterMax.TabIndex = 100
        Me.tbGARVIDEX3_FtunefAtFilterMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_FtuneFilterMax
        '
        Me.tbGARVIDEX3_FtuneFilterMax.Location = New System.Drawing.Point(169, 145)
        Me.tbGARVIDEX3_FtuneFilterMax.Name = "tbGARVIDEX3_FtuneFilterMax"
        Me.tbGARVIDEX3_FtuneFilterMax.ReadOnly = True
        Me.tbGARVIDEX3_FtuneFilterMax.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX3_FtuneFilterMax.TabIndex = 99
        Me.tbGARVIDEX3_FtuneFilterMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label733
        '
        Me.Label733.AutoSize = True
        Me.Label733.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label733.Location = New System.Drawing.Point(275, 122)
        Me.Label733.Name = "Label733"
        Me.Label733.Size = New System.Drawing.Size(100, 13)
        Me.Label733.TabIndex = 98
        Me.Label733.Text = "(Analog Out 1 Filter)"
        '
        'Label734
        '
        Me.Label734.AutoSize = True
        Me.Label734.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label734.Location = New System.Drawing.Point(275, 96)
        Me.Label734.Name = "Label734"
        Me.Label734.Size = New System.Drawing.Size(60, 13)
        Me.Label734.TabIndex = 97
        Me.Label734.Text = "(CFM Filter)"
        '
        'Label740
        '
        Me.Label740.AutoSize = True
        Me.Label740.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label740.Location = New System.Drawing.Point(275, 70)
        Me.Label740.Name = "Label740"
        Me.Label740.Size = New System.Drawing.Size(91, 13)
        Me.Label740.TabIndex = 96
        Me.Label740.Text = "(Area of the Duct)"
        '
        'tbGARVIDEX3_Ao1Filter
        '
        Me.tbGARVIDEX3_Ao1Filter.Location = New System.Drawing.Point(169, 119)
        Me.tbGARVIDEX3_Ao1Filter.Name = "tbGARVIDEX3_Ao1Filter"
        Me.tbGARVIDEX3_Ao1Filter.ReadOnly = True
        Me.tbGARVIDEX3_Ao1Filter.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX3_Ao1Filter.TabIndex = 95
        Me.tbGARVIDEX3_Ao1Filter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_CfmFilter
        '
        Me.tbGARVIDEX3_CfmFilter.Location = New System.Drawing.Point(169, 93)
        Me.tbGARVIDEX3_CfmFilter.Name = "tbGARVIDEX3_CfmFilter"
        Me.tbGARVIDEX3_CfmFilter.ReadOnly = True
        Me.tbGARVIDEX3_CfmFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX3_CfmFilter.TabIndex = 94
        Me.tbGARVIDEX3_CfmFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label711
        '
        Me.Label711.AutoSize = True
        Me.Label711.Location = New System.Drawing.Point(52, 174)
        Me.Label711.Name = "Label711"
        Me.Label711.Size = New System.Drawing.Size(111, 13)
        Me.Label711.TabIndex = 93
        Me.Label711.Text = "FTune F At Filter Max:"
        '
        'Label712
        '
        Me.Label712.AutoSize = True
        Me.Label712.Location = New System.Drawing.Point(74, 148)
        Me.Label712.Name = "Label712"
        Me.Label712.Size = New System.Drawing.Size(89, 13)
        Me.Label712.TabIndex = 92
        Me.Label712.Text = "FTune Filter Max:"
        '
        'Label691
        '
        Me.Label691.AutoSize = True
        Me.Label691.Location = New System.Drawing.Point(107, 122)
        Me.Label691.Name = "Label691"
        Me.Label691.Size = New System.Drawing.Size(56, 13)
        Me.Label691.TabIndex = 91
        Me.Label691.Text = "AO1 Filter:"
        '
        'Label692
        '
        Me.Label692.AutoSize = True
        Me.Label692.Location = New System.Drawing.Point(106, 96)
        Me.Label692.Name = "Label692"
        Me.Label692.Size = New System.Drawing.Size(57, 13)
        Me.Label692.TabIndex = 90
        Me.Label692.Text = "CFM Filter:"
        '
        'tbGARVIDEX3_DuctArea
        '
        Me.tbGARVIDEX3_DuctArea.Location = New System.Drawing.Point(169, 67)
        Me.tbGARVIDEX3_DuctArea.Name = "tbGARVIDEX3_DuctArea"
        Me.tbGARVIDEX3_DuctArea.ReadOnly = True
        Me.tbGARVIDEX3_DuctArea.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX3_DuctArea.TabIndex = 89
        Me.tbGARVIDEX3_DuctArea.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label633
        '
        Me.Label633.AutoSize = True
        Me.Label633.Location = New System.Drawing.Point(105, 70)
        Me.Label633.Name = "Label633"
        Me.Label633.Size = New System.Drawing.Size(58, 13)
        Me.Label633.TabIndex = 88
        Me.Label633.Text = "Duct Area:"
        '
        'Label689
        '
        Me.Label689.AutoSize = True
        Me.Label689.Location = New System.Drawing.Point(41, 96)
        Me.Label689.Name = "Label689"
        Me.Label689.Size = New System.Drawing.Size(122, 13)
        Me.Label689.TabIndex = 2
        Me.Label689.Text = "Device Obj. Description:"
        '
        'Label686
        '
        Me.Label686.AutoSize = True
        Me.Label686.Location = New System.Drawing.Point(54, 70)
        Me.Label686.Name = "Label686"
        Me.Label686.Size = New System.Drawing.Size(109, 13)
        Me.Label686.TabIndex = 1
        Me.Label686.Text = "Device Object Name:"
        '
        'Label682
        '
        Me.Label682.AutoSize = True
        Me.Label682.Location = New System.Drawing.Point(122, 44)
        Me.Label682.Name = "Label682"
        Me.Label682.Size = New System.Drawing.Size(41, 13)
        Me.Label682.TabIndex = 0
        Me.Label682.Text = "Speed:"
        '
        'btnCreateOutputFile
        '
        Me.btnCreateOutputFile.Location = New System.Drawing.Point(1005, 737)
        Me.btnCreateOutputFile.Name = "btnCreateOutputFile"
        Me.btnCreateOutputFile.Size = New System.Drawing.Size(151, 40)
        Me.btnCreateOutputFile.TabIndex = 41
        Me.btnCreateOutputFile.Text = "Create Converted Config File"
        Me.btnCreateOutputFile.UseVisualStyleBackColor = True
        '
        'cbEncryptOutputFile
        '
        Me.cbEncryptOutputFile.AutoSize = True
        Me.cbEncryptOutputFile.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbEncryptOutputFile.Checked = True
        Me.cbEncryptOutputFile.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbEncryptOutputFile.Enabled = False
        Me.cbEncryptOutputFile.Location = New System.Drawing.Point(871, 760)
        Me.cbEncryptOutputFile.Name = "cbEncryptOutputFile"
        Me.cbEncryptOutputFile.Size = New System.Drawing.Size(116, 17)
        Me.cbEncryptOutputFile.TabIndex = 40
        Me.cbEncryptOutputFile.Text = "Encrypt Output File"
        Me.cbEncryptOutputFile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbEncryptOutputFile.UseVisualStyleBackColor = True
        '
        'cbSyncPages
        '
        Me.cbSyncPages.AutoSize = True
        Me.cbSyncPages.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbSyncPages.Location = New System.Drawing.Point(904, 737)
        Me.cbSyncPages.Name = "cbSyncPages"
        Me.cbSyncPages.Size = New System.Drawing.Size(83, 17)
        Me.cbSyncPages.TabIndex = 39
        Me.cbSyncPages.Text = "Sync Pages"
        Me.cbSyncPages.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbSyncPages.UseVisualStyleBackColor = True
        '
        'Label1604
        '
        Me.Label1604.AutoSize = True
        Me.Label1604.Location = New System.Drawing.Point(813, 753)
        Me.Label1604.Name = "Label1604"
        Me.Label1604.Size = New System.Drawing.Size(57, 13)
        Me.Label1604.TabIndex = 38
        Me.Label1604.Text = "Label1604"
        Me.Label1604.Visible = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(188, 743)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(45, 13)
        Me.Label50.TabIndex = 37
        Me.Label50.Text = "Label50"
        Me.Label50.Visible = False
        '
        'Label539
        '
        Me.Label539.AutoSize = True
        Me.Label539.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label539.Location = New System.Drawing.Point(268, 96)
        Me.Label539.Name = "Label539"
        Me.Label539.Size = New System.Drawing.Size(196, 13)
        Me.Label539.TabIndex = 12
        Me.Label539.Text = "(The User Setting for the 1st analog out)"
        '
        'Label540
        '
        Me.Label540.AutoSize = True
        Me.Label540.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label540.Location = New System.Drawing.Point(268, 70)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(164, 13)
        Me.Label540.TabIndex = 11
        Me.Label540.Text = "(The mode for the 1st analog out)"
        '
        'Label541
        '
        Me.Label541.AutoSize = True
        Me.Label541.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label541.Location = New System.Drawing.Point(268, 44)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(160, 13)
        Me.Label541.TabIndex = 10
        Me.Label541.Text = "(The units for the 1st analog out)"
        '
        'Label542
        '
        Me.Label542.AutoSize = True
        Me.Label542.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label542.Location = New System.Drawing.Point(268, 18)
        Me.Label542.Name = "Label542"
        Me.Label542.Size = New System.Drawing.Size(48, 13)
        Me.Label542.TabIndex = 9
        Me.Label542.Text = "(AoCfg1)"
        '
        'tbGARVIDEX3_AoCfg1UserSetting
        '
        Me.tbGARVIDEX3_AoCfg1UserSetting.Location = New System.Drawing.Point(162, 93)
        Me.tbGARVIDEX3_AoCfg1UserSetting.Name = "tbGARVIDEX3_AoCfg1UserSetting"
        Me.tbGARVIDEX3_AoCfg1UserSetting.ReadOnly = True
        Me.tbGARVIDEX3_AoCfg1UserSetting.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX3_AoCfg1UserSetting.TabIndex = 7
        Me.tbGARVIDEX3_AoCfg1UserSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_AoCfg1Mode
        '
        Me.tbGARVIDEX3_AoCfg1Mode.Location = New System.Drawing.Point(162, 67)
        Me.tbGARVIDEX3_AoCfg1Mode.Name = "tbGARVIDEX3_AoCfg1Mode"
        Me.tbGARVIDEX3_AoCfg1Mode.ReadOnly = True
        Me.tbGARVIDEX3_AoCfg1Mode.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX3_AoCfg1Mode.TabIndex = 6
        Me.tbGARVIDEX3_AoCfg1Mode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_AoCfg1Units
        '
        Me.tbGARVIDEX3_AoCfg1Units.Location = New System.Drawing.Point(162, 41)
        Me.tbGARVIDEX3_AoCfg1Units.Name = "tbGARVIDEX3_AoCfg1Units"
        Me.tbGARVIDEX3_AoCfg1Units.ReadOnly = True
        Me.tbGARVIDEX3_AoCfg1Units.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX3_AoCfg1Units.TabIndex = 5
        Me.tbGARVIDEX3_AoCfg1Units.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_AoCfg1
        '
        Me.tbGARVIDEX3_AoCfg1.Location = New System.Drawing.Point(162, 15)
        Me.tbGARVIDEX3_AoCfg1.Name = "tbGARVIDEX3_AoCfg1"
        Me.tbGARVIDEX3_AoCfg1.ReadOnly = True
        Me.tbGARVIDEX3_AoCfg1.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX3_AoCfg1.TabIndex = 4
        Me.tbGARVIDEX3_AoCfg1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label538
        '
        Me.Label538.AutoSize = True
        Me.Label538.Location = New System.Drawing.Point(56, 96)
        Me.Label538.Name = "Label538"
        Me.Label538.Size = New System.Drawing.Size(100, 13)
        Me.Label538.TabIndex = 3
        Me.Label538.Text = "AoCfg1UserSetting:"
        '
        'Label537
        '
        Me.Label537.AutoSize = True
        Me.Label537.Location = New System.Drawing.Point(84, 70)
        Me.Label537.Name = "Label537"
        Me.Label537.Size = New System.Drawing.Size(72, 13)
        Me.Label537.TabIndex = 2
        Me.Label537.Text = "AoCfg1Mode:"
        '
        'Label536
        '
        Me.Label536.AutoSize = True
        Me.Label536.Location = New System.Drawing.Point(87, 44)
        Me.Label536.Name = "Label536"
        Me.Label536.Size = New System.Drawing.Size(69, 13)
        Me.Label536.TabIndex = 1
        Me.Label536.Text = "AoCfg1Units:"
        '
        'Label535
        '
        Me.Label535.AutoSize = True
        Me.Label535.Location = New System.Drawing.Point(111, 18)
        Me.Label535.Name = "Label535"
        Me.Label535.Size = New System.Drawing.Size(45, 13)
        Me.Label535.TabIndex = 0
        Me.Label535.Text = "AoCfg1:"
        '
        'tpGARVIDEX3_aoCfg1
        '
        Me.tpGARVIDEX3_aoCfg1.BackColor = System.Drawing.Color.Cornsilk
        Me.tpGARVIDEX3_aoCfg1.Controls.Add(Me.Label539)
        Me.tpGARVIDEX3_aoCfg1.Controls.Add(Me.Label540)
        Me.tpGARVIDEX3_aoCfg1.Controls.Add(Me.Label541)
        Me.tpGARVIDEX3_aoCfg1.Controls.Add(Me.Label542)
        Me.tpGARVIDEX3_aoCfg1.Controls.Add(Me.tbGARVIDEX3_AoCfg1UserSetting)
        Me.tpGARVIDEX3_aoCfg1.Controls.Add(Me.tbGARVIDEX3_AoCfg1Mode)
        Me.tpGARVIDEX3_aoCfg1.Controls.Add(Me.tbGARVIDEX3_AoCfg1Units)
        Me.tpGARVIDEX3_aoCfg1.Controls.Add(Me.tbGARVIDEX3_AoCfg1)
        Me.tpGARVIDEX3_aoCfg1.Controls.Add(Me.Label538)
        Me.tpGARVIDEX3_aoCfg1.Controls.Add(Me.Label537)
        Me.tpGARVIDEX3_aoCfg1.Controls.Add(Me.Label536)
        Me.tpGARVIDEX3_aoCfg1.Controls.Add(Me.Label535)
        Me.tpGARVIDEX3_aoCfg1.Location = New System.Drawing.Point(4, 25)
        Me.tpGARVIDEX3_aoCfg1.Name = "tpGARVIDEX3_aoCfg1"
        Me.tpGARVIDEX3_aoCfg1.Padding = New System.Windows.Forms.Padding(3)
        Me.tpGARVIDEX3_aoCfg1.Size = New System.Drawing.Size(494, 619)
        Me.tpGARVIDEX3_aoCfg1.TabIndex = 4
        Me.tpGARVIDEX3_aoCfg1.Text = "Analog Output 1 Configuration"
        '
        'tbGARVIDEX3_macAddress
        '
        Me.tbGARVIDEX3_macAddress.Location = New System.Drawing.Point(169, 119)
        Me.tbGARVIDEX3_macAddress.Name = "tbGARVIDEX3_macAddress"
        Me.tbGARVIDEX3_macAddress.ReadOnly = True
        Me.tbGARVIDEX3_macAddress.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX3_macAddress.TabIndex = 24
        Me.tbGARVIDEX3_macAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_CpuType
        '
        Me.tbGARVIDEX3_CpuType.Location = New System.Drawing.Point(169, 327)
        Me.tbGARVIDEX3_CpuType.Name = "tbGARVIDEX3_CpuType"
        Me.tbGARVIDEX3_CpuType.ReadOnly = True
        Me.tbGARVIDEX3_CpuType.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX3_CpuType.TabIndex = 19
        Me.tbGARVIDEX3_CpuType.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbGARVIDEX3_CpuType.Visible = False
        '
        'tbGARVIDEX3_CpuIdNumber
        '
        Me.tbGARVIDEX3_CpuIdNumber.Location = New System.Drawing.Point(169, 301)
        Me.tbGARVIDEX3_CpuIdNumber.Name = "tbGARVIDEX3_CpuIdNumber"
        Me.tbGARVIDEX3_CpuIdNumber.ReadOnly = True
        Me.tbGARVIDEX3_CpuIdNumber.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX3_CpuIdNumber.TabIndex = 18
        Me.tbGARVIDEX3_CpuIdNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbGARVIDEX3_CpuIdNumber.Visible = False
        '
        'tbGARVIDEX3_DisplayVersion
        '
        Me.tbGARVIDEX3_DisplayVersion.Location = New System.Drawing.Point(169, 93)
        Me.tbGARVIDEX3_DisplayVersion.Name = "tbGARVIDEX3_DisplayVersion"
        Me.tbGARVIDEX3_DisplayVersion.ReadOnly = True
        Me.tbGARVIDEX3_DisplayVersion.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX3_DisplayVersion.TabIndex = 17
        Me.tbGARVIDEX3_DisplayVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_CompileDate
        '
        Me.tbGARVIDEX3_CompileDate.Location = New System.Drawing.Point(169, 67)
        Me.tbGARVIDEX3_CompileDate.Name = "tbGARVIDEX3_CompileDate"
        Me.tbGARVIDEX3_CompileDate.ReadOnly = True
        Me.tbGARVIDEX3_CompileDate.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX3_CompileDate.TabIndex = 16
        Me.tbGARVIDEX3_CompileDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_TransmitterVersion
        '
        Me.tbGARVIDEX3_TransmitterVersion.Location = New System.Drawing.Point(169, 41)
        Me.tbGARVIDEX3_TransmitterVersion.Name = "tbGARVIDEX3_TransmitterVersion"
        Me.tbGARVIDEX3_TransmitterVersion.ReadOnly = True
        Me.tbGARVIDEX3_TransmitterVersion.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX3_TransmitterVersion.TabIndex = 15
        Me.tbGARVIDEX3_TransmitterVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_DevTagString
        '
        Me.tbGARVIDEX3_DevTagString.Location = New System.Drawing.Point(169, 145)
        Me.tbGARVIDEX3_DevTagString.Name = "tbGARVIDEX3_DevTagString"
        Me.tbGARVIDEX3_DevTagString.ReadOnly = True
        Me.tbGARVIDEX3_DevTagString.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX3_DevTagString.TabIndex = 30
        Me.tbGARVIDEX3_DevTagString.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(313, 122)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(113, 13)
        Me.Label12.TabIndex = 98
        Me.Label12.Text = "(MAC Address [1-127])"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(314, 330)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(62, 13)
        Me.Label17.TabIndex = 92
        Me.Label17.Text = "(CPU Type)"
        Me.Label17.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(314, 304)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(49, 13)
        Me.Label18.TabIndex = 91
        Me.Label18.Text = "(CPU ID)"
        Me.Label18.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(314, 96)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(85, 13)
        Me.Label19.TabIndex = 90
        Me.Label19.Text = "(Display Version)"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(314, 70)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(119, 13)
        Me.Label20.TabIndex = 89
        Me.Label20.Text = "(Firmware Version Time)"
        '
        'Label637
        '
        Me.Label637.AutoSize = True
        Me.Label637.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label637.Location = New System.Drawing.Point(313, 44)
        Me.Label637.Name = "Label637"
        Me.Label637.Size = New System.Drawing.Size(140, 13)
        Me.Label637.TabIndex = 88
        Me.Label637.Text = "(Firmware Version and Date)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(314, 174)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 13)
        Me.Label5.TabIndex = 105
        Me.Label5.Text = "(Model Number)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(313, 200)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(133, 13)
        Me.Label4.TabIndex = 106
        Me.Label4.Text = "(Date of Mfr [since epoch])"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(313, 278)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(142, 13)
        Me.Label1.TabIndex = 109
        Me.Label1.Text = "(Number of Active Channels)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(313, 252)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 13)
        Me.Label2.TabIndex = 108
        Me.Label2.Text = "(Device Serial Number)"
        '
        'tpGARVIDEX3_ID
        '
        Me.tpGARVIDEX3_ID.BackColor = System.Drawing.Color.Cornsilk
        Me.tpGARVIDEX3_ID.Controls.Add(Me.Label1)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.Label2)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.Label3)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.Label4)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.Label5)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.tbGARVIDEX3_CpuIdNumber)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.tbGARVIDEX3_CpuType)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.Label1601)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.Label6)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.Label1600)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.Label18)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.Label17)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.Label12)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.Label19)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.Label20)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.Label637)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.Label642)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.Label643)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.Label644)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.Label1588)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.Label1589)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.Label1590)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.Label1591)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.Label1592)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.Label1598)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.Label1602)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.tbGARVIDEX3_ActiveChannels)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.tbGARVIDEX3_ElecSerialNumber)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.tbGARVIDEX3_BACnetDeviceId)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.tbGARVIDEX3_DevMfrDate)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.tbGARVIDEX3_DevModelString)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.tbGARVIDEX3_DevTagString)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.tbGARVIDEX3_macAddress)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.tbGARVIDEX3_DisplayVersion)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.tbGARVIDEX3_CompileDate)
        Me.tpGARVIDEX3_ID.Controls.Add(Me.tbGARVIDEX3_TransmitterVersion)
        Me.tpGARVIDEX3_ID.Location = New System.Drawing.Point(4, 49)
        Me.tpGARVIDEX3_ID.Name = "tpGARVIDEX3_ID"
        Me.tpGARVIDEX3_ID.Padding = New System.Windows.Forms.Padding(3)
        Me.tpGARVIDEX3_ID.Size = New System.Drawing.Size(509, 624)
        Me.tpGARVIDEX3_ID.TabIndex = 0
        Me.tpGARVIDEX3_ID.Text = "Device Identification"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(313, 226)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 13)
        Me.Label3.TabIndex = 107
        Me.Label3.Text = "(BACnet Device ID)"
        '
        'Label1601
        '
        Me.Label1601.AutoSize = True
        Me.Label1601.Location = New System.Drawing.Point(117, 304)
        Me.Label1601.Name = "Label1601"
        Me.Label1601.Size = New System.Drawing.Size(46, 13)
        Me.Label1601.TabIndex = 67
        Me.Label1601.Text = "CPU ID:"
        Me.Label1601.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(314, 148)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 13)
        Me.Label6.TabIndex = 104
        Me.Label6.Text = "(User Configured Name)"
        '
        'Label1600
        '
        Me.Label1600.AutoSize = True
        Me.Label1600.Location = New System.Drawing.Point(104, 330)
        Me.Label1600.Name = "Label1600"
        Me.Label1600.Size = New System.Drawing.Size(59, 13)
        Me.Label1600.TabIndex = 68
        Me.Label1600.Text = "CPU Type:"
        Me.Label1600.Visible = False
        '
        'Label642
        '
        Me.Label642.AutoSize = True
        Me.Label642.Location = New System.Drawing.Point(81, 96)
        Me.Label642.Name = "Label642"
        Me.Label642.Size = New System.Drawing.Size(82, 13)
        Me.Label642.TabIndex = 83
        Me.Label642.Text = "Display Version:"
        '
        'Label643
        '
        Me.Label643.AutoSize = True
        Me.Label643.Location = New System.Drawing.Point(85, 70)
        Me.Label643.Name = "Label643"
        Me.Label643.Size = New System.Drawing.Size(78, 13)
        Me.Label643.TabIndex = 82
        Me.Label643.Text = "Firmware Date:"
        '
        'Label644
        '
        Me.Label644.AutoSize = True
        Me.Label644.Location = New System.Drawing.Point(76, 278)
        Me.Label644.Name = "Label644"
        Me.Label644.Size = New System.Drawing.Size(87, 13)
        Me.Label644.TabIndex = 81
        Me.Label644.Text = "Active Channels:"
        '
        'Label1588
        '
        Me.Label1588.AutoSize = True
        Me.Label1588.Location = New System.Drawing.Point(87, 252)
        Me.Label1588.Name = "Label1588"
        Me.Label1588.Size = New System.Drawing.Size(76, 13)
        Me.Label1588.TabIndex = 80
        Me.Label1588.Text = "Serial Number:"
        '
        'Label1589
        '
        Me.Label1589.AutoSize = True
        Me.Label1589.Location = New System.Drawing.Point(103, 226)
        Me.Label1589.Name = "Label1589"
        Me.Label1589.Size = New System.Drawing.Size(60, 13)
        Me.Label1589.TabIndex = 79
        Me.Label1589.Text = "BACnet ID:"
        '
        'Label1590
        '
        Me.Label1590.AutoSize = True
        Me.Label1590.Location = New System.Drawing.Point(104, 200)
        Me.Label1590.Name = "Label1590"
        Me.Label1590.Size = New System.Drawing.Size(59, 13)
        Me.Label1590.TabIndex = 78
        Me.Label1590.Text = "MFR Date:"
        '
        'Label1591
        '
        Me.Label1591.AutoSize = True
        Me.Label1591.Location = New System.Drawing.Point(124, 174)
        Me.Label1591.Name = "Label1591"
        Me.Label1591.Size = New System.Drawing.Size(39, 13)
        Me.Label1591.TabIndex = 77
        Me.Label1591.Text = "Model:"
        '
        'Label1592
        '
        Me.Label1592.AutoSize = True
        Me.Label1592.Location = New System.Drawing.Point(97, 148)
        Me.Label1592.Name = "Label1592"
        Me.Label1592.Size = New System.Drawing.Size(66, 13)
        Me.Label1592.TabIndex = 76
        Me.Label1592.Text = "Device Tag:"
        '
        'Label1598
        '
        Me.Label1598.AutoSize = True
        Me.Label1598.Location = New System.Drawing.Point(89, 122)
        Me.Label1598.Name = "Label1598"
        Me.Label1598.Size = New System.Drawing.Size(74, 13)
        Me.Label1598.TabIndex = 70
        Me.Label1598.Text = "MAC Address:"
        '
        'Label1602
        '
        Me.Label1602.AutoSize = True
        Me.Label1602.Location = New System.Drawing.Point(73, 44)
        Me.Label1602.Name = "Label1602"
        Me.Label1602.Size = New System.Drawing.Size(90, 13)
        Me.Label1602.TabIndex = 66
        Me.Label1602.Text = "Firmware Version:"
        '
        'tbGARVIDEX3_ActiveChannels
        '
        Me.tbGARVIDEX3_ActiveChannels.Location = New System.Drawing.Point(169, 275)
        Me.tbGARVIDEX3_ActiveChannels.Name = "tbGARVIDEX3_ActiveChannels"
        Me.tbGARVIDEX3_ActiveChannels.ReadOnly = True
        Me.tbGARVIDEX3_ActiveChannels.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX3_ActiveChannels.TabIndex = 58
        Me.tbGARVIDEX3_ActiveChannels.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_ElecSerialNumber
        '
        Me.tbGARVIDEX3_ElecSerialNumber.Location = New System.Drawing.Point(169, 249)
        Me.tbGARVIDEX3_ElecSerialNumber.Name = "tbGARVIDEX3_ElecSerialNumber"
        Me.tbGARVIDEX3_ElecSerialNumber.ReadOnly = True
        Me.tbGARVIDEX3_ElecSerialNumber.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX3_ElecSerialNumber.TabIndex = 34
        Me.tbGARVIDEX3_ElecSerialNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_BACnetDeviceId
        '
        Me.tbGARVIDEX3_BACnetDeviceId.Location = New System.Drawing.Point(169, 223)
        Me.tbGARVIDEX3_BACnetDeviceId.Name = "tbGARVIDEX3_BACnetDeviceId"
        Me.tbGARVIDEX3_BACnetDeviceId.ReadOnly = True
        Me.tbGARVIDEX3_BACnetDeviceId.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX3_BACnetDeviceId.TabIndex = 33
        Me.tbGARVIDEX3_BACnetDeviceId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_DevMfrDate
        '
        Me.tbGARVIDEX3_DevMfrDate.Location = New System.Drawing.Point(169, 197)
        Me.tbGARVIDEX3_DevMfrDate.Name = "tbGARVIDEX3_DevMfrDate"
        Me.tbGARVIDEX3_DevMfrDate.ReadOnly = True
        Me.tbGARVIDEX3_DevMfrDate.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX3_DevMfrDate.TabIndex = 32
        Me.tbGARVIDEX3_DevMfrDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_DevModelString
        '
        Me.tbGARVIDEX3_DevModelString.Location = New System.Drawing.Point(169, 171)
        Me.tbGARVIDEX3_DevModelString.Name = "tbGARVIDEX3_DevModelString"
        Me.tbGARVIDEX3_DevModelString.ReadOnly = True
        Me.tbGARVIDEX3_DevModelString.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX3_DevModelString.TabIndex = 31
        Me.tbGARVIDEX3_DevModelString.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tcGARVIDEX3
        '
        Me.tcGARVIDEX3.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.tcGARVIDEX3.Controls.Add(Me.tpGARVIDEX3_ID)
        Me.tcGARVIDEX3.Controls.Add(Me.tpAVC5_AO)
        Me.tcGARVIDEX3.Controls.Add(Me.tpGARVIDEX3_LFEC)
        Me.tcGARVIDEX3.Controls.Add(Me.tpGARVIDEX3_CFM)
        Me.tcGARVIDEX3.Controls.Add(Me.tpGARVIDEX3_Flow)
        Me.tcGARVIDEX3.Controls.Add(Me.tpGARVIDEX3_BACnet)
        Me.tcGARVIDEX3.Controls.Add(Me.tpGARVIDEX3_ControlSettings)
        Me.tcGARVIDEX3.Location = New System.Drawing.Point(6, 14)
        Me.tcGARVIDEX3.Multiline = True
        Me.tcGARVIDEX3.Name = "tcGARVIDEX3"
        Me.tcGARVIDEX3.SelectedIndex = 0
        Me.tcGARVIDEX3.ShowToolTips = True
        Me.tcGARVIDEX3.Size = New System.Drawing.Size(517, 677)
        Me.tcGARVIDEX3.TabIndex = 0
        '
        'tpAVC5_AO
        '
        Me.tpAVC5_AO.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC5_AO.Controls.Add(Me.tcGARVIDEX3_AnalogOut)
        Me.tpAVC5_AO.Location = New System.Drawing.Point(4, 49)
        Me.tpAVC5_AO.Name = "tpAVC5_AO"
        Me.tpAVC5_AO.Size = New System.Drawing.Size(509, 624)
        Me.tpAVC5_AO.TabIndex = 2
        Me.tpAVC5_AO.Text = "Analog Output"
        '
        'tcGARVIDEX3_AnalogOut
        '
        Me.tcGARVIDEX3_AnalogOut.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tcGARVIDEX3_AnalogOut.Controls.Add(Me.tpGARVIDEX3_aoScale1)
        Me.tcGARVIDEX3_AnalogOut.Controls.Add(Me.tpGARVIDEX3_aoCfg1)
        Me.tcGARVIDEX3_AnalogOut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.tcGARVIDEX3_AnalogOut.Location = New System.Drawing.Point(3, 1)
        Me.tcGARVIDEX3_AnalogOut.Multiline = True
        Me.tcGARVIDEX3_AnalogOut.Name = "tcGARVIDEX3_AnalogOut"
        Me.tcGARVIDEX3_AnalogOut.SelectedIndex = 0
        Me.tcGARVIDEX3_AnalogOut.Size = New System.Drawing.Size(502, 648)
        Me.tcGARVIDEX3_AnalogOut.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.tcGARVIDEX3_AnalogOut.TabIndex = 1
        '
        'tpGARVIDEX3_aoScale1
        '
        Me.tpGARVIDEX3_aoScale1.BackColor = System.Drawing.Color.Cornsilk
        Me.tpGARVIDEX3_aoScale1.Controls.Add(Me.Label186)
        Me.tpGARVIDEX3_aoScale1.Controls.Add(Me.tbGARVIDEX3_aoScale1Cal2y)
        Me.tpGARVIDEX3_aoScale1.Controls.Add(Me.Label187)
        Me.tpGARVIDEX3_aoScale1.Controls.Add(Me.Label188)
        Me.tpGARVIDEX3_aoScale1.Controls.Add(Me.Label189)
        Me.tpGARVIDEX3_aoScale1.Controls.Add(Me.Label190)
        Me.tpGARVIDEX3_aoScale1.Controls.Add(Me.Label191)
        Me.tpGARVIDEX3_aoScale1.Controls.Add(Me.Label192)
        Me.tpGARVIDEX3_aoScale1.Controls.Add(Me.Label193)
        Me.tpGARVIDEX3_aoScale1.Controls.Add(Me.Label194)
        Me.tpGARVIDEX3_aoScale1.Controls.Add(Me.tbGARVIDEX3_aoScale1)
        Me.tpGARVIDEX3_aoScale1.Controls.Add(Me.tbGARVIDEX3_aoScale1MaxOutput)
        Me.tpGARVIDEX3_aoScale1.Controls.Add(Me.tbGARVIDEX3_aoScale1MinOutput)
        Me.tpGARVIDEX3_aoScale1.Controls.Add(Me.tbGARVIDEX3_aoScale1Cal2x)
        Me.tpGARVIDEX3_aoScale1.Controls.Add(Me.tbGARVIDEX3_aoScale1Cal1y)
        Me.tpGARVIDEX3_aoScale1.Controls.Add(Me.tbGARVIDEX3_aoScale1Cal1x)
        Me.tpGARVIDEX3_aoScale1.Controls.Add(Me.tbGARVIDEX3_aoScale1FullScaleOutput)
        Me.tpGARVIDEX3_aoScale1.Controls.Add(Me.Label195)
        Me.tpGARVIDEX3_aoScale1.Controls.Add(Me.Label196)
        Me.tpGARVIDEX3_aoScale1.Controls.Add(Me.Label197)
        Me.tpGARVIDEX3_aoScale1.Controls.Add(Me.Label198)
        Me.tpGARVIDEX3_aoScale1.Controls.Add(Me.Label199)
        Me.tpGARVIDEX3_aoScale1.Controls.Add(Me.Label200)
        Me.tpGARVIDEX3_aoScale1.Controls.Add(Me.Label201)
        Me.tpGARVIDEX3_aoScale1.Location = New System.Drawing.Point(4, 25)
        Me.tpGARVIDEX3_aoScale1.Name = "tpGARVIDEX3_aoScale1"
        Me.tpGARVIDEX3_aoScale1.Padding = New System.Windows.Forms.Padding(3)
        Me.tpGARVIDEX3_aoScale1.Size = New System.Drawing.Size(494, 619)
        Me.tpGARVIDEX3_aoScale1.TabIndex = 0
        Me.tpGARVIDEX3_aoScale1.Text = "Analog Output 1 Scale"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(280, 151)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(116, 13)
        Me.Label186.TabIndex = 198
        Me.Label186.Text = "(Point 2 - Y Coordinate)"
        '
        'tbGARVIDEX3_aoScale1Cal2y
        '
        Me.tbGARVIDEX3_aoScale1Cal2y.Location = New System.Drawing.Point(162, 145)
        Me.tbGARVIDEX3_aoScale1Cal2y.Name = "tbGARVIDEX3_aoScale1Cal2y"
        Me.tbGARVIDEX3_aoScale1Cal2y.ReadOnly = True
        Me.tbGARVIDEX3_aoScale1Cal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX3_aoScale1Cal2y.TabIndex = 193
        Me.tbGARVIDEX3_aoScale1Cal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Location = New System.Drawing.Point(61, 145)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(100, 13)
        Me.Label187.TabIndex = 196
        Me.Label187.Text = "Calibration Point 2y:"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.Location = New System.Drawing.Point(280, 18)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(134, 13)
        Me.Label188.TabIndex = 195
        Me.Label188.Text = "(Scaling for Analog Output)"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.Location = New System.Drawing.Point(280, 203)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(155, 13)
        Me.Label189.TabIndex = 194
        Me.Label189.Text = "(Maximum Value on the Output)"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(280, 177)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(152, 13)
        Me.Label190.TabIndex = 193
        Me.Label190.Text = "(Minimum Value on the Output)"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(280, 125)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(116, 13)
        Me.Label191.TabIndex = 192
        Me.Label191.Text = "(Point 2 - X Coordinate)"
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.Location = New System.Drawing.Point(280, 99)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(116, 13)
        Me.Label192.TabIndex = 191
        Me.Label192.Text = "(Point 1 - Y Coordinate)"
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.Location = New System.Drawing.Point(280, 73)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(116, 13)
        Me.Label193.TabIndex = 190
        Me.Label193.Text = "(Point 1 - X Coordinate)"
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.Location = New System.Drawing.Point(280, 44)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(130, 13)
        Me.Label194.TabIndex = 189
        Me.Label194.Text = "(Analog Output Full Scale)"
        '
        'tbGARVIDEX3_aoScale1
        '
        Me.tbGARVIDEX3_aoScale1.Location = New System.Drawing.Point(162, 15)
        Me.tbGARVIDEX3_aoScale1.Name = "tbGARVIDEX3_aoScale1"
        Me.tbGARVIDEX3_aoScale1.ReadOnly = True
        Me.tbGARVIDEX3_aoScale1.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX3_aoScale1.TabIndex = 188
        Me.tbGARVIDEX3_aoScale1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_aoScale1MaxOutput
        '
        Me.tbGARVIDEX3_aoScale1MaxOutput.Location = New System.Drawing.Point(162, 197)
        Me.tbGARVIDEX3_aoScale1MaxOutput.Name = "tbGARVIDEX3_aoScale1MaxOutput"
        Me.tbGARVIDEX3_aoScale1MaxOutput.ReadOnly = True
        Me.tbGARVIDEX3_aoScale1MaxOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX3_aoScale1MaxOutput.TabIndex = 195
        Me.tbGARVIDEX3_aoScale1MaxOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_aoScale1MinOutput
        '
        Me.tbGARVIDEX3_aoScale1MinOutput.Location = New System.Drawing.Point(162, 171)
        Me.tbGARVIDEX3_aoScale1MinOutput.Name = "tbGARVIDEX3_aoScale1MinOutput"
        Me.tbGARVIDEX3_aoScale1MinOutput.ReadOnly = True
        Me.tbGARVIDEX3_aoScale1MinOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX3_aoScale1MinOutput.TabIndex = 194
        Me.tbGARVIDEX3_aoScale1MinOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_aoScale1Cal2x
        '
        Me.tbGARVIDEX3_aoScale1Cal2x.Location = New System.Drawing.Point(162, 119)
        Me.tbGARVIDEX3_aoScale1Cal2x.Name = "tbGARVIDEX3_aoScale1Cal2x"
        Me.tbGARVIDEX3_aoScale1Cal2x.ReadOnly = True
        Me.tbGARVIDEX3_aoScale1Cal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX3_aoScale1Cal2x.TabIndex = 192
        Me.tbGARVIDEX3_aoScale1Cal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_aoScale1Cal1y
        '
        Me.tbGARVIDEX3_aoScale1Cal1y.Location = New System.Drawing.Point(162, 93)
        Me.tbGARVIDEX3_aoScale1Cal1y.Name = "tbGARVIDEX3_aoScale1Cal1y"
        Me.tbGARVIDEX3_aoScale1Cal1y.ReadOnly = True
        Me.tbGARVIDEX3_aoScale1Cal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX3_aoScale1Cal1y.TabIndex = 191
        Me.tbGARVIDEX3_aoScale1Cal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_aoScale1Cal1x
        '
        Me.tbGARVIDEX3_aoScale1Cal1x.Location = New System.Drawing.Point(162, 67)
        Me.tbGARVIDEX3_aoScale1Cal1x.Name = "tbGARVIDEX3_aoScale1Cal1x"
        Me.tbGARVIDEX3_aoScale1Cal1x.ReadOnly = True
        Me.tbGARVIDEX3_aoScale1Cal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX3_aoScale1Cal1x.TabIndex = 190
        Me.tbGARVIDEX3_aoScale1Cal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_aoScale1FullScaleOutput
        '
        Me.tbGARVIDEX3_aoScale1FullScaleOutput.Location = New System.Drawing.Point(162, 41)
        Me.tbGARVIDEX3_aoScale1FullScaleOutput.Name = "tbGARVIDEX3_aoScale1FullScaleOutput"
        Me.tbGARVIDEX3_aoScale1FullScaleOutput.ReadOnly = True
        Me.tbGARVIDEX3_aoScale1FullScaleOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX3_aoScale1FullScaleOutput.TabIndex = 189
        Me.tbGARVIDEX3_aoScale1FullScaleOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Location = New System.Drawing.Point(70, 44)
        Me.Label195.Name = "Label195"
    End Sub

End Class
