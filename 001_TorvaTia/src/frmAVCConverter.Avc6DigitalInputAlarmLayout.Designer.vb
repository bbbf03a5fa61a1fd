Partial Class frmAVCConverter
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        '
        'Label1050
        '
        Me.Label1050.Name = "Label1050"
        Me.Label1050.Size = New System.Drawing.Size(52, 13)
        Me.Label1050.TabIndex = 21
        Me.Label1050.Text = "(Channel)"
        '
        'tbAVC6_AoCfg3UserSetting
        '
        Me.tbAVC6_AoCfg3UserSetting.Location = New System.Drawing.Point(162, 93)
        Me.tbAVC6_AoCfg3UserSetting.Name = "tbAVC6_AoCfg3UserSetting"
        Me.tbAVC6_AoCfg3UserSetting.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg3UserSetting.TabIndex = 20
        Me.tbAVC6_AoCfg3UserSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfg3Mode
        '
        Me.tbAVC6_AoCfg3Mode.Location = New System.Drawing.Point(162, 67)
        Me.tbAVC6_AoCfg3Mode.Name = "tbAVC6_AoCfg3Mode"
        Me.tbAVC6_AoCfg3Mode.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg3Mode.TabIndex = 19
        Me.tbAVC6_AoCfg3Mode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfg3Units
        '
        Me.tbAVC6_AoCfg3Units.Location = New System.Drawing.Point(162, 41)
        Me.tbAVC6_AoCfg3Units.Name = "tbAVC6_AoCfg3Units"
        Me.tbAVC6_AoCfg3Units.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg3Units.TabIndex = 18
        Me.tbAVC6_AoCfg3Units.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfg3
        '
        Me.tbAVC6_AoCfg3.Location = New System.Drawing.Point(162, 15)
        Me.tbAVC6_AoCfg3.Name = "tbAVC6_AoCfg3"
        Me.tbAVC6_AoCfg3.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg3.TabIndex = 17
        Me.tbAVC6_AoCfg3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1051
        '
        Me.Label1051.AutoSize = True
        Me.Label1051.Location = New System.Drawing.Point(56, 96)
        Me.Label1051.Name = "Label1051"
        Me.Label1051.Size = New System.Drawing.Size(100, 13)
        Me.Label1051.TabIndex = 16
        Me.Label1051.Text = "AoCfg3UserSetting:"
        '
        'Label1052
        '
        Me.Label1052.AutoSize = True
        Me.Label1052.Location = New System.Drawing.Point(84, 70)
        Me.Label1052.Name = "Label1052"
        Me.Label1052.Size = New System.Drawing.Size(72, 13)
        Me.Label1052.TabIndex = 15
        Me.Label1052.Text = "AoCfg3Mode:"
        '
        'Label1053
        '
        Me.Label1053.AutoSize = True
        Me.Label1053.Location = New System.Drawing.Point(87, 44)
        Me.Label1053.Name = "Label1053"
        Me.Label1053.Size = New System.Drawing.Size(69, 13)
        Me.Label1053.TabIndex = 14
        Me.Label1053.Text = "AoCfg3Units:"
        '
        'Label1054
        '
        Me.Label1054.AutoSize = True
        Me.Label1054.Location = New System.Drawing.Point(75, 18)
        Me.Label1054.Name = "Label1054"
        Me.Label1054.Size = New System.Drawing.Size(81, 13)
        Me.Label1054.TabIndex = 13
        Me.Label1054.Text = "AoCfg Channel:"
        '
        'tpAVC6_aoCfg4
        '
        Me.tpAVC6_aoCfg4.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_aoCfg4.Controls.Add(Me.Label1055)
        Me.tpAVC6_aoCfg4.Controls.Add(Me.Label1056)
        Me.tpAVC6_aoCfg4.Controls.Add(Me.Label1057)
        Me.tpAVC6_aoCfg4.Controls.Add(Me.Label1058)
        Me.tpAVC6_aoCfg4.Controls.Add(Me.tbAVC6_AoCfg4UserSetting)
        Me.tpAVC6_aoCfg4.Controls.Add(Me.tbAVC6_AoCfg4Mode)
        Me.tpAVC6_aoCfg4.Controls.Add(Me.tbAVC6_AoCfg4Units)
        Me.tpAVC6_aoCfg4.Controls.Add(Me.tbAVC6_AoCfg4)
        Me.tpAVC6_aoCfg4.Controls.Add(Me.Label1059)
        Me.tpAVC6_aoCfg4.Controls.Add(Me.Label1060)
        Me.tpAVC6_aoCfg4.Controls.Add(Me.Label1061)
        Me.tpAVC6_aoCfg4.Controls.Add(Me.Label1062)
        Me.tpAVC6_aoCfg4.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC6_aoCfg4.Name = "tpAVC6_aoCfg4"
        Me.tpAVC6_aoCfg4.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_aoCfg4.Size = New System.Drawing.Size(494, 571)
        Me.tpAVC6_aoCfg4.TabIndex = 7
        Me.tpAVC6_aoCfg4.Text = "Analog Output 4 Configuration"
        '
        'Label1055
        '
        Me.Label1055.AutoSize = True
        Me.Label1055.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1055.Location = New System.Drawing.Point(268, 96)
        Me.Label1055.Name = "Label1055"
        Me.Label1055.Size = New System.Drawing.Size(112, 13)
        Me.Label1055.TabIndex = 24
        Me.Label1055.Text = "(AoCfg 4 User Setting)"
        '
        'Label1056
        '
        Me.Label1056.AutoSize = True
        Me.Label1056.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1056.Location = New System.Drawing.Point(268, 70)
        Me.Label1056.Name = "Label1056"
        Me.Label1056.Size = New System.Drawing.Size(81, 13)
        Me.Label1056.TabIndex = 23
        Me.Label1056.Text = "(AoCfg 4 Mode)"
        '
        'Label1057
        '
        Me.Label1057.AutoSize = True
        Me.Label1057.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1057.Location = New System.Drawing.Point(268, 44)
        Me.Label1057.Name = "Label1057"
        Me.Label1057.Size = New System.Drawing.Size(78, 13)
        Me.Label1057.TabIndex = 22
        Me.Label1057.Text = "(AoCfg 4 Units)"
        '
        'Label1058
        '
        Me.Label1058.AutoSize = True
        Me.Label1058.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1058.Location = New System.Drawing.Point(268, 18)
        Me.Label1058.Name = "Label1058"
        Me.Label1058.Size = New System.Drawing.Size(52, 13)
        Me.Label1058.TabIndex = 21
        Me.Label1058.Text = "(Channel)"
        '
        'tbAVC6_AoCfg4UserSetting
        '
        Me.tbAVC6_AoCfg4UserSetting.Location = New System.Drawing.Point(162, 93)
        Me.tbAVC6_AoCfg4UserSetting.Name = "tbAVC6_AoCfg4UserSetting"
        Me.tbAVC6_AoCfg4UserSetting.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg4UserSetting.TabIndex = 20
        Me.tbAVC6_AoCfg4UserSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfg4Mode
        '
        Me.tbAVC6_AoCfg4Mode.Location = New System.Drawing.Point(162, 67)
        Me.tbAVC6_AoCfg4Mode.Name = "tbAVC6_AoCfg4Mode"
        Me.tbAVC6_AoCfg4Mode.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg4Mode.TabIndex = 19
        Me.tbAVC6_AoCfg4Mode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfg4Units
        '
        Me.tbAVC6_AoCfg4Units.Location = New System.Drawing.Point(162, 41)
        Me.tbAVC6_AoCfg4Units.Name = "tbAVC6_AoCfg4Units"
        Me.tbAVC6_AoCfg4Units.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg4Units.TabIndex = 18
        Me.tbAVC6_AoCfg4Units.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfg4
        '
        Me.tbAVC6_AoCfg4.Location = New System.Drawing.Point(162, 15)
        Me.tbAVC6_AoCfg4.Name = "tbAVC6_AoCfg4"
        Me.tbAVC6_AoCfg4.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg4.TabIndex = 17
        Me.tbAVC6_AoCfg4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1059
        '
        Me.Label1059.AutoSize = True
        Me.Label1059.Location = New System.Drawing.Point(56, 96)
        Me.Label1059.Name = "Label1059"
        Me.Label1059.Size = New System.Drawing.Size(100, 13)
        Me.Label1059.TabIndex = 16
        Me.Label1059.Text = "AoCfg4UserSetting:"
        '
        'Label1060
        '
        Me.Label1060.AutoSize = True
        Me.Label1060.Location = New System.Drawing.Point(84, 70)
        Me.Label1060.Name = "Label1060"
        Me.Label1060.Size = New System.Drawing.Size(72, 13)
        Me.Label1060.TabIndex = 15
        Me.Label1060.Text = "AoCfg4Mode:"
        '
        'Label1061
        '
        Me.Label1061.AutoSize = True
        Me.Label1061.Location = New System.Drawing.Point(87, 44)
        Me.Label1061.Name = "Label1061"
        Me.Label1061.Size = New System.Drawing.Size(69, 13)
        Me.Label1061.TabIndex = 14
        Me.Label1061.Text = "AoCfg4Units:"
        '
        'Label1062
        '
        Me.Label1062.AutoSize = True
        Me.Label1062.Location = New System.Drawing.Point(75, 18)
        Me.Label1062.Name = "Label1062"
        Me.Label1062.Size = New System.Drawing.Size(81, 13)
        Me.Label1062.TabIndex = 13
        Me.Label1062.Text = "AoCfg Channel:"
        '
        'tpAVC6_DI
        '
        Me.tpAVC6_DI.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_DI.Controls.Add(Me.tbAVC6_cavSet4)
        Me.tpAVC6_DI.Controls.Add(Me.Label1063)
        Me.tpAVC6_DI.Controls.Add(Me.Label1064)
        Me.tpAVC6_DI.Controls.Add(Me.tbAVC6_cavSet3)
        Me.tpAVC6_DI.Controls.Add(Me.Label1065)
        Me.tpAVC6_DI.Controls.Add(Me.Label1066)
        Me.tpAVC6_DI.Controls.Add(Me.tbAVC6_cavSet2)
        Me.tpAVC6_DI.Controls.Add(Me.Label1067)
        Me.tpAVC6_DI.Controls.Add(Me.Label1068)
        Me.tpAVC6_DI.Controls.Add(Me.tbAVC6_cavSet1)
        Me.tpAVC6_DI.Controls.Add(Me.Label1069)
        Me.tpAVC6_DI.Controls.Add(Me.Label1070)
        Me.tpAVC6_DI.Controls.Add(Me.tbAVC6_diCfg1InactiveActiveDelay)
        Me.tpAVC6_DI.Controls.Add(Me.tbAVC6_diCfg0ActiveInactiveDelay)
        Me.tpAVC6_DI.Controls.Add(Me.tbAVC6_diCfg0InactiveActiveDelay)
        Me.tpAVC6_DI.Controls.Add(Me.tbAVC6_diCfg1Enable)
        Me.tpAVC6_DI.Controls.Add(Me.Label1071)
        Me.tpAVC6_DI.Controls.Add(Me.Label1072)
        Me.tpAVC6_DI.Controls.Add(Me.tbAVC6_diCfg0Enable)
        Me.tpAVC6_DI.Controls.Add(Me.tbAVC6_diCfg1LcdMessage)
        Me.tpAVC6_DI.Controls.Add(Me.Label1073)
        Me.tpAVC6_DI.Controls.Add(Me.Label1074)
        Me.tpAVC6_DI.Controls.Add(Me.tbAVC6_diCfg0LcdMessage)
        Me.tpAVC6_DI.Controls.Add(Me.tbAVC6_diCfg1ActiveInactiveDelay)
        Me.tpAVC6_DI.Controls.Add(Me.Label1075)
        Me.tpAVC6_DI.Controls.Add(Me.Label1076)
        Me.tpAVC6_DI.Controls.Add(Me.Label1077)
        Me.tpAVC6_DI.Controls.Add(Me.Label1078)
        Me.tpAVC6_DI.Controls.Add(Me.Label1079)
        Me.tpAVC6_DI.Controls.Add(Me.Label1080)
        Me.tpAVC6_DI.Controls.Add(Me.Label1081)
        Me.tpAVC6_DI.Controls.Add(Me.Label1082)
        Me.tpAVC6_DI.Controls.Add(Me.Label1083)
        Me.tpAVC6_DI.Controls.Add(Me.Label1084)
        Me.tpAVC6_DI.Controls.Add(Me.Label1085)
        Me.tpAVC6_DI.Controls.Add(Me.Label1086)
        Me.tpAVC6_DI.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC6_DI.Name = "tpAVC6_DI"
        Me.tpAVC6_DI.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_DI.Size = New System.Drawing.Size(509, 607)
        Me.tpAVC6_DI.TabIndex = 7
        Me.tpAVC6_DI.Text = "Digital Inputs"
        '
        'tbAVC6_cavSet4
        '
        Me.tbAVC6_cavSet4.Location = New System.Drawing.Point(169, 308)
        Me.tbAVC6_cavSet4.Name = "tbAVC6_cavSet4"
        Me.tbAVC6_cavSet4.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_cavSet4.TabIndex = 35
        Me.tbAVC6_cavSet4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1063
        '
        Me.Label1063.AutoSize = True
        Me.Label1063.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1063.Location = New System.Drawing.Point(275, 311)
        Me.Label1063.Name = "Label1063"
        Me.Label1063.Size = New System.Drawing.Size(159, 13)
        Me.Label1063.TabIndex = 34
        Me.Label1063.Text = "(Constant Air Volume Setpoint 4)"
        '
        'Label1064
        '
        Me.Label1064.AutoSize = True
        Me.Label1064.Location = New System.Drawing.Point(81, 311)
        Me.Label1064.Name = "Label1064"
        Me.Label1064.Size = New System.Drawing.Size(82, 13)
        Me.Label1064.TabIndex = 33
        Me.Label1064.Text = "CAV Setpoint 4:"
        '
        'tbAVC6_cavSet3
        '
        Me.tbAVC6_cavSet3.Location = New System.Drawing.Point(169, 282)
        Me.tbAVC6_cavSet3.Name = "tbAVC6_cavSet3"
        Me.tbAVC6_cavSet3.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_cavSet3.TabIndex = 32
        Me.tbAVC6_cavSet3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1065
        '
        Me.Label1065.AutoSize = True
        Me.Label1065.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1065.Location = New System.Drawing.Point(275, 287)
        Me.Label1065.Name = "Label1065"
        Me.Label1065.Size = New System.Drawing.Size(159, 13)
        Me.Label1065.TabIndex = 31
        Me.Label1065.Text = "(Constant Air Volume Setpoint 3)"
        '
        'Label1066
        '
        Me.Label1066.AutoSize = True
        Me.Label1066.Location = New System.Drawing.Point(81, 285)
        Me.Label1066.Name = "Label1066"
        Me.Label1066.Size = New System.Drawing.Size(82, 13)
        Me.Label1066.TabIndex = 30
        Me.Label1066.Text = "CAV Setpoint 3:"
        '
        'tbAVC6_cavSet2
        '
        Me.tbAVC6_cavSet2.Location = New System.Drawing.Point(169, 256)
        Me.tbAVC6_cavSet2.Name = "tbAVC6_cavSet2"
        Me.tbAVC6_cavSet2.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_cavSet2.TabIndex = 29
        Me.tbAVC6_cavSet2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1067
        '
        Me.Label1067.AutoSize = True
        Me.Label1067.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1067.Location = New System.Drawing.Point(275, 259)
        Me.Label1067.Name = "Label1067"
        Me.Label1067.Size = New System.Drawing.Size(159, 13)
        Me.Label1067.TabIndex = 28
        Me.Label1067.Text = "(Constant Air Volume Setpoint 2)"
        '
        'Label1068
        '
        Me.Label1068.AutoSize = True
        Me.Label1068.Location = New System.Drawing.Point(81, 261)
        Me.Label1068.Name = "Label1068"
        Me.Label1068.Size = New System.Drawing.Size(82, 13)
        Me.Label1068.TabIndex = 27
        Me.Label1068.Text = "CAV Setpoint 2:"
        '
        'tbAVC6_cavSet1
        '
        Me.tbAVC6_cavSet1.Location = New System.Drawing.Point(169, 230)
        Me.tbAVC6_cavSet1.Name = "tbAVC6_cavSet1"
        Me.tbAVC6_cavSet1.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_cavSet1.TabIndex = 26
        Me.tbAVC6_cavSet1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1069
        '
        Me.Label1069.AutoSize = True
        Me.Label1069.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1069.Location = New System.Drawing.Point(275, 233)
        Me.Label1069.Name = "Label1069"
        Me.Label1069.Size = New System.Drawing.Size(159, 13)
        Me.Label1069.TabIndex = 25
        Me.Label1069.Text = "(Constant Air Volume Setpoint 1)"
        '
        'Label1070
        '
        Me.Label1070.AutoSize = True
        Me.Label1070.Location = New System.Drawing.Point(81, 235)
        Me.Label1070.Name = "Label1070"
        Me.Label1070.Size = New System.Drawing.Size(82, 13)
        Me.Label1070.TabIndex = 24
        Me.Label1070.Text = "CAV Setpoint 1:"
        '
        'tbAVC6_diCfg1InactiveActiveDelay
        '
        Me.tbAVC6_diCfg1InactiveActiveDelay.Location = New System.Drawing.Point(169, 152)
        Me.tbAVC6_diCfg1InactiveActiveDelay.Name = "tbAVC6_diCfg1InactiveActiveDelay"
        Me.tbAVC6_diCfg1InactiveActiveDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_diCfg1InactiveActiveDelay.TabIndex = 23
        Me.tbAVC6_diCfg1InactiveActiveDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_diCfg0ActiveInactiveDelay
        '
        Me.tbAVC6_diCfg0ActiveInactiveDelay.Location = New System.Drawing.Point(169, 23)
        Me.tbAVC6_diCfg0ActiveInactiveDelay.Name = "tbAVC6_diCfg0ActiveInactiveDelay"
        Me.tbAVC6_diCfg0ActiveInactiveDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_diCfg0ActiveInactiveDelay.TabIndex = 8
        Me.tbAVC6_diCfg0ActiveInactiveDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_diCfg0InactiveActiveDelay
        '
        Me.tbAVC6_diCfg0InactiveActiveDelay.Location = New System.Drawing.Point(169, 49)
        Me.tbAVC6_diCfg0InactiveActiveDelay.Name = "tbAVC6_diCfg0InactiveActiveDelay"
        Me.tbAVC6_diCfg0InactiveActiveDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_diCfg0InactiveActiveDelay.TabIndex = 11
        Me.tbAVC6_diCfg0InactiveActiveDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_diCfg1Enable
        '
        Me.tbAVC6_diCfg1Enable.Location = New System.Drawing.Point(169, 178)
        Me.tbAVC6_diCfg1Enable.Name = "tbAVC6_diCfg1Enable"
        Me.tbAVC6_diCfg1Enable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_diCfg1Enable.TabIndex = 22
        Me.tbAVC6_diCfg1Enable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1071
        '
        Me.Label1071.AutoSize = True
        Me.Label1071.Location = New System.Drawing.Point(17, 130)
        Me.Label1071.Name = "Label1071"
        Me.Label1071.Size = New System.Drawing.Size(146, 13)
        Me.Label1071.TabIndex = 12
        Me.Label1071.Text = "DI-2 Active -> Inactive Delay:"
        '
        'Label1072
        '
        Me.Label1072.AutoSize = True
        Me.Label1072.Location = New System.Drawing.Point(17, 26)
        Me.Label1072.Name = "Label1072"
        Me.Label1072.Size = New System.Drawing.Size(146, 13)
        Me.Label1072.TabIndex = 0
        Me.Label1072.Text = "DI-1 Active -> Inactive Delay:"
        '
        'tbAVC6_diCfg0Enable
        '
        Me.tbAVC6_diCfg0Enable.Location = New System.Drawing.Point(169, 75)
        Me.tbAVC6_diCfg0Enable.Name = "tbAVC6_diCfg0Enable"
        Me.tbAVC6_diCfg0Enable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_diCfg0Enable.TabIndex = 10
        Me.tbAVC6_diCfg0Enable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_diCfg1LcdMessage
        '
        Me.tbAVC6_diCfg1LcdMessage.Location = New System.Drawing.Point(169, 204)
        Me.tbAVC6_diCfg1LcdMessage.Name = "tbAVC6_diCfg1LcdMessage"
        Me.tbAVC6_diCfg1LcdMessage.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_diCfg1LcdMessage.TabIndex = 21
        Me.tbAVC6_diCfg1LcdMessage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1073
        '
        Me.Label1073.AutoSize = True
        Me.Label1073.Location = New System.Drawing.Point(17, 155)
        Me.Label1073.Name = "Label1073"
        Me.Label1073.Size = New System.Drawing.Size(146, 13)
        Me.Label1073.TabIndex = 13
        Me.Label1073.Text = "DI-2 Inactive -> Active Delay:"
        '
        'Label1074
        '
        Me.Label1074.AutoSize = True
        Me.Label1074.Location = New System.Drawing.Point(17, 52)
        Me.Label1074.Name = "Label1074"
        Me.Label1074.Size = New System.Drawing.Size(146, 13)
        Me.Label1074.TabIndex = 1
        Me.Label1074.Text = "DI-1 Inactive -> Active Delay:"
        '
        'tbAVC6_diCfg0LcdMessage
        '
        Me.tbAVC6_diCfg0LcdMessage.Location = New System.Drawing.Point(169, 101)
        Me.tbAVC6_diCfg0LcdMessage.Name = "tbAVC6_diCfg0LcdMessage"
        Me.tbAVC6_diCfg0LcdMessage.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_diCfg0LcdMessage.TabIndex = 9
        Me.tbAVC6_diCfg0LcdMessage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_diCfg1ActiveInactiveDelay
        '
        Me.tbAVC6_diCfg1ActiveInactiveDelay.Location = New System.Drawing.Point(169, 127)
        Me.tbAVC6_diCfg1ActiveInactiveDelay.Name = "tbAVC6_diCfg1ActiveInactiveDelay"
        Me.tbAVC6_diCfg1ActiveInactiveDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_diCfg1ActiveInactiveDelay.TabIndex = 20
        Me.tbAVC6_diCfg1ActiveInactiveDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1075
        '
        Me.Label1075.AutoSize = True
        Me.Label1075.Location = New System.Drawing.Point(91, 181)
        Me.Label1075.Name = "Label1075"
        Me.Label1075.Size = New System.Drawing.Size(72, 13)
        Me.Label1075.TabIndex = 14
        Me.Label1075.Text = "DI-2 Enabled:"
        '
        'Label1076
        '
        Me.Label1076.AutoSize = True
        Me.Label1076.Location = New System.Drawing.Point(91, 78)
        Me.Label1076.Name = "Label1076"
        Me.Label1076.Size = New System.Drawing.Size(72, 13)
        Me.Label1076.TabIndex = 2
        Me.Label1076.Text = "DI-1 Enabled:"
        '
        'Label1077
        '
        Me.Label1077.AutoSize = True
        Me.Label1077.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1077.Location = New System.Drawing.Point(275, 104)
        Me.Label1077.Name = "Label1077"
        Me.Label1077.Size = New System.Drawing.Size(169, 13)
        Me.Label1077.TabIndex = 7
        Me.Label1077.Text = "(Message to be displayed on LCD)"
        '
        'Label1078
        '
        Me.Label1078.AutoSize = True
        Me.Label1078.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1078.Location = New System.Drawing.Point(275, 207)
        Me.Label1078.Name = "Label1078"
        Me.Label1078.Size = New System.Drawing.Size(169, 13)
        Me.Label1078.TabIndex = 19
        Me.Label1078.Text = "(Message to be displayed on LCD)"
        '
        'Label1079
        '
        Me.Label1079.AutoSize = True
        Me.Label1079.Location = New System.Drawing.Point(30, 207)
        Me.Label1079.Name = "Label1079"
        Me.Label1079.Size = New System.Drawing.Size(133, 13)
        Me.Label1079.TabIndex = 15
        Me.Label1079.Text = "DI-2 Active LCD Message:"
        '
        'Label1080
        '
        Me.Label1080.AutoSize = True
        Me.Label1080.Location = New System.Drawing.Point(30, 104)
        Me.Label1080.Name = "Label1080"
        Me.Label1080.Size = New System.Drawing.Size(133, 13)
        Me.Label1080.TabIndex = 3
        Me.Label1080.Text = "DI-1 Active LCD Message:"
        '
        'Label1081
        '
        Me.Label1081.AutoSize = True
        Me.Label1081.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1081.Location = New System.Drawing.Point(275, 78)
        Me.Label1081.Name = "Label1081"
        Me.Label1081.Size = New System.Drawing.Size(123, 13)
        Me.Label1081.TabIndex = 6
        Me.Label1081.Text = "(0 = Disable, 1 = Enable)"
        '
        'Label1082
        '
        Me.Label1082.AutoSize = True
        Me.Label1082.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1082.Location = New System.Drawing.Point(275, 181)
        Me.Label1082.Name = "Label1082"
        Me.Label1082.Size = New System.Drawing.Size(123, 13)
        Me.Label1082.TabIndex = 18
        Me.Label1082.Text = "(0 = Disable, 1 = Enable)"
        '
        'Label1083
        '
        Me.Label1083.AutoSize = True
        Me.Label1083.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1083.Location = New System.Drawing.Point(275, 130)
        Me.Label1083.Name = "Label1083"
        Me.Label1083.Size = New System.Drawing.Size(222, 13)
        Me.Label1083.TabIndex = 16
        Me.Label1083.Text = "(Delay when DI2 goes from active to inactive)"
        '
        'Label1084
        '
        Me.Label1084.AutoSize = True
        Me.Label1084.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1084.Location = New System.Drawing.Point(275, 26)
        Me.Label1084.Name = "Label1084"
        Me.Label1084.Size = New System.Drawing.Size(222, 13)
        Me.Label1084.TabIndex = 4
        Me.Label1084.Text = "(Delay when DI1 goes from active to inactive)"
        '
        'Label1085
        '
        Me.Label1085.AutoSize = True
        Me.Label1085.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1085.Location = New System.Drawing.Point(275, 52)
        Me.Label1085.Name = "Label1085"
        Me.Label1085.Size = New System.Drawing.Size(222, 13)
        Me.Label1085.TabIndex = 5
        Me.Label1085.Text = "(Delay when DI1 goes from inactive to active)"
        '
        'Label1086
        '
        Me.Label1086.AutoSize = True
        Me.Label1086.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1086.Location = New System.Drawing.Point(275, 155)
        Me.Label1086.Name = "Label1086"
        Me.Label1086.Size = New System.Drawing.Size(222, 13)
        Me.Label1086.TabIndex = 17
        Me.Label1086.Text = "(Delay when DI2 goes from inactive to active)"
        '
        'tpAVC6_Alarms
        '
        Me.tpAVC6_Alarms.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_Alarms.Controls.Add(Me.tcAVC6_Alarms)
        Me.tpAVC6_Alarms.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC6_Alarms.Name = "tpAVC6_Alarms"
        Me.tpAVC6_Alarms.Size = New System.Drawing.Size(509, 607)
        Me.tpAVC6_Alarms.TabIndex = 3
        Me.tpAVC6_Alarms.Text = "Setpoint Mode"
        '
        'tcAVC6_Alarms
        '
        Me.tcAVC6_Alarms.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tcAVC6_Alarms.Controls.Add(Me.tpAVC6_cfmAlrm)
        Me.tcAVC6_Alarms.Controls.Add(Me.tpAVC6_devAlrm)
        Me.tcAVC6_Alarms.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.tcAVC6_Alarms.Location = New System.Drawing.Point(3, 1)
        Me.tcAVC6_Alarms.Multiline = True
        Me.tcAVC6_Alarms.Name = "tcAVC6_Alarms"
        Me.tcAVC6_Alarms.SelectedIndex = 0
        Me.tcAVC6_Alarms.Size = New System.Drawing.Size(502, 623)
        Me.tcAVC6_Alarms.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.tcAVC6_Alarms.TabIndex = 2
        '
        'tpAVC6_cfmAlrm
        '
        Me.tpAVC6_cfmAlrm.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_cfmAlrm.Controls.Add(Me.tbAVC6_cfmAlrmStatus)
        Me.tpAVC6_cfmAlrm.Controls.Add(Me.tbAVC6_cfmAlrmEnabled)
        Me.tpAVC6_cfmAlrm.Controls.Add(Me.tbAVC6_cfmAlrmPolarity)
        Me.tpAVC6_cfmAlrm.Controls.Add(Me.tbAVC6_cfmAlrmUpperThreshold)
        Me.tpAVC6_cfmAlrm.Controls.Add(Me.tbAVC6_cfmAlrmLowerThreshold)
        Me.tpAVC6_cfmAlrm.Controls.Add(Me.tbAVC6_cfmAlrmInDelay)
        Me.tpAVC6_cfmAlrm.Controls.Add(Me.tbAVC6_cfmAlrmOutDelay)
        Me.tpAVC6_cfmAlrm.Controls.Add(Me.Label1355)
        Me.tpAVC6_cfmAlrm.Controls.Add(Me.Label1356)
        Me.tpAVC6_cfmAlrm.Controls.Add(Me.Label1357)
        Me.tpAVC6_cfmAlrm.Controls.Add(Me.Label1358)
        Me.tpAVC6_cfmAlrm.Controls.Add(Me.Label1359)
        Me.tpAVC6_cfmAlrm.Controls.Add(Me.Label1360)
        Me.tpAVC6_cfmAlrm.Controls.Add(Me.Label1361)
        Me.tpAVC6_cfmAlrm.Controls.Add(Me.Label1362)
        Me.tpAVC6_cfmAlrm.Controls.Add(Me.Label1363)
        Me.tpAVC6_cfmAlrm.Controls.Add(Me.Label1364)
        Me.tpAVC6_cfmAlrm.Controls.Add(Me.Label1365)
        Me.tpAVC6_cfmAlrm.Controls.Add(Me.Label1366)
        Me.tpAVC6_cfmAlrm.Controls.Add(Me.Label1367)
        Me.tpAVC6_cfmAlrm.Controls.Add(Me.Label1368)
        Me.tpAVC6_cfmAlrm.Location = New System.Drawing.Point(4, 25)
        Me.tpAVC6_cfmAlrm.Name = "tpAVC6_cfmAlrm"
        Me.tpAVC6_cfmAlrm.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_cfmAlrm.Size = New System.Drawing.Size(494, 594)
        Me.tpAVC6_cfmAlrm.TabIndex = 4
        Me.tpAVC6_cfmAlrm.Text = "CFM Alarm"
        '
        'tbAVC6_cfmAlrmStatus
        '
        Me.tbAVC6_cfmAlrmStatus.Location = New System.Drawing.Point(162, 171)
        Me.tbAVC6_cfmAlrmStatus.Name = "tbAVC6_cfmAlrmStatus"
        Me.tbAVC6_cfmAlrmStatus.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_cfmAlrmStatus.TabIndex = 22
        Me.tbAVC6_cfmAlrmStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_cfmAlrmEnabled
        '
        Me.tbAVC6_cfmAlrmEnabled.Location = New System.Drawing.Point(162, 145)
        Me.tbAVC6_cfmAlrmEnabled.Name = "tbAVC6_cfmAlrmEnabled"
        Me.tbAVC6_cfmAlrmEnabled.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_cfmAlrmEnabled.TabIndex = 21
        Me.tbAVC6_cfmAlrmEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_cfmAlrmPolarity
        '
        Me.tbAVC6_cfmAlrmPolarity.Location = New System.Drawing.Point(162, 119)
        Me.tbAVC6_cfmAlrmPolarity.Name = "tbAVC6_cfmAlrmPolarity"
        Me.tbAVC6_cfmAlrmPolarity.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_cfmAlrmPolarity.TabIndex = 20
        Me.tbAVC6_cfmAlrmPolarity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_cfmAlrmUpperThreshold
        '
        Me.tbAVC6_cfmAlrmUpperThreshold.Location = New System.Drawing.Point(162, 93)
        Me.tbAVC6_cfmAlrmUpperThreshold.Name = "tbAVC6_cfmAlrmUpperThreshold"
        Me.tbAVC6_cfmAlrmUpperThreshold.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_cfmAlrmUpperThreshold.TabIndex = 19
        Me.tbAVC6_cfmAlrmUpperThreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_cfmAlrmLowerThreshold
        '
        Me.tbAVC6_cfmAlrmLowerThreshold.Location = New System.Drawing.Point(162, 67)
        Me.tbAVC6_cfmAlrmLowerThreshold.Name = "tbAVC6_cfmAlrmLowerThreshold"
        Me.tbAVC6_cfmAlrmLowerThreshold.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_cfmAlrmLowerThreshold.TabIndex = 18
        Me.tbAVC6_cfmAlrmLowerThreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_cfmAlrmInDelay
        '
        Me.tbAVC6_cfmAlrmInDelay.Location = New System.Drawing.Point(162, 41)
        Me.tbAVC6_cfmAlrmInDelay.Name = "tbAVC6_cfmAlrmInDelay"
        Me.tbAVC6_cfmAlrmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_cfmAlrmInDelay.TabIndex = 17
        Me.tbAVC6_cfmAlrmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_cfmAlrmOutDelay
        '
        Me.tbAVC6_cfmAlrmOutDelay.Location = New System.Drawing.Point(162, 15)
        Me.tbAVC6_cfmAlrmOutDelay.Name = "tbAVC6_cfmAlrmOutDelay"
        Me.tbAVC6_cfmAlrmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_cfmAlrmOutDelay.TabIndex = 16
        Me.tbAVC6_cfmAlrmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1355
        '
        Me.Label1355.AutoSize = True
        Me.Label1355.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1355.Location = New System.Drawing.Point(268, 174)
        Me.Label1355.Name = "Label1355"
        Me.Label1355.Size = New System.Drawing.Size(206, 13)
        Me.Label1355.TabIndex = 14
        Me.Label1355.Text = "(If the controller is currently in alarm status)"
        '
        'Label1356
        '
        Me.Label1356.AutoSize = True
        Me.Label1356.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1356.Location = New System.Drawing.Point(268, 148)
        Me.Label1356.Name = "Label1356"
        Me.Label1356.Size = New System.Drawing.Size(106, 13)
        Me.Label1356.TabIndex = 13
        Me.Label1356.Text = "(1 if enabled, 0 if not)"
        '
        'Label1357
        '
        Me.Label1357.AutoSize = True
        Me.Label1357.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1357.Location = New System.Drawing.Point(268, 122)
        Me.Label1357.Name = "Label1357"
        Me.Label1357.Size = New System.Drawing.Size(105, 13)
        Me.Label1357.TabIndex = 12
        Me.Label1357.Text = "(Polarity of the alarm)"
        '
        'Label1358
        '
        Me.Label1358.AutoSize = True
        Me.Label1358.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1358.Location = New System.Drawing.Point(268, 96)
        Me.Label1358.Name = "Label1358"
        Me.Label1358.Size = New System.Drawing.Size(128, 13)
        Me.Label1358.TabIndex = 11
        Me.Label1358.Text = "(Alarm triggers above this)"
        '
        'Label1359
        '
        Me.Label1359.AutoSize = True
        Me.Label1359.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1359.Location = New System.Drawing.Point(268, 70)
        Me.Label1359.Name = "Label1359"
        Me.Label1359.Size = New System.Drawing.Size(126, 13)
        Me.Label1359.TabIndex = 10
        Me.Label1359.Text = "(Alarm triggers below this)"
        '
        'Label1360
        '
        Me.Label1360.AutoSize = True
        Me.Label1360.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1360.Location = New System.Drawing.Point(268, 44)
        Me.Label1360.Name = "Label1360"
        Me.Label1360.Size = New System.Drawing.Size(135, 13)
        Me.Label1360.TabIndex = 9
        Me.Label1360.Text = "(Delay before alarm begins)"
        '
        'Label1361
        '
        Me.Label1361.AutoSize = True
        Me.Label1361.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1361.Location = New System.Drawing.Point(268, 18)
        Me.Label1361.Name = "Label1361"
        Me.Label1361.Size = New System.Drawing.Size(129, 13)
        Me.Label1361.TabIndex = 8
        Me.Label1361.Text = "(Delay before alarm stops)"
        '
        'Label1362
        '
        Me.Label1362.AutoSize = True
        Me.Label1362.Location = New System.Drawing.Point(87, 174)
        Me.Label1362.Name = "Label1362"
        Me.Label1362.Size = New System.Drawing.Size(69, 13)
        Me.Label1362.TabIndex = 6
        Me.Label1362.Text = "Alarm Status:"
        '
        'Label1363
        '
        Me.Label1363.AutoSize = True
        Me.Label1363.Location = New System.Drawing.Point(78, 148)
        Me.Label1363.Name = "Label1363"
        Me.Label1363.Size = New System.Drawing.Size(78, 13)
        Me.Label1363.TabIndex = 5
        Me.Label1363.Text = "Alarm Enabled:"
        '
        'Label1364
        '
        Me.Label1364.AutoSize = True
        Me.Label1364.Location = New System.Drawing.Point(83, 122)
        Me.Label1364.Name = "Label1364"
        Me.Label1364.Size = New System.Drawing.Size(73, 13)
        Me.Label1364.TabIndex = 4
        Me.Label1364.Text = "Alarm Polarity:"
        '
        'Label1365
        '
        Me.Label1365.AutoSize = True
        Me.Label1365.Location = New System.Drawing.Point(38, 96)
        Me.Label1365.Name = "Label1365"
        Me.Label1365.Size = New System.Drawing.Size(118, 13)
        Me.Label1365.TabIndex = 3
        Me.Label1365.Text = "Alarm Upper Threshold:"
        '
        'Label1366
        '
        Me.Label1366.AutoSize = True
        Me.Label1366.Location = New System.Drawing.Point(38, 70)
        Me.Label1366.Name = "Label1366"
        Me.Label1366.Size = New System.Drawing.Size(118, 13)
        Me.Label1366.TabIndex = 2
        Me.Label1366.Text = "Alarm Lower Threshold:"
        '
        'Label1367
        '
        Me.Label1367.AutoSize = True
        Me.Label1367.Location = New System.Drawing.Point(81, 44)
        Me.Label1367.Name = "Label1367"
        Me.Label1367.Size = New System.Drawing.Size(75, 13)
        Me.Label1367.TabIndex = 1
        Me.Label1367.Text = "Alarm InDelay:"
        '
        'Label1368
        '
        Me.Label1368.AutoSize = True
        Me.Label1368.Location = New System.Drawing.Point(73, 18)
        Me.Label1368.Name = "Label1368"
        Me.Label1368.Size = New System.Drawing.Size(83, 13)
        Me.Label1368.TabIndex = 0
        Me.Label1368.Text = "Alarm OutDelay:"
        '
        'tpAVC6_devAlrm
        '
        Me.tpAVC6_devAlrm.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_devAlrm.Controls.Add(Me.Label1369)
        Me.tpAVC6_devAlrm.Controls.Add(Me.Label1370)
        Me.tpAVC6_devAlrm.Controls.Add(Me.Label1371)
        Me.tpAVC6_devAlrm.Controls.Add(Me.Label1372)
        Me.tpAVC6_devAlrm.Controls.Add(Me.Label1373)
        Me.tpAVC6_devAlrm.Controls.Add(Me.Label1374)
        Me.tpAVC6_devAlrm.Controls.Add(Me.Label1375)
        Me.tpAVC6_devAlrm.Controls.Add(Me.tbAVC6_devAlrmStatus)
        Me.tpAVC6_devAlrm.Controls.Add(Me.tbAVC6_devAlrmEnabled)
        Me.tpAVC6_devAlrm.Controls.Add(Me.tbAVC6_devAlrmPolarity)
        Me.tpAVC6_devAlrm.Controls.Add(Me.tbAVC6_devAlrmUpperThreshold)
        Me.tpAVC6_devAlrm.Controls.Add(Me.tbAVC6_devAlrmLowerThreshold)
        Me.tpAVC6_devAlrm.Controls.Add(Me.tbAVC6_devAlrmInDelay)
        Me.tpAVC6_devAlrm.Controls.Add(Me.tbAVC6_devAlrmOutDelay)
        Me.tpAVC6_devAlrm.Controls.Add(Me.Label1376)
        Me.tpAVC6_devAlrm.Controls.Add(Me.Label1377)
        Me.tpAVC6_devAlrm.Controls.Add(Me.Label1378)
        Me.tpAVC6_devAlrm.Controls.Add(Me.Label1379)
        Me.tpAVC6_devAlrm.Controls.Add(Me.Label1380)
        Me.tpAVC6_devAlrm.Controls.Add(Me.Label1381)
        Me.tpAVC6_devAlrm.Controls.Add(Me.Label1382)
        Me.tpAVC6_devAlrm.Location = New System.Drawing.Point(4, 25)
        Me.tpAVC6_devAlrm.Name = "tpAVC6_devAlrm"
        Me.tpAVC6_devAlrm.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_devAlrm.Size = New System.Drawing.Size(494, 594)
        Me.tpAVC6_devAlrm.TabIndex = 5
        Me.tpAVC6_devAlrm.Text = "Deviation Alarm"
        '
        'Label1369
        '
        Me.Label1369.AutoSize = True
        Me.Label1369.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1369.Location = New System.Drawing.Point(268, 174)
        Me.Label1369.Name = "Label1369"
        Me.Label1369.Size = New System.Drawing.Size(206, 13)
        Me.Label1369.TabIndex = 29
        Me.Label1369.Text = "(If the controller is currently in alarm status)"
        '
        'Label1370
        '
        Me.Label1370.AutoSize = True
        Me.Label1370.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1370.Location = New System.Drawing.Point(268, 148)
        Me.Label1370.Name = "Label1370"
        Me.Label1370.Size = New System.Drawing.Size(106, 13)
        Me.Label1370.TabIndex = 28
        Me.Label1370.Text = "(1 if enabled, 0 if not)"
        '
        'Label1371
        '
        Me.Label1371.AutoSize = True
        Me.Label1371.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1371.Location = New System.Drawing.Point(268, 122)
        Me.Label1371.Name = "Label1371"
        Me.Label1371.Size = New System.Drawing.Size(105, 13)
        Me.Label1371.TabIndex = 27
        Me.Label1371.Text = "(Polarity of the alarm)"
        '
        'Label1372
        '
        Me.Label1372.AutoSize = True
        Me.Label1372.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1372.Location = New System.Drawing.Point(268, 96)
        Me.Label1372.Name = "Label1372"
        Me.Label1372.Size = New System.Drawing.Size(128, 13)
        Me.Label1372.TabIndex = 26
        Me.Label1372.Text = "(Alarm triggers above this)"
        '
        'Label1373
        '
        Me.Label1373.AutoSize = True
        Me.Label1373.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1373.Location = New System.Drawing.Point(268, 70)
        Me.Label1373.Name = "Label1373"
        Me.Label1373.Size = New System.Drawing.Size(126, 13)
        Me.Label1373.TabIndex = 25
        Me.Label1373.Text = "(Alarm triggers below this)"
        '
        'Label1374
        '
        Me.Label1374.AutoSize = True
        Me.Label1374.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1374.Location = New System.Drawing.Point(268, 44)
        Me.Label1374.Name = "Label1374"
        Me.Label1374.Size = New System.Drawing.Size(135, 13)
        Me.Label1374.TabIndex = 24
        Me.Label1374.Text = "(Delay before alarm begins)"
        '
        'Label1375
        '
        Me.Label1375.AutoSize = True
        Me.Label1375.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1375.Location = New System.Drawing.Point(268, 18)
        Me.Label1375.Name = "Label1375"
        Me.Label1375.Size = New System.Drawing.Size(129, 13)
        Me.Label1375.TabIndex = 23
        Me.Label1375.Text = "(Delay before alarm stops)"
        '
        'tbAVC6_devAlrmStatus
        '
        Me.tbAVC6_devAlrmStatus.Location = New System.Drawing.Point(162, 171)
        Me.tbAVC6_devAlrmStatus.Name = "tbAVC6_devAlrmStatus"
        Me.tbAVC6_devAlrmStatus.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_devAlrmStatus.TabIndex = 22
        Me.tbAVC6_devAlrmStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_devAlrmEnabled
        '
        Me.tbAVC6_devAlrmEnabled.Location = New System.Drawing.Point(162, 145)
        Me.tbAVC6_devAlrmEnabled.Name = "tbAVC6_devAlrmEnabled"
        Me.tbAVC6_devAlrmEnabled.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_devAlrmEnabled.TabIndex = 21
        Me.tbAVC6_devAlrmEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_devAlrmPolarity
        '
        Me.tbAVC6_devAlrmPolarity.Location = New System.Drawing.Point(162, 119)
        Me.tbAVC6_devAlrmPolarity.Name = "tbAVC6_devAlrmPolarity"
        Me.tbAVC6_devAlrmPolarity.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_devAlrmPolarity.TabIndex = 20
        Me.tbAVC6_devAlrmPolarity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_devAlrmUpperThreshold
        '
        Me.tbAVC6_devAlrmUpperThreshold.Location = New System.Drawing.Point(162, 93)
        Me.tbAVC6_devAlrmUpperThreshold.Name = "tbAVC6_devAlrmUpperThreshold"
        Me.tbAVC6_devAlrmUpperThreshold.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_devAlrmUpperThreshold.TabIndex = 19
        Me.tbAVC6_devAlrmUpperThreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_devAlrmLowerThreshold
        '
        Me.tbAVC6_devAlrmLowerThreshold.Location = New System.Drawing.Point(162, 67)
        Me.tbAVC6_devAlrmLowerThreshold.Name = "tbAVC6_devAlrmLowerThreshold"
        Me.tbAVC6_devAlrmLowerThreshold.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_devAlrmLowerThreshold.TabIndex = 18
        Me.tbAVC6_devAlrmLowerThreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_devAlrmInDelay
        '
        Me.tbAVC6_devAlrmInDelay.Location = New System.Drawing.Point(162, 41)
        Me.tbAVC6_devAlrmInDelay.Name = "tbAVC6_devAlrmInDelay"
        Me.tbAVC6_devAlrmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_devAlrmInDelay.TabIndex = 17
        Me.tbAVC6_devAlrmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_devAlrmOutDelay
        '
        Me.tbAVC6_devAlrmOutDelay.Location = New System.Drawing.Point(162, 15)
        Me.tbAVC6_devAlrmOutDelay.Name = "tbAVC6_devAlrmOutDelay"
        Me.tbAVC6_devAlrmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_devAlrmOutDelay.TabIndex = 16
        Me.tbAVC6_devAlrmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1376
        '
        Me.Label1376.AutoSize = True
        Me.Label1376.Location = New System.Drawing.Point(87, 174)
        Me.Label1376.Name = "Label1376"
        Me.Label1376.Size = New System.Drawing.Size(69, 13)
        Me.Label1376.TabIndex = 6
        Me.Label1376.Text = "Alarm Status:"
        '
        'Label1377
        '
        Me.Label1377.AutoSize = True
        Me.Label1377.Location = New System.Drawing.Point(78, 148)
        Me.Label1377.Name = "Label1377"
        Me.Label1377.Size = New System.Drawing.Size(78, 13)
        Me.Label1377.TabIndex = 5
        Me.Label1377.Text = "Alarm Enabled:"
        '
        'Label1378
        '
        Me.Label1378.AutoSize = True
        Me.Label1378.Location = New System.Drawing.Point(83, 122)
        Me.Label1378.Name = "Label1378"
        Me.Label1378.Size = New System.Drawing.Size(73, 13)
        Me.Label1378.TabIndex = 4
        Me.Label1378.Text = "Alarm Polarity:"
        '
        'Label1379
        '
        Me.Label1379.AutoSize = True
        Me.Label1379.Location = New System.Drawing.Point(38, 96)
        Me.Label1379.Name = "Label1379"
        Me.Label1379.Size = New System.Drawing.Size(118, 13)
        Me.Label1379.TabIndex = 3
        Me.Label1379.Text = "Alarm Upper Threshold:"
        '
        'Label1380
        '
        Me.Label1380.AutoSize = True
        Me.Label1380.Location = New System.Drawing.Point(38, 70)
        Me.Label1380.Name = "Label1380"
        Me.Label1380.Size = New System.Drawing.Size(118, 13)
        Me.Label1380.TabIndex = 2
    End Sub
End Class
