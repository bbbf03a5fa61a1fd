Partial Class frmAVR6Print
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        tbAVC6_AoCfg2UserSetting.Location = New System.Drawing.Point(199, 97)
        tbAVC6_AoCfg2UserSetting.Name = "tbAVC6_AoCfg2UserSetting"
        tbAVC6_AoCfg2UserSetting.Size = New System.Drawing.Size(100, 20)
        tbAVC6_AoCfg2UserSetting.TabIndex = 32
        tbAVC6_AoCfg2UserSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_AoCfg2Mode.Location = New System.Drawing.Point(199, 71)
        tbAVC6_AoCfg2Mode.Name = "tbAVC6_AoCfg2Mode"
        tbAVC6_AoCfg2Mode.Size = New System.Drawing.Size(100, 20)
        tbAVC6_AoCfg2Mode.TabIndex = 31
        tbAVC6_AoCfg2Mode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_AoCfg2Units.Location = New System.Drawing.Point(199, 45)
        tbAVC6_AoCfg2Units.Name = "tbAVC6_AoCfg2Units"
        tbAVC6_AoCfg2Units.Size = New System.Drawing.Size(100, 20)
        tbAVC6_AoCfg2Units.TabIndex = 30
        tbAVC6_AoCfg2Units.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_AoCfg2.Location = New System.Drawing.Point(199, 19)
        tbAVC6_AoCfg2.Name = "tbAVC6_AoCfg2"
        tbAVC6_AoCfg2.Size = New System.Drawing.Size(100, 20)
        tbAVC6_AoCfg2.TabIndex = 29
        tbAVC6_AoCfg2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label1043.AutoSize = True
        Label1043.Location = New System.Drawing.Point(93, 100)
        Label1043.Name = "Label1043"
        Label1043.Size = New System.Drawing.Size(100, 13)
        Label1043.TabIndex = 28
        Label1043.Text = "AoCfg2UserSetting:"
        Label1044.AutoSize = True
        Label1044.Location = New System.Drawing.Point(121, 74)
        Label1044.Name = "Label1044"
        Label1044.Size = New System.Drawing.Size(72, 13)
        Label1044.TabIndex = 27
        Label1044.Text = "AoCfg2Mode:"
        Label1045.AutoSize = True
        Label1045.Location = New System.Drawing.Point(124, 48)
        Label1045.Name = "Label1045"
        Label1045.Size = New System.Drawing.Size(69, 13)
        Label1045.TabIndex = 26
        Label1045.Text = "AoCfg2Units:"
        Label1046.AutoSize = True
        Label1046.Location = New System.Drawing.Point(113, 22)
        Label1046.Name = "Label1046"
        Label1046.Size = New System.Drawing.Size(81, 13)
        Label1046.TabIndex = 25
        Label1046.Text = "AoCfg Channel:"
        gbAoCfg3.BackColor = System.Drawing.SystemColors.Window
        gbAoCfg3.Controls.Add(Label1047)
        gbAoCfg3.Controls.Add(Label1048)
        gbAoCfg3.Controls.Add(Label1049)
        gbAoCfg3.Controls.Add(Label1050)
        gbAoCfg3.Controls.Add(tbAVC6_AoCfg3UserSetting)
        gbAoCfg3.Controls.Add(tbAVC6_AoCfg3Mode)
        gbAoCfg3.Controls.Add(tbAVC6_AoCfg3Units)
        gbAoCfg3.Controls.Add(tbAVC6_AoCfg3)
        gbAoCfg3.Controls.Add(Label1051)
        gbAoCfg3.Controls.Add(Label1052)
        gbAoCfg3.Controls.Add(Label1053)
        gbAoCfg3.Controls.Add(Label1054)
        gbAoCfg3.Location = New System.Drawing.Point(125, 96)
        gbAoCfg3.Name = "gbAoCfg3"
        gbAoCfg3.Size = New System.Drawing.Size(543, 137)
        gbAoCfg3.TabIndex = 8
        gbAoCfg3.TabStop = False
        gbAoCfg3.Text = "Analog Output 3 Configuration"
        gbAoCfg3.Visible = False
        Label1047.AutoSize = True
        Label1047.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1047.Location = New System.Drawing.Point(305, 100)
        Label1047.Name = "Label1047"
        Label1047.Size = New System.Drawing.Size(109, 13)
        Label1047.TabIndex = 36
        Label1047.Text = "(AoCfg3 User Setting)"
        Label1048.AutoSize = True
        Label1048.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1048.Location = New System.Drawing.Point(305, 74)
        Label1048.Name = "Label1048"
        Label1048.Size = New System.Drawing.Size(72, 13)
        Label1048.TabIndex = 35
        Label1048.Text = "(ACfg3 Mode)"
        Label1049.AutoSize = True
        Label1049.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1049.Location = New System.Drawing.Point(305, 48)
        Label1049.Name = "Label1049"
        Label1049.Size = New System.Drawing.Size(75, 13)
        Label1049.TabIndex = 34
        Label1049.Text = "(AoCfg3 Units)"
        Label1050.AutoSize = True
        Label1050.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1050.Location = New System.Drawing.Point(305, 22)
        Label1050.Name = "Label1050"
        Label1050.Size = New System.Drawing.Size(52, 13)
        Label1050.TabIndex = 33
        Label1050.Text = "(Channel)"
        tbAVC6_AoCfg3UserSetting.Location = New System.Drawing.Point(199, 97)
        tbAVC6_AoCfg3UserSetting.Name = "tbAVC6_AoCfg3UserSetting"
        tbAVC6_AoCfg3UserSetting.Size = New System.Drawing.Size(100, 20)
        tbAVC6_AoCfg3UserSetting.TabIndex = 32
        tbAVC6_AoCfg3UserSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_AoCfg3Mode.Location = New System.Drawing.Point(199, 71)
        tbAVC6_AoCfg3Mode.Name = "tbAVC6_AoCfg3Mode"
        tbAVC6_AoCfg3Mode.Size = New System.Drawing.Size(100, 20)
        tbAVC6_AoCfg3Mode.TabIndex = 31
        tbAVC6_AoCfg3Mode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_AoCfg3Units.Location = New System.Drawing.Point(199, 45)
        tbAVC6_AoCfg3Units.Name = "tbAVC6_AoCfg3Units"
        tbAVC6_AoCfg3Units.Size = New System.Drawing.Size(100, 20)
        tbAVC6_AoCfg3Units.TabIndex = 30
        tbAVC6_AoCfg3Units.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_AoCfg3.Location = New System.Drawing.Point(199, 19)
        tbAVC6_AoCfg3.Name = "tbAVC6_AoCfg3"
        tbAVC6_AoCfg3.Size = New System.Drawing.Size(100, 20)
        tbAVC6_AoCfg3.TabIndex = 29
        tbAVC6_AoCfg3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label1051.AutoSize = True
        Label1051.Location = New System.Drawing.Point(93, 100)
        Label1051.Name = "Label1051"
        Label1051.Size = New System.Drawing.Size(100, 13)
        Label1051.TabIndex = 28
        Label1051.Text = "AoCfg3UserSetting:"
        Label1052.AutoSize = True
        Label1052.Location = New System.Drawing.Point(121, 74)
        Label1052.Name = "Label1052"
        Label1052.Size = New System.Drawing.Size(72, 13)
        Label1052.TabIndex = 27
        Label1052.Text = "AoCfg3Mode:"
        Label1053.AutoSize = True
        Label1053.Location = New System.Drawing.Point(124, 48)
        Label1053.Name = "Label1053"
        Label1053.Size = New System.Drawing.Size(69, 13)
        Label1053.TabIndex = 26
        Label1053.Text = "AoCfg3Units:"
        Label1054.AutoSize = True
        Label1054.Location = New System.Drawing.Point(113, 22)
        Label1054.Name = "Label1054"
        Label1054.Size = New System.Drawing.Size(81, 13)
        Label1054.TabIndex = 25
        Label1054.Text = "AoCfg Channel:"
        gbAoCfg4.BackColor = System.Drawing.SystemColors.Window
        gbAoCfg4.Controls.Add(Label1055)
        gbAoCfg4.Controls.Add(Label1056)
        gbAoCfg4.Controls.Add(Label1057)
        gbAoCfg4.Controls.Add(Label1058)
        gbAoCfg4.Controls.Add(tbAVC6_AoCfg4UserSetting)
        gbAoCfg4.Controls.Add(tbAVC6_AoCfg4Mode)
        gbAoCfg4.Controls.Add(tbAVC6_AoCfg4Units)
        gbAoCfg4.Controls.Add(tbAVC6_AoCfg4)
        gbAoCfg4.Controls.Add(Label1059)
        gbAoCfg4.Controls.Add(Label1060)
        gbAoCfg4.Controls.Add(Label1061)
        gbAoCfg4.Controls.Add(Label1062)
        gbAoCfg4.Location = New System.Drawing.Point(125, 96)
        gbAoCfg4.Name = "gbAoCfg4"
        gbAoCfg4.Size = New System.Drawing.Size(543, 137)
        gbAoCfg4.TabIndex = 8
        gbAoCfg4.TabStop = False
        gbAoCfg4.Text = "Analog Output 4 Configuration"
        gbAoCfg4.Visible = False
        Label1055.AutoSize = True
        Label1055.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1055.Location = New System.Drawing.Point(305, 100)
        Label1055.Name = "Label1055"
        Label1055.Size = New System.Drawing.Size(112, 13)
        Label1055.TabIndex = 36
        Label1055.Text = "(AoCfg 4 User Setting)"
        Label1056.AutoSize = True
        Label1056.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1056.Location = New System.Drawing.Point(305, 74)
        Label1056.Name = "Label1056"
        Label1056.Size = New System.Drawing.Size(81, 13)
        Label1056.TabIndex = 35
        Label1056.Text = "(AoCfg 4 Mode)"
        Label1057.AutoSize = True
        Label1057.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1057.Location = New System.Drawing.Point(305, 48)
        Label1057.Name = "Label1057"
        Label1057.Size = New System.Drawing.Size(78, 13)
        Label1057.TabIndex = 34
        Label1057.Text = "(AoCfg 4 Units)"
        Label1058.AutoSize = True
        Label1058.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1058.Location = New System.Drawing.Point(305, 22)
        Label1058.Name = "Label1058"
        Label1058.Size = New System.Drawing.Size(52, 13)
        Label1058.TabIndex = 33
        Label1058.Text = "(Channel)"
        tbAVC6_AoCfg4UserSetting.Location = New System.Drawing.Point(199, 97)
        tbAVC6_AoCfg4UserSetting.Name = "tbAVC6_AoCfg4UserSetting"
        tbAVC6_AoCfg4UserSetting.Size = New System.Drawing.Size(100, 20)
        tbAVC6_AoCfg4UserSetting.TabIndex = 32
        tbAVC6_AoCfg4UserSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_AoCfg4Mode.Location = New System.Drawing.Point(199, 71)
        tbAVC6_AoCfg4Mode.Name = "tbAVC6_AoCfg4Mode"
        tbAVC6_AoCfg4Mode.Size = New System.Drawing.Size(100, 20)
        tbAVC6_AoCfg4Mode.TabIndex = 31
        tbAVC6_AoCfg4Mode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_AoCfg4Units.Location = New System.Drawing.Point(199, 45)
        tbAVC6_AoCfg4Units.Name = "tbAVC6_AoCfg4Units"
        tbAVC6_AoCfg4Units.Size = New System.Drawing.Size(100, 20)
        tbAVC6_AoCfg4Units.TabIndex = 30
        tbAVC6_AoCfg4Units.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_AoCfg4.Location = New System.Drawing.Point(199, 19)
        tbAVC6_AoCfg4.Name = "tbAVC6_AoCfg4"
        tbAVC6_AoCfg4.Size = New System.Drawing.Size(100, 20)
        tbAVC6_AoCfg4.TabIndex = 29
        tbAVC6_AoCfg4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label1059.AutoSize = True
        Label1059.Location = New System.Drawing.Point(93, 100)
        Label1059.Name = "Label1059"
        Label1059.Size = New System.Drawing.Size(100, 13)
        Label1059.TabIndex = 28
        Label1059.Text = "AoCfg4UserSetting:"
        Label1060.AutoSize = True
        Label1060.Location = New System.Drawing.Point(121, 74)
        Label1060.Name = "Label1060"
        Label1060.Size = New System.Drawing.Size(72, 13)
        Label1060.TabIndex = 27
        Label1060.Text = "AoCfg4Mode:"
        Label1061.AutoSize = True
        Label1061.Location = New System.Drawing.Point(124, 48)
        Label1061.Name = "Label1061"
        Label1061.Size = New System.Drawing.Size(69, 13)
        Label1061.TabIndex = 26
        Label1061.Text = "AoCfg4Units:"
        Label1062.AutoSize = True
        Label1062.Location = New System.Drawing.Point(111, 22)
        Label1062.Name = "Label1062"
        Label1062.Size = New System.Drawing.Size(81, 13)
        Label1062.TabIndex = 25
        Label1062.Text = "AoCfg Channel:"
        gbDigitalInput.BackColor = System.Drawing.SystemColors.Window
        gbDigitalInput.Controls.Add(tbAVC6_cavSet4)
        gbDigitalInput.Controls.Add(Label1063)
        gbDigitalInput.Controls.Add(Label1064)
        gbDigitalInput.Controls.Add(tbAVC6_cavSet3)
        gbDigitalInput.Controls.Add(Label1065)
        gbDigitalInput.Controls.Add(Label1066)
        gbDigitalInput.Controls.Add(tbAVC6_cavSet2)
        gbDigitalInput.Controls.Add(Label1067)
        gbDigitalInput.Controls.Add(Label1068)
        gbDigitalInput.Controls.Add(tbAVC6_cavSet1)
        gbDigitalInput.Controls.Add(Label1069)
        gbDigitalInput.Controls.Add(Label1070)
        gbDigitalInput.Controls.Add(tbAVC6_diCfg1InactiveActiveDelay)
        gbDigitalInput.Controls.Add(tbAVC6_diCfg0ActiveInactiveDelay)
        gbDigitalInput.Controls.Add(tbAVC6_diCfg0InactiveActiveDelay)
        gbDigitalInput.Controls.Add(tbAVC6_diCfg1Enable)
        gbDigitalInput.Controls.Add(Label1071)
        gbDigitalInput.Controls.Add(Label1072)
        gbDigitalInput.Controls.Add(tbAVC6_diCfg0Enable)
        gbDigitalInput.Controls.Add(tbAVC6_diCfg1LcdMessage)
        gbDigitalInput.Controls.Add(Label1073)
        gbDigitalInput.Controls.Add(Label1074)
        gbDigitalInput.Controls.Add(tbAVC6_diCfg0LcdMessage)
        gbDigitalInput.Controls.Add(tbAVC6_diCfg1ActiveInactiveDelay)
        gbDigitalInput.Controls.Add(Label1075)
        gbDigitalInput.Controls.Add(Label1076)
        gbDigitalInput.Controls.Add(Label1077)
        gbDigitalInput.Controls.Add(Label1078)
        gbDigitalInput.Controls.Add(Label1079)
        gbDigitalInput.Controls.Add(Label1080)
        gbDigitalInput.Controls.Add(Label1081)
        gbDigitalInput.Controls.Add(Label1082)
        gbDigitalInput.Controls.Add(Label1083)
        gbDigitalInput.Controls.Add(Label1084)
        gbDigitalInput.Controls.Add(Label1085)
        gbDigitalInput.Controls.Add(Label1086)
        gbDigitalInput.Location = New System.Drawing.Point(125, 96)
        gbDigitalInput.Name = "gbDigitalInput"
        gbDigitalInput.Size = New System.Drawing.Size(543, 351)
        gbDigitalInput.TabIndex = 8
        gbDigitalInput.TabStop = False
        gbDigitalInput.Text = "Digital Inputs"
        gbDigitalInput.Visible = False
        tbAVC6_cavSet4.Location = New System.Drawing.Point(199, 304)
        tbAVC6_cavSet4.Name = "tbAVC6_cavSet4"
        tbAVC6_cavSet4.Size = New System.Drawing.Size(100, 20)
        tbAVC6_cavSet4.TabIndex = 71
        tbAVC6_cavSet4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label1063.AutoSize = True
        Label1063.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1063.Location = New System.Drawing.Point(305, 307)
        Label1063.Name = "Label1063"
        Label1063.Size = New System.Drawing.Size(159, 13)
        Label1063.TabIndex = 70
        Label1063.Text = "(Constant Air Volume Setpoint 4)"
        Label1064.AutoSize = True
        Label1064.Location = New System.Drawing.Point(111, 307)
        Label1064.Name = "Label1064"
        Label1064.Size = New System.Drawing.Size(82, 13)
        Label1064.TabIndex = 69
        Label1064.Text = "CAV Setpoint 4:"
        tbAVC6_cavSet3.Location = New System.Drawing.Point(199, 278)
        tbAVC6_cavSet3.Name = "tbAVC6_cavSet3"
        tbAVC6_cavSet3.Size = New System.Drawing.Size(100, 20)
        tbAVC6_cavSet3.TabIndex = 68
        tbAVC6_cavSet3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label1065.AutoSize = True
        Label1065.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1065.Location = New System.Drawing.Point(305, 283)
        Label1065.Name = "Label1065"
        Label1065.Size = New System.Drawing.Size(159, 13)
        Label1065.TabIndex = 67
        Label1065.Text = "(Constant Air Volume Setpoint 3)"
        Label1066.AutoSize = True
        Label1066.Location = New System.Drawing.Point(111, 281)
        Label1066.Name = "Label1066"
        Label1066.Size = New System.Drawing.Size(82, 13)
        Label1066.TabIndex = 66
        Label1066.Text = "CAV Setpoint 3:"
        tbAVC6_cavSet2.Location = New System.Drawing.Point(199, 252)
        tbAVC6_cavSet2.Name = "tbAVC6_cavSet2"
        tbAVC6_cavSet2.Size = New System.Drawing.Size(100, 20)
        tbAVC6_cavSet2.TabIndex = 65
        tbAVC6_cavSet2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label1067.AutoSize = True
        Label1067.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1067.Location = New System.Drawing.Point(305, 255)
        Label1067.Name = "Label1067"
        Label1067.Size = New System.Drawing.Size(159, 13)
        Label1067.TabIndex = 64
        Label1067.Text = "(Constant Air Volume Setpoint 2)"
        Label1068.AutoSize = True
        Label1068.Location = New System.Drawing.Point(111, 257)
        Label1068.Name = "Label1068"
        Label1068.Size = New System.Drawing.Size(82, 13)
        Label1068.TabIndex = 63
        Label1068.Text = "CAV Setpoint 2:"
        tbAVC6_cavSet1.Location = New System.Drawing.Point(199, 226)
        tbAVC6_cavSet1.Name = "tbAVC6_cavSet1"
        tbAVC6_cavSet1.Size = New System.Drawing.Size(100, 20)
        tbAVC6_cavSet1.TabIndex = 62
        tbAVC6_cavSet1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label1069.AutoSize = True
        Label1069.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1069.Location = New System.Drawing.Point(305, 229)
        Label1069.Name = "Label1069"
        Label1069.Size = New System.Drawing.Size(159, 13)
        Label1069.TabIndex = 61
        Label1069.Text = "(Constant Air Volume Setpoint 1)"
        Label1070.AutoSize = True
        Label1070.Location = New System.Drawing.Point(111, 231)
        Label1070.Name = "Label1070"
        Label1070.Size = New System.Drawing.Size(82, 13)
        Label1070.TabIndex = 60
        Label1070.Text = "CAV Setpoint 1:"
        tbAVC6_diCfg1InactiveActiveDelay.Location = New System.Drawing.Point(199, 148)
        tbAVC6_diCfg1InactiveActiveDelay.Name = "tbAVC6_diCfg1InactiveActiveDelay"
        tbAVC6_diCfg1InactiveActiveDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC6_diCfg1InactiveActiveDelay.TabIndex = 59
        tbAVC6_diCfg1InactiveActiveDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_diCfg0ActiveInactiveDelay.Location = New System.Drawing.Point(199, 19)
        tbAVC6_diCfg0ActiveInactiveDelay.Name = "tbAVC6_diCfg0ActiveInactiveDelay"
        tbAVC6_diCfg0ActiveInactiveDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC6_diCfg0ActiveInactiveDelay.TabIndex = 44
        tbAVC6_diCfg0ActiveInactiveDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_diCfg0InactiveActiveDelay.Location = New System.Drawing.Point(199, 45)
        tbAVC6_diCfg0InactiveActiveDelay.Name = "tbAVC6_diCfg0InactiveActiveDelay"
        tbAVC6_diCfg0InactiveActiveDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC6_diCfg0InactiveActiveDelay.TabIndex = 47
        tbAVC6_diCfg0InactiveActiveDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_diCfg1Enable.Location = New System.Drawing.Point(199, 174)
        tbAVC6_diCfg1Enable.Name = "tbAVC6_diCfg1Enable"
        tbAVC6_diCfg1Enable.Size = New System.Drawing.Size(100, 20)
        tbAVC6_diCfg1Enable.TabIndex = 58
        tbAVC6_diCfg1Enable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label1071.AutoSize = True
        Label1071.Location = New System.Drawing.Point(47, 126)
        Label1071.Name = "Label1071"
        Label1071.Size = New System.Drawing.Size(146, 13)
        Label1071.TabIndex = 48
        Label1071.Text = "DI-2 Active -> Inactive Delay:"
        Label1072.AutoSize = True
        Label1072.Location = New System.Drawing.Point(47, 22)
        Label1072.Name = "Label1072"
        Label1072.Size = New System.Drawing.Size(146, 13)
        Label1072.TabIndex = 36
        Label1072.Text = "DI-1 Active -> Inactive Delay:"
        tbAVC6_diCfg0Enable.Location = New System.Drawing.Point(199, 71)
        tbAVC6_diCfg0Enable.Name = "tbAVC6_diCfg0Enable"
        tbAVC6_diCfg0Enable.Size = New System.Drawing.Size(100, 20)
        tbAVC6_diCfg0Enable.TabIndex = 46
        tbAVC6_diCfg0Enable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_diCfg1LcdMessage.Location = New System.Drawing.Point(199, 200)
        tbAVC6_diCfg1LcdMessage.Name = "tbAVC6_diCfg1LcdMessage"
        tbAVC6_diCfg1LcdMessage.Size = New System.Drawing.Size(100, 20)
        tbAVC6_diCfg1LcdMessage.TabIndex = 57
        tbAVC6_diCfg1LcdMessage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label1073.AutoSize = True
        Label1073.Location = New System.Drawing.Point(47, 151)
        Label1073.Name = "Label1073"
        Label1073.Size = New System.Drawing.Size(146, 13)
        Label1073.TabIndex = 49
        Label1073.Text = "DI-2 Inactive -> Active Delay:"
        Label1074.AutoSize = True
        Label1074.Location = New System.Drawing.Point(47, 48)
        Label1074.Name = "Label1074"
        Label1074.Size = New System.Drawing.Size(146, 13)
        Label1074.TabIndex = 37
        Label1074.Text = "DI-1 Inactive -> Active Delay:"
        tbAVC6_diCfg0LcdMessage.Location = New System.Drawing.Point(199, 97)
        tbAVC6_diCfg0LcdMessage.Name = "tbAVC6_diCfg0LcdMessage"
        tbAVC6_diCfg0LcdMessage.Size = New System.Drawing.Size(100, 20)
        tbAVC6_diCfg0LcdMessage.TabIndex = 45
        tbAVC6_diCfg0LcdMessage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_diCfg1ActiveInactiveDelay.Location = New System.Drawing.Point(199, 123)
        tbAVC6_diCfg1ActiveInactiveDelay.Name = "tbAVC6_diCfg1ActiveInactiveDelay"
        tbAVC6_diCfg1ActiveInactiveDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC6_diCfg1ActiveInactiveDelay.TabIndex = 56
        tbAVC6_diCfg1ActiveInactiveDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label1075.AutoSize = True
        Label1075.Location = New System.Drawing.Point(121, 177)
        Label1075.Name = "Label1075"
        Label1075.Size = New System.Drawing.Size(72, 13)
        Label1075.TabIndex = 50
        Label1075.Text = "DI-2 Enabled:"
        Label1076.AutoSize = True
        Label1076.Location = New System.Drawing.Point(121, 74)
        Label1076.Name = "Label1076"
        Label1076.Size = New System.Drawing.Size(72, 13)
        Label1076.TabIndex = 38
        Label1076.Text = "DI-1 Enabled:"
        Label1077.AutoSize = True
        Label1077.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1077.Location = New System.Drawing.Point(305, 100)
        Label1077.Name = "Label1077"
        Label1077.Size = New System.Drawing.Size(169, 13)
        Label1077.TabIndex = 43
        Label1077.Text = "(Message to be displayed on LCD)"
        Label1078.AutoSize = True
        Label1078.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1078.Location = New System.Drawing.Point(305, 203)
        Label1078.Name = "Label1078"
        Label1078.Size = New System.Drawing.Size(169, 13)
        Label1078.TabIndex = 55
        Label1078.Text = "(Message to be displayed on LCD)"
        Label1079.AutoSize = True
        Label1079.Location = New System.Drawing.Point(59, 203)
        Label1079.Name = "Label1079"
        Label1079.Size = New System.Drawing.Size(133, 13)
        Label1079.TabIndex = 51
        Label1079.Text = "DI-2 Active LCD Message:"
        Label1080.AutoSize = True
        Label1080.Location = New System.Drawing.Point(60, 100)
        Label1080.Name = "Label1080"
        Label1080.Size = New System.Drawing.Size(133, 13)
        Label1080.TabIndex = 39
        Label1080.Text = "DI-1 Active LCD Message:"
        Label1081.AutoSize = True
        Label1081.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1081.Location = New System.Drawing.Point(305, 74)
        Label1081.Name = "Label1081"
        Label1081.Size = New System.Drawing.Size(123, 13)
        Label1081.TabIndex = 42
        Label1081.Text = "(0 = Disable, 1 = Enable)"
        Label1082.AutoSize = True
        Label1082.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1082.Location = New System.Drawing.Point(305, 177)
        Label1082.Name = "Label1082"
        Label1082.Size = New System.Drawing.Size(123, 13)
        Label1082.TabIndex = 54
        Label1082.Text = "(0 = Disable, 1 = Enable)"
        Label1083.AutoSize = True
        Label1083.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1083.Location = New System.Drawing.Point(305, 126)
        Label1083.Name = "Label1083"
        Label1083.Size = New System.Drawing.Size(222, 13)
        Label1083.TabIndex = 52
        Label1083.Text = "(Delay when DI2 goes from active to inactive)"
        Label1084.AutoSize = True
        Label1084.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1084.Location = New System.Drawing.Point(305, 22)
        Label1084.Name = "Label1084"
        Label1084.Size = New System.Drawing.Size(222, 13)
        Label1084.TabIndex = 40
        Label1084.Text = "(Delay when DI1 goes from active to inactive)"
        Label1085.AutoSize = True
        Label1085.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1085.Location = New System.Drawing.Point(305, 48)
        Label1085.Name = "Label1085"
        Label1085.Size = New System.Drawing.Size(222, 13)
        Label1085.TabIndex = 41
        Label1085.Text = "(Delay when DI1 goes from inactive to active)"
        Label1086.AutoSize = True
        Label1086.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1086.Location = New System.Drawing.Point(305, 151)
        Label1086.Name = "Label1086"
        Label1086.Size = New System.Drawing.Size(222, 13)
        Label1086.TabIndex = 53
        Label1086.Text = "(Delay when DI2 goes from inactive to active)"
        Label1087.AutoSize = True
        Label1087.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1087.Location = New System.Drawing.Point(306, 162)
        Label1087.Name = "Label1087"
        Label1087.Size = New System.Drawing.Size(123, 13)
        Label1087.TabIndex = 111
        Label1087.Text = "(Sash Closed LED Color)"
        Label1088.AutoSize = True
        Label1088.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1088.Location = New System.Drawing.Point(306, 136)
        Label1088.Name = "Label1088"
        Label1088.Size = New System.Drawing.Size(141, 13)
        Label1088.TabIndex = 110
        Label1088.Text = "(ReBeep Expiration Minutes)"
        Label1089.AutoSize = True
        Label1089.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1089.Location = New System.Drawing.Point(306, 110)
        Label1089.Name = "Label1089"
        Label1089.Size = New System.Drawing.Size(130, 13)
        Label1089.TabIndex = 109
        Label1089.Text = "(ReBeep Interval Minutes)"
        Label1090.AutoSize = True
        Label1090.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1090.Location = New System.Drawing.Point(306, 84)
        Label1090.Name = "Label1090"
        Label1090.Size = New System.Drawing.Size(132, 13)
        Label1090.TabIndex = 108
        Label1090.Text = "(Min. Vol. High FV timeout)"
        Label1091.AutoSize = True
        Label1091.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1091.Location = New System.Drawing.Point(306, 58)
        Label1091.Name = "Label1091"
        Label1091.Size = New System.Drawing.Size(154, 13)
        Label1091.TabIndex = 107
        Label1091.Text = "(Min. Vol. High FV Deviation %)"
        Label1092.AutoSize = True
        Label1092.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1092.Location = New System.Drawing.Point(306, 32)
        Label1092.Name = "Label1092"
        Label1092.Size = New System.Drawing.Size(92, 13)
        Label1092.TabIndex = 106
        Label1092.Text = "(Digital Out Value)"
        tbAVC6_doSetSashClosedLedColor.Location = New System.Drawing.Point(200, 159)
        tbAVC6_doSetSashClosedLedColor.Name = "tbAVC6_doSetSashClosedLedColor"
        tbAVC6_doSetSashClosedLedColor.Size = New System.Drawing.Size(100, 20)
        tbAVC6_doSetSashClosedLedColor.TabIndex = 95
        tbAVC6_doSetSashClosedLedColor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_doSetReBeepExpMins.Location = New System.Drawing.Point(200, 133)
        tbAVC6_doSetReBeepExpMins.Name = "tbAVC6_doSetReBeepExpMins"
        tbAVC6_doSetReBeepExpMins.Size = New System.Drawing.Size(100, 20)
        tbAVC6_doSetReBeepExpMins.TabIndex = 94
        tbAVC6_doSetReBeepExpMins.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_doSetReBeepIntervalMins.Location = New System.Drawing.Point(200, 107)
        tbAVC6_doSetReBeepIntervalMins.Name = "tbAVC6_doSetReBeepIntervalMins"
        tbAVC6_doSetReBeepIntervalMins.Size = New System.Drawing.Size(100, 20)
        tbAVC6_doSetReBeepIntervalMins.TabIndex = 93
        tbAVC6_doSetReBeepIntervalMins.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_doSetMinVolHighFvTimeout.Location = New System.Drawing.Point(200, 81)
        tbAVC6_doSetMinVolHighFvTimeout.Name = "tbAVC6_doSetMinVolHighFvTimeout"
        tbAVC6_doSetMinVolHighFvTimeout.Size = New System.Drawing.Size(100, 20)
        tbAVC6_doSetMinVolHighFvTimeout.TabIndex = 92
        tbAVC6_doSetMinVolHighFvTimeout.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_doSetMinVolHighFvDevPercent.Location = New System.Drawing.Point(200, 55)
        tbAVC6_doSetMinVolHighFvDevPercent.Name = "tbAVC6_doSetMinVolHighFvDevPercent"
        tbAVC6_doSetMinVolHighFvDevPercent.Size = New System.Drawing.Size(100, 20)
        tbAVC6_doSetMinVolHighFvDevPercent.TabIndex = 91
        tbAVC6_doSetMinVolHighFvDevPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_doSetValue.Location = New System.Drawing.Point(200, 29)
        tbAVC6_doSetValue.Name = "tbAVC6_doSetValue"
        tbAVC6_doSetValue.Size = New System.Drawing.Size(100, 20)
        tbAVC6_doSetValue.TabIndex = 90
        tbAVC6_doSetValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label1093.AutoSize = True
        Label1093.Location = New System.Drawing.Point(74, 162)
        Label1093.Name = "Label1093"
        Label1093.Size = New System.Drawing.Size(120, 13)
        Label1093.TabIndex = 89
        Label1093.Text = "Sash Closed LED Color:"
        Label1094.AutoSize = True
        Label1094.Location = New System.Drawing.Point(56, 136)
        Label1094.Name = "Label1094"
        Label1094.Size = New System.Drawing.Size(138, 13)
        Label1094.TabIndex = 88
        Label1094.Text = "ReBeep Expiration Minutes:"
        Label1095.AutoSize = True
        Label1095.Location = New System.Drawing.Point(67, 110)
        Label1095.Name = "Label1095"
        Label1095.Size = New System.Drawing.Size(127, 13)
        Label1095.TabIndex = 87
        Label1095.Text = "ReBeep Interval Minutes:"
        Label1096.AutoSize = True
        Label1096.Location = New System.Drawing.Point(61, 84)
        Label1096.Name = "Label1096"
        Label1096.Size = New System.Drawing.Size(133, 13)
        Label1096.TabIndex = 86
        Label1096.Text = "Min. Vol. High FV Timeout:"
        Label1097.AutoSize = True
        Label1097.Location = New System.Drawing.Point(43, 58)
        Label1097.Name = "Label1097"
        Label1097.Size = New System.Drawing.Size(151, 13)
        Label1097.TabIndex = 85
        Label1097.Text = "Min. Vol. High FV Deviation %:"
        Label1098.AutoSize = True
        Label1098.Location = New System.Drawing.Point(105, 32)
        Label1098.Name = "Label1098"
        Label1098.Size = New System.Drawing.Size(89, 13)
        Label1098.TabIndex = 84
        Label1098.Text = "Digital Out Value:"
        Label1099.AutoSize = True
        Label1099.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1099.Location = New System.Drawing.Point(306, 262)
        Label1099.Name = "Label1099"
        Label1099.Size = New System.Drawing.Size(66, 13)
        Label1099.TabIndex = 105
        Label1099.Text = "(Kp Cal filter)"
        Label1100.AutoSize = True
        Label1100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1100.Location = New System.Drawing.Point(306, 236)
        Label1100.Name = "Label1100"
        Label1100.Size = New System.Drawing.Size(107, 13)
        Label1100.TabIndex = 104
        Label1100.Text = "(Kp Cal High Integral)"
        Label1101.AutoSize = True
        Label1101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1101.Location = New System.Drawing.Point(306, 210)
        Label1101.Name = "Label1101"
        Label1101.Size = New System.Drawing.Size(86, 13)
        Label1101.TabIndex = 103
        Label1101.Text = "(Kp Cal High Dp)"
        Label1102.AutoSize = True
        Label1102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1102.Location = New System.Drawing.Point(306, 184)
        Label1102.Name = "Label1102"
        Label1102.Size = New System.Drawing.Size(105, 13)
        Label1102.TabIndex = 102
        Label1102.Text = "(Kp Cal Low Integral)"
        Label1103.AutoSize = True
        Label1103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1103.Location = New System.Drawing.Point(306, 158)
        Label1103.Name = "Label1103"
        Label1103.Size = New System.Drawing.Size(84, 13)
        Label1103.TabIndex = 101
        Label1103.Text = "(Kp Cal Low Dp)"
        Label1104.AutoSize = True
        Label1104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1104.Location = New System.Drawing.Point(306, 132)
        Label1104.Name = "Label1104"
        Label1104.Size = New System.Drawing.Size(65, 13)
        Label1104.TabIndex = 100
        Label1104.Text = "(Ki Cal Filter)"
        Label1105.AutoSize = True
        Label1105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1105.Location = New System.Drawing.Point(306, 106)
        Label1105.Name = "Label1105"
        Label1105.Size = New System.Drawing.Size(103, 13)
        Label1105.TabIndex = 99
        Label1105.Text = "(Ki Cal High Integral)"
        Label1106.AutoSize = True
        Label1106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1106.Location = New System.Drawing.Point(306, 80)
        Label1106.Name = "Label1106"
        Label1106.Size = New System.Drawing.Size(82, 13)
        Label1106.TabIndex = 98
        Label1106.Text = "(Ki Cal High Dp)"
        Label1107.AutoSize = True
        Label1107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1107.Location = New System.Drawing.Point(306, 54)
        Label1107.Name = "Label1107"
        Label1107.Size = New System.Drawing.Size(101, 13)
        Label1107.TabIndex = 97
        Label1107.Text = "(Ki Cal Low Integral)"
        Label1108.AutoSize = True
        Label1108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1108.Location = New System.Drawing.Point(306, 28)
        Label1108.Name = "Label1108"
        Label1108.Size = New System.Drawing.Size(80, 13)
        Label1108.TabIndex = 96
        Label1108.Text = "(Ki Cal Low Dp)"
        tbAVC6_KpCalFilter.Location = New System.Drawing.Point(200, 259)
        tbAVC6_KpCalFilter.Name = "tbAVC6_KpCalFilter"
        tbAVC6_KpCalFilter.Size = New System.Drawing.Size(100, 20)
        tbAVC6_KpCalFilter.TabIndex = 83
        tbAVC6_KpCalFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_KpCalHighIntegral.Location = New System.Drawing.Point(200, 233)
        tbAVC6_KpCalHighIntegral.Name = "tbAVC6_KpCalHighIntegral"
        tbAVC6_KpCalHighIntegral.Size = New System.Drawing.Size(100, 20)
        tbAVC6_KpCalHighIntegral.TabIndex = 82
        tbAVC6_KpCalHighIntegral.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_KpCalHighDp.Location = New System.Drawing.Point(200, 207)
        tbAVC6_KpCalHighDp.Name = "tbAVC6_KpCalHighDp"
        tbAVC6_KpCalHighDp.Size = New System.Drawing.Size(100, 20)
        tbAVC6_KpCalHighDp.TabIndex = 81
        tbAVC6_KpCalHighDp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_KpCalLowIntegral.Location = New System.Drawing.Point(200, 181)
        tbAVC6_KpCalLowIntegral.Name = "tbAVC6_KpCalLowIntegral"
        tbAVC6_KpCalLowIntegral.Size = New System.Drawing.Size(100, 20)
        tbAVC6_KpCalLowIntegral.TabIndex = 80
        tbAVC6_KpCalLowIntegral.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_KpCalLowDp.Location = New System.Drawing.Point(200, 155)
        tbAVC6_KpCalLowDp.Name = "tbAVC6_KpCalLowDp"
        tbAVC6_KpCalLowDp.Size = New System.Drawing.Size(100, 20)
        tbAVC6_KpCalLowDp.TabIndex = 79
        tbAVC6_KpCalLowDp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_KiCalFilter.Location = New System.Drawing.Point(200, 129)
        tbAVC6_KiCalFilter.Name = "tbAVC6_KiCalFilter"
        tbAVC6_KiCalFilter.Size = New System.Drawing.Size(100, 20)
        tbAVC6_KiCalFilter.TabIndex = 78
        tbAVC6_KiCalFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_KiCalHighIntegral.Location = New System.Drawing.Point(200, 103)
        tbAVC6_KiCalHighIntegral.Name = "tbAVC6_KiCalHighIntegral"
        tbAVC6_KiCalHighIntegral.Size = New System.Drawing.Size(100, 20)
        tbAVC6_KiCalHighIntegral.TabIndex = 77
        tbAVC6_KiCalHighIntegral.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_KiCalHighDp.Location = New System.Drawing.Point(200, 77)
        tbAVC6_KiCalHighDp.Name = "tbAVC6_KiCalHighDp"
        tbAVC6_KiCalHighDp.Size = New System.Drawing.Size(100, 20)
        tbAVC6_KiCalHighDp.TabIndex = 76
        tbAVC6_KiCalHighDp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_KiCalLowIntegral.Location = New System.Drawing.Point(200, 51)
        tbAVC6_KiCalLowIntegral.Name = "tbAVC6_KiCalLowIntegral"
        tbAVC6_KiCalLowIntegral.Size = New System.Drawing.Size(100, 20)
        tbAVC6_KiCalLowIntegral.TabIndex = 75
        tbAVC6_KiCalLowIntegral.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbAVC6_KiCalLowDp.Location = New System.Drawing.Point(200, 25)
        tbAVC6_KiCalLowDp.Name = "tbAVC6_KiCalLowDp"
        tbAVC6_KiCalLowDp.Size = New System.Drawing.Size(100, 20)
        tbAVC6_KiCalLowDp.TabIndex = 74
        tbAVC6_KiCalLowDp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label1109.AutoSize = True
        Label1109.Location = New System.Drawing.Point(128, 262)
        Label1109.Name = "Label1109"
    End Sub

End Class
