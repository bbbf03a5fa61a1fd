Partial Class frmAVCPrint
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Me.tbAVC6_AoCfg2UserSetting.Location = New System.Drawing.Point(199, 97)
        Me.tbAVC6_AoCfg2UserSetting.Name = "tbAVC6_AoCfg2UserSetting"
        Me.tbAVC6_AoCfg2UserSetting.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg2UserSetting.TabIndex = 32
        Me.tbAVC6_AoCfg2UserSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfg2Mode
        '
        Me.tbAVC6_AoCfg2Mode.Location = New System.Drawing.Point(199, 71)
        Me.tbAVC6_AoCfg2Mode.Name = "tbAVC6_AoCfg2Mode"
        Me.tbAVC6_AoCfg2Mode.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg2Mode.TabIndex = 31
        Me.tbAVC6_AoCfg2Mode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfg2Units
        '
        Me.tbAVC6_AoCfg2Units.Location = New System.Drawing.Point(199, 45)
        Me.tbAVC6_AoCfg2Units.Name = "tbAVC6_AoCfg2Units"
        Me.tbAVC6_AoCfg2Units.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg2Units.TabIndex = 30
        Me.tbAVC6_AoCfg2Units.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfg2
        '
        Me.tbAVC6_AoCfg2.Location = New System.Drawing.Point(199, 19)
        Me.tbAVC6_AoCfg2.Name = "tbAVC6_AoCfg2"
        Me.tbAVC6_AoCfg2.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg2.TabIndex = 29
        Me.tbAVC6_AoCfg2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1043
        '
        Me.Label1043.AutoSize = True
        Me.Label1043.Location = New System.Drawing.Point(93, 100)
        Me.Label1043.Name = "Label1043"
        Me.Label1043.Size = New System.Drawing.Size(100, 13)
        Me.Label1043.TabIndex = 28
        Me.Label1043.Text = "AoCfg2UserSetting:"
        '
        'Label1044
        '
        Me.Label1044.AutoSize = True
        Me.Label1044.Location = New System.Drawing.Point(121, 74)
        Me.Label1044.Name = "Label1044"
        Me.Label1044.Size = New System.Drawing.Size(72, 13)
        Me.Label1044.TabIndex = 27
        Me.Label1044.Text = "AoCfg2Mode:"
        '
        'Label1045
        '
        Me.Label1045.AutoSize = True
        Me.Label1045.Location = New System.Drawing.Point(124, 48)
        Me.Label1045.Name = "Label1045"
        Me.Label1045.Size = New System.Drawing.Size(69, 13)
        Me.Label1045.TabIndex = 26
        Me.Label1045.Text = "AoCfg2Units:"
        '
        'Label1046
        '
        Me.Label1046.AutoSize = True
        Me.Label1046.Location = New System.Drawing.Point(113, 22)
        Me.Label1046.Name = "Label1046"
        Me.Label1046.Size = New System.Drawing.Size(81, 13)
        Me.Label1046.TabIndex = 25
        Me.Label1046.Text = "AoCfg Channel:"
        '
        'gbAoCfg3
        '
        Me.gbAoCfg3.BackColor = System.Drawing.SystemColors.Window
        Me.gbAoCfg3.Controls.Add(Me.Label1047)
        Me.gbAoCfg3.Controls.Add(Me.Label1048)
        Me.gbAoCfg3.Controls.Add(Me.Label1049)
        Me.gbAoCfg3.Controls.Add(Me.Label1050)
        Me.gbAoCfg3.Controls.Add(Me.tbAVC6_AoCfg3UserSetting)
        Me.gbAoCfg3.Controls.Add(Me.tbAVC6_AoCfg3Mode)
        Me.gbAoCfg3.Controls.Add(Me.tbAVC6_AoCfg3Units)
        Me.gbAoCfg3.Controls.Add(Me.tbAVC6_AoCfg3)
        Me.gbAoCfg3.Controls.Add(Me.Label1051)
        Me.gbAoCfg3.Controls.Add(Me.Label1052)
        Me.gbAoCfg3.Controls.Add(Me.Label1053)
        Me.gbAoCfg3.Controls.Add(Me.Label1054)
        Me.gbAoCfg3.Location = New System.Drawing.Point(125, 96)
        Me.gbAoCfg3.Name = "gbAoCfg3"
        Me.gbAoCfg3.Size = New System.Drawing.Size(543, 137)
        Me.gbAoCfg3.TabIndex = 8
        Me.gbAoCfg3.TabStop = False
        Me.gbAoCfg3.Text = "Analog Output 3 Configuration"
        Me.gbAoCfg3.Visible = False
        '
        'Label1047
        '
        Me.Label1047.AutoSize = True
        Me.Label1047.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1047.Location = New System.Drawing.Point(305, 100)
        Me.Label1047.Name = "Label1047"
        Me.Label1047.Size = New System.Drawing.Size(109, 13)
        Me.Label1047.TabIndex = 36
        Me.Label1047.Text = "(AoCfg3 User Setting)"
        '
        'Label1048
        '
        Me.Label1048.AutoSize = True
        Me.Label1048.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1048.Location = New System.Drawing.Point(305, 74)
        Me.Label1048.Name = "Label1048"
        Me.Label1048.Size = New System.Drawing.Size(72, 13)
        Me.Label1048.TabIndex = 35
        Me.Label1048.Text = "(ACfg3 Mode)"
        '
        'Label1049
        '
        Me.Label1049.AutoSize = True
        Me.Label1049.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1049.Location = New System.Drawing.Point(305, 48)
        Me.Label1049.Name = "Label1049"
        Me.Label1049.Size = New System.Drawing.Size(75, 13)
        Me.Label1049.TabIndex = 34
        Me.Label1049.Text = "(AoCfg3 Units)"
        '
        'Label1050
        '
        Me.Label1050.AutoSize = True
        Me.Label1050.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1050.Location = New System.Drawing.Point(305, 22)
        Me.Label1050.Name = "Label1050"
        Me.Label1050.Size = New System.Drawing.Size(52, 13)
        Me.Label1050.TabIndex = 33
        Me.Label1050.Text = "(Channel)"
        '
        'tbAVC6_AoCfg3UserSetting
        '
        Me.tbAVC6_AoCfg3UserSetting.Location = New System.Drawing.Point(199, 97)
        Me.tbAVC6_AoCfg3UserSetting.Name = "tbAVC6_AoCfg3UserSetting"
        Me.tbAVC6_AoCfg3UserSetting.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg3UserSetting.TabIndex = 32
        Me.tbAVC6_AoCfg3UserSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfg3Mode
        '
        Me.tbAVC6_AoCfg3Mode.Location = New System.Drawing.Point(199, 71)
        Me.tbAVC6_AoCfg3Mode.Name = "tbAVC6_AoCfg3Mode"
        Me.tbAVC6_AoCfg3Mode.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg3Mode.TabIndex = 31
        Me.tbAVC6_AoCfg3Mode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfg3Units
        '
        Me.tbAVC6_AoCfg3Units.Location = New System.Drawing.Point(199, 45)
        Me.tbAVC6_AoCfg3Units.Name = "tbAVC6_AoCfg3Units"
        Me.tbAVC6_AoCfg3Units.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg3Units.TabIndex = 30
        Me.tbAVC6_AoCfg3Units.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfg3
        '
        Me.tbAVC6_AoCfg3.Location = New System.Drawing.Point(199, 19)
        Me.tbAVC6_AoCfg3.Name = "tbAVC6_AoCfg3"
        Me.tbAVC6_AoCfg3.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg3.TabIndex = 29
        Me.tbAVC6_AoCfg3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1051
        '
        Me.Label1051.AutoSize = True
        Me.Label1051.Location = New System.Drawing.Point(93, 100)
        Me.Label1051.Name = "Label1051"
        Me.Label1051.Size = New System.Drawing.Size(100, 13)
        Me.Label1051.TabIndex = 28
        Me.Label1051.Text = "AoCfg3UserSetting:"
        '
        'Label1052
        '
        Me.Label1052.AutoSize = True
        Me.Label1052.Location = New System.Drawing.Point(121, 74)
        Me.Label1052.Name = "Label1052"
        Me.Label1052.Size = New System.Drawing.Size(72, 13)
        Me.Label1052.TabIndex = 27
        Me.Label1052.Text = "AoCfg3Mode:"
        '
        'Label1053
        '
        Me.Label1053.AutoSize = True
        Me.Label1053.Location = New System.Drawing.Point(124, 48)
        Me.Label1053.Name = "Label1053"
        Me.Label1053.Size = New System.Drawing.Size(69, 13)
        Me.Label1053.TabIndex = 26
        Me.Label1053.Text = "AoCfg3Units:"
        '
        'Label1054
        '
        Me.Label1054.AutoSize = True
        Me.Label1054.Location = New System.Drawing.Point(113, 22)
        Me.Label1054.Name = "Label1054"
        Me.Label1054.Size = New System.Drawing.Size(81, 13)
        Me.Label1054.TabIndex = 25
        Me.Label1054.Text = "AoCfg Channel:"
        '
        'gbAoCfg4
        '
        Me.gbAoCfg4.BackColor = System.Drawing.SystemColors.Window
        Me.gbAoCfg4.Controls.Add(Me.Label1055)
        Me.gbAoCfg4.Controls.Add(Me.Label1056)
        Me.gbAoCfg4.Controls.Add(Me.Label1057)
        Me.gbAoCfg4.Controls.Add(Me.Label1058)
        Me.gbAoCfg4.Controls.Add(Me.tbAVC6_AoCfg4UserSetting)
        Me.gbAoCfg4.Controls.Add(Me.tbAVC6_AoCfg4Mode)
        Me.gbAoCfg4.Controls.Add(Me.tbAVC6_AoCfg4Units)
        Me.gbAoCfg4.Controls.Add(Me.tbAVC6_AoCfg4)
        Me.gbAoCfg4.Controls.Add(Me.Label1059)
        Me.gbAoCfg4.Controls.Add(Me.Label1060)
        Me.gbAoCfg4.Controls.Add(Me.Label1061)
        Me.gbAoCfg4.Controls.Add(Me.Label1062)
        Me.gbAoCfg4.Location = New System.Drawing.Point(125, 96)
        Me.gbAoCfg4.Name = "gbAoCfg4"
        Me.gbAoCfg4.Size = New System.Drawing.Size(543, 137)
        Me.gbAoCfg4.TabIndex = 8
        Me.gbAoCfg4.TabStop = False
        Me.gbAoCfg4.Text = "Analog Output 4 Configuration"
        Me.gbAoCfg4.Visible = False
        '
        'Label1055
        '
        Me.Label1055.AutoSize = True
        Me.Label1055.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1055.Location = New System.Drawing.Point(305, 100)
        Me.Label1055.Name = "Label1055"
        Me.Label1055.Size = New System.Drawing.Size(112, 13)
        Me.Label1055.TabIndex = 36
        Me.Label1055.Text = "(AoCfg 4 User Setting)"
        '
        'Label1056
        '
        Me.Label1056.AutoSize = True
        Me.Label1056.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1056.Location = New System.Drawing.Point(305, 74)
        Me.Label1056.Name = "Label1056"
        Me.Label1056.Size = New System.Drawing.Size(81, 13)
        Me.Label1056.TabIndex = 35
        Me.Label1056.Text = "(AoCfg 4 Mode)"
        '
        'Label1057
        '
        Me.Label1057.AutoSize = True
        Me.Label1057.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1057.Location = New System.Drawing.Point(305, 48)
        Me.Label1057.Name = "Label1057"
        Me.Label1057.Size = New System.Drawing.Size(78, 13)
        Me.Label1057.TabIndex = 34
        Me.Label1057.Text = "(AoCfg 4 Units)"
        '
        'Label1058
        '
        Me.Label1058.AutoSize = True
        Me.Label1058.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1058.Location = New System.Drawing.Point(305, 22)
        Me.Label1058.Name = "Label1058"
        Me.Label1058.Size = New System.Drawing.Size(52, 13)
        Me.Label1058.TabIndex = 33
        Me.Label1058.Text = "(Channel)"
        '
        'tbAVC6_AoCfg4UserSetting
        '
        Me.tbAVC6_AoCfg4UserSetting.Location = New System.Drawing.Point(199, 97)
        Me.tbAVC6_AoCfg4UserSetting.Name = "tbAVC6_AoCfg4UserSetting"
        Me.tbAVC6_AoCfg4UserSetting.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg4UserSetting.TabIndex = 32
        Me.tbAVC6_AoCfg4UserSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfg4Mode
        '
        Me.tbAVC6_AoCfg4Mode.Location = New System.Drawing.Point(199, 71)
        Me.tbAVC6_AoCfg4Mode.Name = "tbAVC6_AoCfg4Mode"
        Me.tbAVC6_AoCfg4Mode.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg4Mode.TabIndex = 31
        Me.tbAVC6_AoCfg4Mode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfg4Units
        '
        Me.tbAVC6_AoCfg4Units.Location = New System.Drawing.Point(199, 45)
        Me.tbAVC6_AoCfg4Units.Name = "tbAVC6_AoCfg4Units"
        Me.tbAVC6_AoCfg4Units.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg4Units.TabIndex = 30
        Me.tbAVC6_AoCfg4Units.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfg4
        '
        Me.tbAVC6_AoCfg4.Location = New System.Drawing.Point(199, 19)
        Me.tbAVC6_AoCfg4.Name = "tbAVC6_AoCfg4"
        Me.tbAVC6_AoCfg4.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg4.TabIndex = 29
        Me.tbAVC6_AoCfg4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1059
        '
        Me.Label1059.AutoSize = True
        Me.Label1059.Location = New System.Drawing.Point(93, 100)
        Me.Label1059.Name = "Label1059"
        Me.Label1059.Size = New System.Drawing.Size(100, 13)
        Me.Label1059.TabIndex = 28
        Me.Label1059.Text = "AoCfg4UserSetting:"
        '
        'Label1060
        '
        Me.Label1060.AutoSize = True
        Me.Label1060.Location = New System.Drawing.Point(121, 74)
        Me.Label1060.Name = "Label1060"
        Me.Label1060.Size = New System.Drawing.Size(72, 13)
        Me.Label1060.TabIndex = 27
        Me.Label1060.Text = "AoCfg4Mode:"
        '
        'Label1061
        '
        Me.Label1061.AutoSize = True
        Me.Label1061.Location = New System.Drawing.Point(124, 48)
        Me.Label1061.Name = "Label1061"
        Me.Label1061.Size = New System.Drawing.Size(69, 13)
        Me.Label1061.TabIndex = 26
        Me.Label1061.Text = "AoCfg4Units:"
        '
        'Label1062
        '
        Me.Label1062.AutoSize = True
        Me.Label1062.Location = New System.Drawing.Point(111, 22)
        Me.Label1062.Name = "Label1062"
        Me.Label1062.Size = New System.Drawing.Size(81, 13)
        Me.Label1062.TabIndex = 25
        Me.Label1062.Text = "AoCfg Channel:"
        '
        'gbDigitalInput
        '
        Me.gbDigitalInput.BackColor = System.Drawing.SystemColors.Window
        Me.gbDigitalInput.Controls.Add(Me.tbAVC6_cavSet4)
        Me.gbDigitalInput.Controls.Add(Me.Label1063)
        Me.gbDigitalInput.Controls.Add(Me.Label1064)
        Me.gbDigitalInput.Controls.Add(Me.tbAVC6_cavSet3)
        Me.gbDigitalInput.Controls.Add(Me.Label1065)
        Me.gbDigitalInput.Controls.Add(Me.Label1066)
        Me.gbDigitalInput.Controls.Add(Me.tbAVC6_cavSet2)
        Me.gbDigitalInput.Controls.Add(Me.Label1067)
        Me.gbDigitalInput.Controls.Add(Me.Label1068)
        Me.gbDigitalInput.Controls.Add(Me.tbAVC6_cavSet1)
        Me.gbDigitalInput.Controls.Add(Me.Label1069)
        Me.gbDigitalInput.Controls.Add(Me.Label1070)
        Me.gbDigitalInput.Controls.Add(Me.tbAVC6_diCfg1InactiveActiveDelay)
        Me.gbDigitalInput.Controls.Add(Me.tbAVC6_diCfg0ActiveInactiveDelay)
        Me.gbDigitalInput.Controls.Add(Me.tbAVC6_diCfg0InactiveActiveDelay)
        Me.gbDigitalInput.Controls.Add(Me.tbAVC6_diCfg1Enable)
        Me.gbDigitalInput.Controls.Add(Me.Label1071)
        Me.gbDigitalInput.Controls.Add(Me.Label1072)
        Me.gbDigitalInput.Controls.Add(Me.tbAVC6_diCfg0Enable)
        Me.gbDigitalInput.Controls.Add(Me.tbAVC6_diCfg1LcdMessage)
        Me.gbDigitalInput.Controls.Add(Me.Label1073)
        Me.gbDigitalInput.Controls.Add(Me.Label1074)
        Me.gbDigitalInput.Controls.Add(Me.tbAVC6_diCfg0LcdMessage)
        Me.gbDigitalInput.Controls.Add(Me.tbAVC6_diCfg1ActiveInactiveDelay)
        Me.gbDigitalInput.Controls.Add(Me.Label1075)
        Me.gbDigitalInput.Controls.Add(Me.Label1076)
        Me.gbDigitalInput.Controls.Add(Me.Label1077)
        Me.gbDigitalInput.Controls.Add(Me.Label1078)
        Me.gbDigitalInput.Controls.Add(Me.Label1079)
        Me.gbDigitalInput.Controls.Add(Me.Label1080)
        Me.gbDigitalInput.Controls.Add(Me.Label1081)
        Me.gbDigitalInput.Controls.Add(Me.Label1082)
        Me.gbDigitalInput.Controls.Add(Me.Label1083)
        Me.gbDigitalInput.Controls.Add(Me.Label1084)
        Me.gbDigitalInput.Controls.Add(Me.Label1085)
        Me.gbDigitalInput.Controls.Add(Me.Label1086)
        Me.gbDigitalInput.Location = New System.Drawing.Point(125, 96)
        Me.gbDigitalInput.Name = "gbDigitalInput"
        Me.gbDigitalInput.Size = New System.Drawing.Size(543, 351)
        Me.gbDigitalInput.TabIndex = 8
        Me.gbDigitalInput.TabStop = False
        Me.gbDigitalInput.Text = "Digital Inputs"
        Me.gbDigitalInput.Visible = False
        '
        'tbAVC6_cavSet4
        '
        Me.tbAVC6_cavSet4.Location = New System.Drawing.Point(199, 304)
        Me.tbAVC6_cavSet4.Name = "tbAVC6_cavSet4"
        Me.tbAVC6_cavSet4.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_cavSet4.TabIndex = 71
        Me.tbAVC6_cavSet4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1063
        '
        Me.Label1063.AutoSize = True
        Me.Label1063.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1063.Location = New System.Drawing.Point(305, 307)
        Me.Label1063.Name = "Label1063"
        Me.Label1063.Size = New System.Drawing.Size(159, 13)
        Me.Label1063.TabIndex = 70
        Me.Label1063.Text = "(Constant Air Volume Setpoint 4)"
        '
        'Label1064
        '
        Me.Label1064.AutoSize = True
        Me.Label1064.Location = New System.Drawing.Point(111, 307)
        Me.Label1064.Name = "Label1064"
        Me.Label1064.Size = New System.Drawing.Size(82, 13)
        Me.Label1064.TabIndex = 69
        Me.Label1064.Text = "CAV Setpoint 4:"
        '
        'tbAVC6_cavSet3
        '
        Me.tbAVC6_cavSet3.Location = New System.Drawing.Point(199, 278)
        Me.tbAVC6_cavSet3.Name = "tbAVC6_cavSet3"
        Me.tbAVC6_cavSet3.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_cavSet3.TabIndex = 68
        Me.tbAVC6_cavSet3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1065
        '
        Me.Label1065.AutoSize = True
        Me.Label1065.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1065.Location = New System.Drawing.Point(305, 283)
        Me.Label1065.Name = "Label1065"
        Me.Label1065.Size = New System.Drawing.Size(159, 13)
        Me.Label1065.TabIndex = 67
        Me.Label1065.Text = "(Constant Air Volume Setpoint 3)"
        '
        'Label1066
        '
        Me.Label1066.AutoSize = True
        Me.Label1066.Location = New System.Drawing.Point(111, 281)
        Me.Label1066.Name = "Label1066"
        Me.Label1066.Size = New System.Drawing.Size(82, 13)
        Me.Label1066.TabIndex = 66
        Me.Label1066.Text = "CAV Setpoint 3:"
        '
        'tbAVC6_cavSet2
        '
        Me.tbAVC6_cavSet2.Location = New System.Drawing.Point(199, 252)
        Me.tbAVC6_cavSet2.Name = "tbAVC6_cavSet2"
        Me.tbAVC6_cavSet2.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_cavSet2.TabIndex = 65
        Me.tbAVC6_cavSet2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1067
        '
        Me.Label1067.AutoSize = True
        Me.Label1067.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1067.Location = New System.Drawing.Point(305, 255)
        Me.Label1067.Name = "Label1067"
        Me.Label1067.Size = New System.Drawing.Size(159, 13)
        Me.Label1067.TabIndex = 64
        Me.Label1067.Text = "(Constant Air Volume Setpoint 2)"
        '
        'Label1068
        '
        Me.Label1068.AutoSize = True
        Me.Label1068.Location = New System.Drawing.Point(111, 257)
        Me.Label1068.Name = "Label1068"
        Me.Label1068.Size = New System.Drawing.Size(82, 13)
        Me.Label1068.TabIndex = 63
        Me.Label1068.Text = "CAV Setpoint 2:"
        '
        'tbAVC6_cavSet1
        '
        Me.tbAVC6_cavSet1.Location = New System.Drawing.Point(199, 226)
        Me.tbAVC6_cavSet1.Name = "tbAVC6_cavSet1"
        Me.tbAVC6_cavSet1.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_cavSet1.TabIndex = 62
        Me.tbAVC6_cavSet1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1069
        '
        Me.Label1069.AutoSize = True
        Me.Label1069.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1069.Location = New System.Drawing.Point(305, 229)
        Me.Label1069.Name = "Label1069"
        Me.Label1069.Size = New System.Drawing.Size(159, 13)
        Me.Label1069.TabIndex = 61
        Me.Label1069.Text = "(Constant Air Volume Setpoint 1)"
        '
        'Label1070
        '
        Me.Label1070.AutoSize = True
        Me.Label1070.Location = New System.Drawing.Point(111, 231)
        Me.Label1070.Name = "Label1070"
        Me.Label1070.Size = New System.Drawing.Size(82, 13)
        Me.Label1070.TabIndex = 60
        Me.Label1070.Text = "CAV Setpoint 1:"
        '
        'tbAVC6_diCfg1InactiveActiveDelay
        '
        Me.tbAVC6_diCfg1InactiveActiveDelay.Location = New System.Drawing.Point(199, 148)
        Me.tbAVC6_diCfg1InactiveActiveDelay.Name = "tbAVC6_diCfg1InactiveActiveDelay"
        Me.tbAVC6_diCfg1InactiveActiveDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_diCfg1InactiveActiveDelay.TabIndex = 59
        Me.tbAVC6_diCfg1InactiveActiveDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_diCfg0ActiveInactiveDelay
        '
        Me.tbAVC6_diCfg0ActiveInactiveDelay.Location = New System.Drawing.Point(199, 19)
        Me.tbAVC6_diCfg0ActiveInactiveDelay.Name = "tbAVC6_diCfg0ActiveInactiveDelay"
        Me.tbAVC6_diCfg0ActiveInactiveDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_diCfg0ActiveInactiveDelay.TabIndex = 44
        Me.tbAVC6_diCfg0ActiveInactiveDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_diCfg0InactiveActiveDelay
        '
        Me.tbAVC6_diCfg0InactiveActiveDelay.Location = New System.Drawing.Point(199, 45)
        Me.tbAVC6_diCfg0InactiveActiveDelay.Name = "tbAVC6_diCfg0InactiveActiveDelay"
        Me.tbAVC6_diCfg0InactiveActiveDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_diCfg0InactiveActiveDelay.TabIndex = 47
        Me.tbAVC6_diCfg0InactiveActiveDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_diCfg1Enable
        '
        Me.tbAVC6_diCfg1Enable.Location = New System.Drawing.Point(199, 174)
        Me.tbAVC6_diCfg1Enable.Name = "tbAVC6_diCfg1Enable"
        Me.tbAVC6_diCfg1Enable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_diCfg1Enable.TabIndex = 58
        Me.tbAVC6_diCfg1Enable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1071
        '
        Me.Label1071.AutoSize = True
        Me.Label1071.Location = New System.Drawing.Point(47, 126)
        Me.Label1071.Name = "Label1071"
        Me.Label1071.Size = New System.Drawing.Size(146, 13)
        Me.Label1071.TabIndex = 48
        Me.Label1071.Text = "DI-2 Active -> Inactive Delay:"
        '
        'Label1072
        '
        Me.Label1072.AutoSize = True
        Me.Label1072.Location = New System.Drawing.Point(47, 22)
        Me.Label1072.Name = "Label1072"
        Me.Label1072.Size = New System.Drawing.Size(146, 13)
        Me.Label1072.TabIndex = 36
        Me.Label1072.Text = "DI-1 Active -> Inactive Delay:"
        '
        'tbAVC6_diCfg0Enable
        '
        Me.tbAVC6_diCfg0Enable.Location = New System.Drawing.Point(199, 71)
        Me.tbAVC6_diCfg0Enable.Name = "tbAVC6_diCfg0Enable"
        Me.tbAVC6_diCfg0Enable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_diCfg0Enable.TabIndex = 46
        Me.tbAVC6_diCfg0Enable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_diCfg1LcdMessage
        '
        Me.tbAVC6_diCfg1LcdMessage.Location = New System.Drawing.Point(199, 200)
        Me.tbAVC6_diCfg1LcdMessage.Name = "tbAVC6_diCfg1LcdMessage"
        Me.tbAVC6_diCfg1LcdMessage.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_diCfg1LcdMessage.TabIndex = 57
        Me.tbAVC6_diCfg1LcdMessage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1073
        '
        Me.Label1073.AutoSize = True
        Me.Label1073.Location = New System.Drawing.Point(47, 151)
        Me.Label1073.Name = "Label1073"
        Me.Label1073.Size = New System.Drawing.Size(146, 13)
        Me.Label1073.TabIndex = 49
        Me.Label1073.Text = "DI-2 Inactive -> Active Delay:"
        '
        'Label1074
        '
        Me.Label1074.AutoSize = True
        Me.Label1074.Location = New System.Drawing.Point(47, 48)
        Me.Label1074.Name = "Label1074"
        Me.Label1074.Size = New System.Drawing.Size(146, 13)
        Me.Label1074.TabIndex = 37
        Me.Label1074.Text = "DI-1 Inactive -> Active Delay:"
        '
        'tbAVC6_diCfg0LcdMessage
        '
        Me.tbAVC6_diCfg0LcdMessage.Location = New System.Drawing.Point(199, 97)
        Me.tbAVC6_diCfg0LcdMessage.Name = "tbAVC6_diCfg0LcdMessage"
        Me.tbAVC6_diCfg0LcdMessage.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_diCfg0LcdMessage.TabIndex = 45
        Me.tbAVC6_diCfg0LcdMessage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_diCfg1ActiveInactiveDelay
        '
        Me.tbAVC6_diCfg1ActiveInactiveDelay.Location = New System.Drawing.Point(199, 123)
        Me.tbAVC6_diCfg1ActiveInactiveDelay.Name = "tbAVC6_diCfg1ActiveInactiveDelay"
        Me.tbAVC6_diCfg1ActiveInactiveDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_diCfg1ActiveInactiveDelay.TabIndex = 56
        Me.tbAVC6_diCfg1ActiveInactiveDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1075
        '
        Me.Label1075.AutoSize = True
        Me.Label1075.Location = New System.Drawing.Point(121, 177)
        Me.Label1075.Name = "Label1075"
        Me.Label1075.Size = New System.Drawing.Size(72, 13)
        Me.Label1075.TabIndex = 50
        Me.Label1075.Text = "DI-2 Enabled:"
        '
        'Label1076
        '
        Me.Label1076.AutoSize = True
        Me.Label1076.Location = New System.Drawing.Point(121, 74)
        Me.Label1076.Name = "Label1076"
        Me.Label1076.Size = New System.Drawing.Size(72, 13)
        Me.Label1076.TabIndex = 38
        Me.Label1076.Text = "DI-1 Enabled:"
        '
        'Label1077
        '
        Me.Label1077.AutoSize = True
        Me.Label1077.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1077.Location = New System.Drawing.Point(305, 100)
        Me.Label1077.Name = "Label1077"
        Me.Label1077.Size = New System.Drawing.Size(169, 13)
        Me.Label1077.TabIndex = 43
        Me.Label1077.Text = "(Message to be displayed on LCD)"
        '
        'Label1078
        '
        Me.Label1078.AutoSize = True
        Me.Label1078.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1078.Location = New System.Drawing.Point(305, 203)
        Me.Label1078.Name = "Label1078"
        Me.Label1078.Size = New System.Drawing.Size(169, 13)
        Me.Label1078.TabIndex = 55
        Me.Label1078.Text = "(Message to be displayed on LCD)"
        '
        'Label1079
        '
        Me.Label1079.AutoSize = True
        Me.Label1079.Location = New System.Drawing.Point(59, 203)
        Me.Label1079.Name = "Label1079"
        Me.Label1079.Size = New System.Drawing.Size(133, 13)
        Me.Label1079.TabIndex = 51
        Me.Label1079.Text = "DI-2 Active LCD Message:"
        '
        'Label1080
        '
        Me.Label1080.AutoSize = True
        Me.Label1080.Location = New System.Drawing.Point(60, 100)
        Me.Label1080.Name = "Label1080"
        Me.Label1080.Size = New System.Drawing.Size(133, 13)
        Me.Label1080.TabIndex = 39
        Me.Label1080.Text = "DI-1 Active LCD Message:"
        '
        'Label1081
        '
        Me.Label1081.AutoSize = True
        Me.Label1081.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1081.Location = New System.Drawing.Point(305, 74)
        Me.Label1081.Name = "Label1081"
        Me.Label1081.Size = New System.Drawing.Size(123, 13)
        Me.Label1081.TabIndex = 42
        Me.Label1081.Text = "(0 = Disable, 1 = Enable)"
        '
        'Label1082
        '
        Me.Label1082.AutoSize = True
        Me.Label1082.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1082.Location = New System.Drawing.Point(305, 177)
        Me.Label1082.Name = "Label1082"
        Me.Label1082.Size = New System.Drawing.Size(123, 13)
        Me.Label1082.TabIndex = 54
        Me.Label1082.Text = "(0 = Disable, 1 = Enable)"
        '
        'Label1083
        '
        Me.Label1083.AutoSize = True
        Me.Label1083.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1083.Location = New System.Drawing.Point(305, 126)
        Me.Label1083.Name = "Label1083"
        Me.Label1083.Size = New System.Drawing.Size(222, 13)
        Me.Label1083.TabIndex = 52
        Me.Label1083.Text = "(Delay when DI2 goes from active to inactive)"
        '
        'Label1084
        '
        Me.Label1084.AutoSize = True
        Me.Label1084.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1084.Location = New System.Drawing.Point(305, 22)
        Me.Label1084.Name = "Label1084"
        Me.Label1084.Size = New System.Drawing.Size(222, 13)
        Me.Label1084.TabIndex = 40
        Me.Label1084.Text = "(Delay when DI1 goes from active to inactive)"
        '
        'Label1085
        '
        Me.Label1085.AutoSize = True
        Me.Label1085.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1085.Location = New System.Drawing.Point(305, 48)
        Me.Label1085.Name = "Label1085"
        Me.Label1085.Size = New System.Drawing.Size(222, 13)
        Me.Label1085.TabIndex = 41
        Me.Label1085.Text = "(Delay when DI1 goes from inactive to active)"
        '
        'Label1086
        '
        Me.Label1086.AutoSize = True
        Me.Label1086.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1086.Location = New System.Drawing.Point(305, 151)
        Me.Label1086.Name = "Label1086"
        Me.Label1086.Size = New System.Drawing.Size(222, 13)
        Me.Label1086.TabIndex = 53
        Me.Label1086.Text = "(Delay when DI2 goes from inactive to active)"
        '
        'Label1087
        '
        Me.Label1087.AutoSize = True
        Me.Label1087.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1087.Location = New System.Drawing.Point(306, 162)
        Me.Label1087.Name = "Label1087"
        Me.Label1087.Size = New System.Drawing.Size(123, 13)
        Me.Label1087.TabIndex = 111
        Me.Label1087.Text = "(Sash Closed LED Color)"
        '
        'Label1088
        '
        Me.Label1088.AutoSize = True
        Me.Label1088.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1088.Location = New System.Drawing.Point(306, 136)
        Me.Label1088.Name = "Label1088"
        Me.Label1088.Size = New System.Drawing.Size(141, 13)
        Me.Label1088.TabIndex = 110
        Me.Label1088.Text = "(ReBeep Expiration Minutes)"
        '
        'Label1089
        '
        Me.Label1089.AutoSize = True
        Me.Label1089.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1089.Location = New System.Drawing.Point(306, 110)
        Me.Label1089.Name = "Label1089"
        Me.Label1089.Size = New System.Drawing.Size(130, 13)
        Me.Label1089.TabIndex = 109
        Me.Label1089.Text = "(ReBeep Interval Minutes)"
        '
        'Label1090
        '
        Me.Label1090.AutoSize = True
        Me.Label1090.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1090.Location = New System.Drawing.Point(306, 84)
        Me.Label1090.Name = "Label1090"
        Me.Label1090.Size = New System.Drawing.Size(132, 13)
        Me.Label1090.TabIndex = 108
        Me.Label1090.Text = "(Min. Vol. High FV timeout)"
        '
        'Label1091
        '
        Me.Label1091.AutoSize = True
        Me.Label1091.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1091.Location = New System.Drawing.Point(306, 58)
        Me.Label1091.Name = "Label1091"
        Me.Label1091.Size = New System.Drawing.Size(154, 13)
        Me.Label1091.TabIndex = 107
        Me.Label1091.Text = "(Min. Vol. High FV Deviation %)"
        '
        'Label1092
        '
        Me.Label1092.AutoSize = True
        Me.Label1092.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1092.Location = New System.Drawing.Point(306, 32)
        Me.Label1092.Name = "Label1092"
        Me.Label1092.Size = New System.Drawing.Size(92, 13)
        Me.Label1092.TabIndex = 106
        Me.Label1092.Text = "(Digital Out Value)"
        '
        'tbAVC6_doSetSashClosedLedColor
        '
        Me.tbAVC6_doSetSashClosedLedColor.Location = New System.Drawing.Point(200, 159)
        Me.tbAVC6_doSetSashClosedLedColor.Name = "tbAVC6_doSetSashClosedLedColor"
        Me.tbAVC6_doSetSashClosedLedColor.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_doSetSashClosedLedColor.TabIndex = 95
        Me.tbAVC6_doSetSashClosedLedColor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_doSetReBeepExpMins
        '
        Me.tbAVC6_doSetReBeepExpMins.Location = New System.Drawing.Point(200, 133)
        Me.tbAVC6_doSetReBeepExpMins.Name = "tbAVC6_doSetReBeepExpMins"
        Me.tbAVC6_doSetReBeepExpMins.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_doSetReBeepExpMins.TabIndex = 94
        Me.tbAVC6_doSetReBeepExpMins.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_doSetReBeepIntervalMins
        '
        Me.tbAVC6_doSetReBeepIntervalMins.Location = New System.Drawing.Point(200, 107)
        Me.tbAVC6_doSetReBeepIntervalMins.Name = "tbAVC6_doSetReBeepIntervalMins"
        Me.tbAVC6_doSetReBeepIntervalMins.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_doSetReBeepIntervalMins.TabIndex = 93
        Me.tbAVC6_doSetReBeepIntervalMins.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_doSetMinVolHighFvTimeout
        '
        Me.tbAVC6_doSetMinVolHighFvTimeout.Location = New System.Drawing.Point(200, 81)
        Me.tbAVC6_doSetMinVolHighFvTimeout.Name = "tbAVC6_doSetMinVolHighFvTimeout"
        Me.tbAVC6_doSetMinVolHighFvTimeout.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_doSetMinVolHighFvTimeout.TabIndex = 92
        Me.tbAVC6_doSetMinVolHighFvTimeout.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_doSetMinVolHighFvDevPercent
        '
        Me.tbAVC6_doSetMinVolHighFvDevPercent.Location = New System.Drawing.Point(200, 55)
        Me.tbAVC6_doSetMinVolHighFvDevPercent.Name = "tbAVC6_doSetMinVolHighFvDevPercent"
        Me.tbAVC6_doSetMinVolHighFvDevPercent.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_doSetMinVolHighFvDevPercent.TabIndex = 91
        Me.tbAVC6_doSetMinVolHighFvDevPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_doSetValue
        '
        Me.tbAVC6_doSetValue.Location = New System.Drawing.Point(200, 29)
        Me.tbAVC6_doSetValue.Name = "tbAVC6_doSetValue"
        Me.tbAVC6_doSetValue.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_doSetValue.TabIndex = 90
        Me.tbAVC6_doSetValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1093
        '
        Me.Label1093.AutoSize = True
        Me.Label1093.Location = New System.Drawing.Point(74, 162)
        Me.Label1093.Name = "Label1093"
        Me.Label1093.Size = New System.Drawing.Size(120, 13)
        Me.Label1093.TabIndex = 89
        Me.Label1093.Text = "Sash Closed LED Color:"
        '
        'Label1094
        '
        Me.Label1094.AutoSize = True
        Me.Label1094.Location = New System.Drawing.Point(56, 136)
        Me.Label1094.Name = "Label1094"
        Me.Label1094.Size = New System.Drawing.Size(138, 13)
        Me.Label1094.TabIndex = 88
        Me.Label1094.Text = "ReBeep Expiration Minutes:"
        '
        'Label1095
        '
        Me.Label1095.AutoSize = True
        Me.Label1095.Location = New System.Drawing.Point(67, 110)
        Me.Label1095.Name = "Label1095"
        Me.Label1095.Size = New System.Drawing.Size(127, 13)
        Me.Label1095.TabIndex = 87
        Me.Label1095.Text = "ReBeep Interval Minutes:"
        '
        'Label1096
        '
        Me.Label1096.AutoSize = True
        Me.Label1096.Location = New System.Drawing.Point(61, 84)
        Me.Label1096.Name = "Label1096"
        Me.Label1096.Size = New System.Drawing.Size(133, 13)
        Me.Label1096.TabIndex = 86
        Me.Label1096.Text = "Min. Vol. High FV Timeout:"
        '
        'Label1097
        '
        Me.Label1097.AutoSize = True
        Me.Label1097.Location = New System.Drawing.Point(43, 58)
        Me.Label1097.Name = "Label1097"
        Me.Label1097.Size = New System.Drawing.Size(151, 13)
        Me.Label1097.TabIndex = 85
        Me.Label1097.Text = "Min. Vol. High FV Deviation %:"
        '
        'Label1098
        '
        Me.Label1098.AutoSize = True
        Me.Label1098.Location = New System.Drawing.Point(105, 32)
        Me.Label1098.Name = "Label1098"
        Me.Label1098.Size = New System.Drawing.Size(89, 13)
        Me.Label1098.TabIndex = 84
        Me.Label1098.Text = "Digital Out Value:"
        '
        'Label1099
        '
        Me.Label1099.AutoSize = True
        Me.Label1099.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1099.Location = New System.Drawing.Point(306, 262)
        Me.Label1099.Name = "Label1099"
        Me.Label1099.Size = New System.Drawing.Size(66, 13)
        Me.Label1099.TabIndex = 105
        Me.Label1099.Text = "(Kp Cal filter)"
        '
        'Label1100
        '
        Me.Label1100.AutoSize = True
        Me.Label1100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1100.Location = New System.Drawing.Point(306, 236)
        Me.Label1100.Name = "Label1100"
        Me.Label1100.Size = New System.Drawing.Size(107, 13)
        Me.Label1100.TabIndex = 104
        Me.Label1100.Text = "(Kp Cal High Integral)"
        '
        'Label1101
        '
        Me.Label1101.AutoSize = True
        Me.Label1101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1101.Location = New System.Drawing.Point(306, 210)
        Me.Label1101.Name = "Label1101"
        Me.Label1101.Size = New System.Drawing.Size(86, 13)
        Me.Label1101.TabIndex = 103
        Me.Label1101.Text = "(Kp Cal High Dp)"
        '
        'Label1102
        '
        Me.Label1102.AutoSize = True
        Me.Label1102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1102.Location = New System.Drawing.Point(306, 184)
        Me.Label1102.Name = "Label1102"
        Me.Label1102.Size = New System.Drawing.Size(105, 13)
        Me.Label1102.TabIndex = 102
        Me.Label1102.Text = "(Kp Cal Low Integral)"
        '
        'Label1103
        '
        Me.Label1103.AutoSize = True
        Me.Label1103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1103.Location = New System.Drawing.Point(306, 158)
        Me.Label1103.Name = "Label1103"
        Me.Label1103.Size = New System.Drawing.Size(84, 13)
        Me.Label1103.TabIndex = 101
        Me.Label1103.Text = "(Kp Cal Low Dp)"
        '
        'Label1104
        '
        Me.Label1104.AutoSize = True
        Me.Label1104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1104.Location = New System.Drawing.Point(306, 132)
        Me.Label1104.Name = "Label1104"
        Me.Label1104.Size = New System.Drawing.Size(65, 13)
        Me.Label1104.TabIndex = 100
        Me.Label1104.Text = "(Ki Cal Filter)"
        '
        'Label1105
        '
        Me.Label1105.AutoSize = True
        Me.Label1105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1105.Location = New System.Drawing.Point(306, 106)
        Me.Label1105.Name = "Label1105"
        Me.Label1105.Size = New System.Drawing.Size(103, 13)
        Me.Label1105.TabIndex = 99
        Me.Label1105.Text = "(Ki Cal High Integral)"
        '
        'Label1106
        '
        Me.Label1106.AutoSize = True
        Me.Label1106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1106.Location = New System.Drawing.Point(306, 80)
        Me.Label1106.Name = "Label1106"
        Me.Label1106.Size = New System.Drawing.Size(82, 13)
        Me.Label1106.TabIndex = 98
        Me.Label1106.Text = "(Ki Cal High Dp)"
        '
        'Label1107
        '
        Me.Label1107.AutoSize = True
        Me.Label1107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1107.Location = New System.Drawing.Point(306, 54)
        Me.Label1107.Name = "Label1107"
        Me.Label1107.Size = New System.Drawing.Size(101, 13)
        Me.Label1107.TabIndex = 97
        Me.Label1107.Text = "(Ki Cal Low Integral)"
        '
        'Label1108
        '
        Me.Label1108.AutoSize = True
        Me.Label1108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1108.Location = New System.Drawing.Point(306, 28)
        Me.Label1108.Name = "Label1108"
        Me.Label1108.Size = New System.Drawing.Size(80, 13)
        Me.Label1108.TabIndex = 96
        Me.Label1108.Text = "(Ki Cal Low Dp)"
        '
        'tbAVC6_KpCalFilter
        '
        Me.tbAVC6_KpCalFilter.Location = New System.Drawing.Point(200, 259)
        Me.tbAVC6_KpCalFilter.Name = "tbAVC6_KpCalFilter"
        Me.tbAVC6_KpCalFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_KpCalFilter.TabIndex = 83
        Me.tbAVC6_KpCalFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_KpCalHighIntegral
        '
        Me.tbAVC6_KpCalHighIntegral.Location = New System.Drawing.Point(200, 233)
        Me.tbAVC6_KpCalHighIntegral.Name = "tbAVC6_KpCalHighIntegral"
        Me.tbAVC6_KpCalHighIntegral.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_KpCalHighIntegral.TabIndex = 82
        Me.tbAVC6_KpCalHighIntegral.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_KpCalHighDp
        '
        Me.tbAVC6_KpCalHighDp.Location = New System.Drawing.Point(200, 207)
        Me.tbAVC6_KpCalHighDp.Name = "tbAVC6_KpCalHighDp"
        Me.tbAVC6_KpCalHighDp.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_KpCalHighDp.TabIndex = 81
        Me.tbAVC6_KpCalHighDp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_KpCalLowIntegral
        '
        Me.tbAVC6_KpCalLowIntegral.Location = New System.Drawing.Point(200, 181)
        Me.tbAVC6_KpCalLowIntegral.Name = "tbAVC6_KpCalLowIntegral"
        Me.tbAVC6_KpCalLowIntegral.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_KpCalLowIntegral.TabIndex = 80
        Me.tbAVC6_KpCalLowIntegral.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_KpCalLowDp
        '
        Me.tbAVC6_KpCalLowDp.Location = New System.Drawing.Point(200, 155)
        Me.tbAVC6_KpCalLowDp.Name = "tbAVC6_KpCalLowDp"
        Me.tbAVC6_KpCalLowDp.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_KpCalLowDp.TabIndex = 79
        Me.tbAVC6_KpCalLowDp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_KiCalFilter
        '
        Me.tbAVC6_KiCalFilter.Location = New System.Drawing.Point(200, 129)
        Me.tbAVC6_KiCalFilter.Name = "tbAVC6_KiCalFilter"
        Me.tbAVC6_KiCalFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_KiCalFilter.TabIndex = 78
        Me.tbAVC6_KiCalFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_KiCalHighIntegral
        '
        Me.tbAVC6_KiCalHighIntegral.Location = New System.Drawing.Point(200, 103)
        Me.tbAVC6_KiCalHighIntegral.Name = "tbAVC6_KiCalHighIntegral"
        Me.tbAVC6_KiCalHighIntegral.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_KiCalHighIntegral.TabIndex = 77
        Me.tbAVC6_KiCalHighIntegral.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_KiCalHighDp
        '
        Me.tbAVC6_KiCalHighDp.Location = New System.Drawing.Point(200, 77)
        Me.tbAVC6_KiCalHighDp.Name = "tbAVC6_KiCalHighDp"
        Me.tbAVC6_KiCalHighDp.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_KiCalHighDp.TabIndex = 76
        Me.tbAVC6_KiCalHighDp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_KiCalLowIntegral
        '
        Me.tbAVC6_KiCalLowIntegral.Location = New System.Drawing.Point(200, 51)
        Me.tbAVC6_KiCalLowIntegral.Name = "tbAVC6_KiCalLowIntegral"
        Me.tbAVC6_KiCalLowIntegral.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_KiCalLowIntegral.TabIndex = 75
        Me.tbAVC6_KiCalLowIntegral.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_KiCalLowDp
        '
        Me.tbAVC6_KiCalLowDp.Location = New System.Drawing.Point(200, 25)
        Me.tbAVC6_KiCalLowDp.Name = "tbAVC6_KiCalLowDp"
        Me.tbAVC6_KiCalLowDp.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_KiCalLowDp.TabIndex = 74
        Me.tbAVC6_KiCalLowDp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1109
        '
        Me.Label1109.AutoSize = True
        Me.Label1109.Location = New System.Drawing.Point(128, 262)
        Me.Label1109.Name = "Label1109"
    End Sub
End Class
