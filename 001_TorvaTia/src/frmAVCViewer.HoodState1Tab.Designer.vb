Partial Class frmAVCViewer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        '
        'Label1427
        '
        Me.Label1427.TabIndex = 0
        Me.Label1427.Text = "Maximum Vert. Sash Width:"
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Cornsilk
        Me.TabPage1.Controls.Add(Me.tcAVC6_HoodStateTable)
        Me.TabPage1.Location = New System.Drawing.Point(4, 73)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(509, 613)
        Me.TabPage1.TabIndex = 14
        Me.TabPage1.Text = "Hood State Table"
        '
        'tcAVC6_HoodStateTable
        '
        Me.tcAVC6_HoodStateTable.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.tcAVC6_HoodStateTable.Controls.Add(Me.tpAVC6_RelayOutput)
        Me.tcAVC6_HoodStateTable.Controls.Add(Me.tpAVC6_vavCfg0)
        Me.tcAVC6_HoodStateTable.Controls.Add(Me.tpAVC6_vavCfg1)
        Me.tcAVC6_HoodStateTable.Controls.Add(Me.tpAVC6_vavCfg2)
        Me.tcAVC6_HoodStateTable.Controls.Add(Me.tpAVC6_vavCfg3)
        Me.tcAVC6_HoodStateTable.Controls.Add(Me.tpAVC6_EnrgConsAlrm)
        Me.tcAVC6_HoodStateTable.Location = New System.Drawing.Point(0, 0)
        Me.tcAVC6_HoodStateTable.Name = "tcAVC6_HoodStateTable"
        Me.tcAVC6_HoodStateTable.SelectedIndex = 0
        Me.tcAVC6_HoodStateTable.Size = New System.Drawing.Size(509, 617)
        Me.tcAVC6_HoodStateTable.TabIndex = 0
        '
        'tpAVC6_RelayOutput
        '
        Me.tpAVC6_RelayOutput.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1530)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.tbAVC6_DuctArea)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1557)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1087)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1088)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1089)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1090)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1091)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1092)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.tbAVC6_doSetSashClosedLedColor)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.tbAVC6_doSetReBeepExpMins)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.tbAVC6_doSetReBeepIntervalMins)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.tbAVC6_doSetMinVolHighFvTimeout)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.tbAVC6_doSetMinVolHighFvDevPercent)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.tbAVC6_doSetValue)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1093)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1094)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1095)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1096)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1097)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1098)
        Me.tpAVC6_RelayOutput.Location = New System.Drawing.Point(4, 25)
        Me.tpAVC6_RelayOutput.Name = "tpAVC6_RelayOutput"
        Me.tpAVC6_RelayOutput.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_RelayOutput.Size = New System.Drawing.Size(501, 588)
        Me.tpAVC6_RelayOutput.TabIndex = 0
        Me.tpAVC6_RelayOutput.Text = "Relay Output"
        '
        'Label1530
        '
        Me.Label1530.AutoSize = True
        Me.Label1530.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1530.Location = New System.Drawing.Point(271, 179)
        Me.Label1530.Name = "Label1530"
        Me.Label1530.Size = New System.Drawing.Size(91, 13)
        Me.Label1530.TabIndex = 87
        Me.Label1530.Text = "(Area of the Duct)"
        '
        'tbAVC6_DuctArea
        '
        Me.tbAVC6_DuctArea.Location = New System.Drawing.Point(165, 176)
        Me.tbAVC6_DuctArea.Name = "tbAVC6_DuctArea"
        Me.tbAVC6_DuctArea.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_DuctArea.TabIndex = 86
        Me.tbAVC6_DuctArea.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1557
        '
        Me.Label1557.AutoSize = True
        Me.Label1557.Location = New System.Drawing.Point(101, 179)
        Me.Label1557.Name = "Label1557"
        Me.Label1557.Size = New System.Drawing.Size(58, 13)
        Me.Label1557.TabIndex = 85
        Me.Label1557.Text = "Duct Area:"
        '
        'Label1087
        '
        Me.Label1087.AutoSize = True
        Me.Label1087.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1087.Location = New System.Drawing.Point(271, 153)
        Me.Label1087.Name = "Label1087"
        Me.Label1087.Size = New System.Drawing.Size(123, 13)
        Me.Label1087.TabIndex = 84
        Me.Label1087.Text = "(Sash Closed LED Color)"
        '
        'Label1088
        '
        Me.Label1088.AutoSize = True
        Me.Label1088.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1088.Location = New System.Drawing.Point(271, 127)
        Me.Label1088.Name = "Label1088"
        Me.Label1088.Size = New System.Drawing.Size(141, 13)
        Me.Label1088.TabIndex = 83
        Me.Label1088.Text = "(ReBeep Expiration Minutes)"
        '
        'Label1089
        '
        Me.Label1089.AutoSize = True
        Me.Label1089.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1089.Location = New System.Drawing.Point(271, 101)
        Me.Label1089.Name = "Label1089"
        Me.Label1089.Size = New System.Drawing.Size(130, 13)
        Me.Label1089.TabIndex = 82
        Me.Label1089.Text = "(ReBeep Interval Minutes)"
        '
        'Label1090
        '
        Me.Label1090.AutoSize = True
        Me.Label1090.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1090.Location = New System.Drawing.Point(271, 75)
        Me.Label1090.Name = "Label1090"
        Me.Label1090.Size = New System.Drawing.Size(132, 13)
        Me.Label1090.TabIndex = 81
        Me.Label1090.Text = "(Min. Vol. High FV timeout)"
        '
        'Label1091
        '
        Me.Label1091.AutoSize = True
        Me.Label1091.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1091.Location = New System.Drawing.Point(271, 49)
        Me.Label1091.Name = "Label1091"
        Me.Label1091.Size = New System.Drawing.Size(154, 13)
        Me.Label1091.TabIndex = 80
        Me.Label1091.Text = "(Min. Vol. High FV Deviation %)"
        '
        'Label1092
        '
        Me.Label1092.AutoSize = True
        Me.Label1092.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1092.Location = New System.Drawing.Point(271, 23)
        Me.Label1092.Name = "Label1092"
        Me.Label1092.Size = New System.Drawing.Size(92, 13)
        Me.Label1092.TabIndex = 79
        Me.Label1092.Text = "(Digital Out Value)"
        '
        'tbAVC6_doSetSashClosedLedColor
        '
        Me.tbAVC6_doSetSashClosedLedColor.Location = New System.Drawing.Point(165, 150)
        Me.tbAVC6_doSetSashClosedLedColor.Name = "tbAVC6_doSetSashClosedLedColor"
        Me.tbAVC6_doSetSashClosedLedColor.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_doSetSashClosedLedColor.TabIndex = 78
        Me.tbAVC6_doSetSashClosedLedColor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_doSetReBeepExpMins
        '
        Me.tbAVC6_doSetReBeepExpMins.Location = New System.Drawing.Point(165, 124)
        Me.tbAVC6_doSetReBeepExpMins.Name = "tbAVC6_doSetReBeepExpMins"
        Me.tbAVC6_doSetReBeepExpMins.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_doSetReBeepExpMins.TabIndex = 77
        Me.tbAVC6_doSetReBeepExpMins.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_doSetReBeepIntervalMins
        '
        Me.tbAVC6_doSetReBeepIntervalMins.Location = New System.Drawing.Point(165, 98)
        Me.tbAVC6_doSetReBeepIntervalMins.Name = "tbAVC6_doSetReBeepIntervalMins"
        Me.tbAVC6_doSetReBeepIntervalMins.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_doSetReBeepIntervalMins.TabIndex = 76
        Me.tbAVC6_doSetReBeepIntervalMins.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_doSetMinVolHighFvTimeout
        '
        Me.tbAVC6_doSetMinVolHighFvTimeout.Location = New System.Drawing.Point(165, 72)
        Me.tbAVC6_doSetMinVolHighFvTimeout.Name = "tbAVC6_doSetMinVolHighFvTimeout"
        Me.tbAVC6_doSetMinVolHighFvTimeout.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_doSetMinVolHighFvTimeout.TabIndex = 75
        Me.tbAVC6_doSetMinVolHighFvTimeout.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_doSetMinVolHighFvDevPercent
        '
        Me.tbAVC6_doSetMinVolHighFvDevPercent.Location = New System.Drawing.Point(165, 46)
        Me.tbAVC6_doSetMinVolHighFvDevPercent.Name = "tbAVC6_doSetMinVolHighFvDevPercent"
        Me.tbAVC6_doSetMinVolHighFvDevPercent.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_doSetMinVolHighFvDevPercent.TabIndex = 74
        Me.tbAVC6_doSetMinVolHighFvDevPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_doSetValue
        '
        Me.tbAVC6_doSetValue.Location = New System.Drawing.Point(165, 20)
        Me.tbAVC6_doSetValue.Name = "tbAVC6_doSetValue"
        Me.tbAVC6_doSetValue.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_doSetValue.TabIndex = 73
        Me.tbAVC6_doSetValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1093
        '
        Me.Label1093.AutoSize = True
        Me.Label1093.Location = New System.Drawing.Point(39, 153)
        Me.Label1093.Name = "Label1093"
        Me.Label1093.Size = New System.Drawing.Size(120, 13)
        Me.Label1093.TabIndex = 72
        Me.Label1093.Text = "Sash Closed LED Color:"
        '
        'Label1094
        '
        Me.Label1094.AutoSize = True
        Me.Label1094.Location = New System.Drawing.Point(21, 127)
        Me.Label1094.Name = "Label1094"
        Me.Label1094.Size = New System.Drawing.Size(138, 13)
        Me.Label1094.TabIndex = 71
        Me.Label1094.Text = "ReBeep Expiration Minutes:"
        '
        'Label1095
        '
        Me.Label1095.AutoSize = True
        Me.Label1095.Location = New System.Drawing.Point(32, 101)
        Me.Label1095.Name = "Label1095"
        Me.Label1095.Size = New System.Drawing.Size(127, 13)
        Me.Label1095.TabIndex = 70
        Me.Label1095.Text = "ReBeep Interval Minutes:"
        '
        'Label1096
        '
        Me.Label1096.AutoSize = True
        Me.Label1096.Location = New System.Drawing.Point(26, 75)
        Me.Label1096.Name = "Label1096"
        Me.Label1096.Size = New System.Drawing.Size(133, 13)
        Me.Label1096.TabIndex = 69
        Me.Label1096.Text = "Min. Vol. High FV Timeout:"
        '
        'Label1097
        '
        Me.Label1097.AutoSize = True
        Me.Label1097.Location = New System.Drawing.Point(8, 49)
        Me.Label1097.Name = "Label1097"
        Me.Label1097.Size = New System.Drawing.Size(151, 13)
        Me.Label1097.TabIndex = 68
        Me.Label1097.Text = "Min. Vol. High FV Deviation %:"
        '
        'Label1098
        '
        Me.Label1098.AutoSize = True
        Me.Label1098.Location = New System.Drawing.Point(70, 23)
        Me.Label1098.Name = "Label1098"
        Me.Label1098.Size = New System.Drawing.Size(89, 13)
        Me.Label1098.TabIndex = 67
        Me.Label1098.Text = "Digital Out Value:"
        '
        'tpAVC6_vavCfg0
        '
        Me.tpAVC6_vavCfg0.AutoScroll = True
        Me.tpAVC6_vavCfg0.AutoScrollMargin = New System.Drawing.Size(0, 20)
        Me.tpAVC6_vavCfg0.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1119)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1120)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0RelayInverted)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0SashPositionAlarmEnable)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0SashPositionAlarmUpperLimit)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmDevAlarmUpperLimit)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmMaxVol)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0Setpoint)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmMinVol)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmAlarmInDelay)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmAlarmOutDelay)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmAlarmLowerLimit)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmAlarmUpperLimit)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmAlarmEnable)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmDevAlarmInDelay)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmDevAlarmOutDelay)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmDevAlarmLowerLimit)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmDevAlarmEnable)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0FvAlarmInDelay)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0FvAlarmOutDelay)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0FvAlarmLowerLimit)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0FvAlarmUpperLimit)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0SashPositionAlarmLowerLimit)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0FvAlarmEnable)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0SashPositionAlarmOutDelay)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0FvDevAlarmInDelay)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0SashPositionAlarmInDelay)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0FvDevAlarmOutDelay)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0FvDevAlarmEnable)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0FvDevAlarmLowerLimit)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0FvDevAlarmUpperLimit)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1121)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1122)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1123)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1124)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1125)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1126)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1127)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1128)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1129)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1130)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1131)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1132)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1133)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1134)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1135)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1136)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1137)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1138)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1139)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1140)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1141)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1142)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1143)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1144)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1145)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1146)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1147)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1148)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1149)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1150)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1151)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1152)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1153)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1154)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1155)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1156)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1157)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1158)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1159)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1160)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1161)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1162)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1163)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1164)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1165)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1166)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1167)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1168)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1169)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1170)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1171)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1172)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1173)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1174)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1175)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1176)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1177)
        Me.tpAVC6_vavCfg0.Location = New System.Drawing.Point(4, 25)
        Me.tpAVC6_vavCfg0.Name = "tpAVC6_vavCfg0"
        Me.tpAVC6_vavCfg0.Size = New System.Drawing.Size(501, 588)
        Me.tpAVC6_vavCfg0.TabIndex = 4
        Me.tpAVC6_vavCfg0.Text = "State 1"
        '
        'Label1119
        '
        Me.Label1119.AutoSize = True
        Me.Label1119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1119.Location = New System.Drawing.Point(268, 746)
        Me.Label1119.Name = "Label1119"
        Me.Label1119.Size = New System.Drawing.Size(107, 13)
        Me.Label1119.TabIndex = 401
        Me.Label1119.Text = "(Inverts Alarm States)"
        '
        'Label1120
        '
        Me.Label1120.AutoSize = True
        Me.Label1120.Location = New System.Drawing.Point(80, 746)
        Me.Label1120.Name = "Label1120"
        Me.Label1120.Size = New System.Drawing.Size(79, 13)
        Me.Label1120.TabIndex = 400
        Me.Label1120.Text = "Relay Inverted:"
        Me.Label1120.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC6_vavCfg0RelayInverted
        '
        Me.tbAVC6_vavCfg0RelayInverted.Location = New System.Drawing.Point(162, 743)
        Me.tbAVC6_vavCfg0RelayInverted.Name = "tbAVC6_vavCfg0RelayInverted"
        Me.tbAVC6_vavCfg0RelayInverted.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0RelayInverted.TabIndex = 399
        Me.tbAVC6_vavCfg0RelayInverted.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0SashPositionAlarmEnable
        '
        Me.tbAVC6_vavCfg0SashPositionAlarmEnable.Location = New System.Drawing.Point(162, 717)
        Me.tbAVC6_vavCfg0SashPositionAlarmEnable.Name = "tbAVC6_vavCfg0SashPositionAlarmEnable"
        Me.tbAVC6_vavCfg0SashPositionAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0SashPositionAlarmEnable.TabIndex = 156
        Me.tbAVC6_vavCfg0SashPositionAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0SashPositionAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg0SashPositionAlarmUpperLimit.Location = New System.Drawing.Point(162, 691)
        Me.tbAVC6_vavCfg0SashPositionAlarmUpperLimit.Name = "tbAVC6_vavCfg0SashPositionAlarmUpperLimit"
        Me.tbAVC6_vavCfg0SashPositionAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0SashPositionAlarmUpperLimit.TabIndex = 155
        Me.tbAVC6_vavCfg0SashPositionAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmDevAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg0CfmDevAlarmUpperLimit.Location = New System.Drawing.Point(162, 301)
        Me.tbAVC6_vavCfg0CfmDevAlarmUpperLimit.Name = "tbAVC6_vavCfg0CfmDevAlarmUpperLimit"
        Me.tbAVC6_vavCfg0CfmDevAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0CfmDevAlarmUpperLimit.TabIndex = 176
        Me.tbAVC6_vavCfg0CfmDevAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmMaxVol
        '
        Me.tbAVC6_vavCfg0CfmMaxVol.Location = New System.Drawing.Point(162, 67)
        Me.tbAVC6_vavCfg0CfmMaxVol.Name = "tbAVC6_vavCfg0CfmMaxVol"
        Me.tbAVC6_vavCfg0CfmMaxVol.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0CfmMaxVol.TabIndex = 120
        Me.tbAVC6_vavCfg0CfmMaxVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0Setpoint
        '
        Me.tbAVC6_vavCfg0Setpoint.Location = New System.Drawing.Point(162, 15)
        Me.tbAVC6_vavCfg0Setpoint.Name = "tbAVC6_vavCfg0Setpoint"
        Me.tbAVC6_vavCfg0Setpoint.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0Setpoint.TabIndex = 118
        Me.tbAVC6_vavCfg0Setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmMinVol
        '
        Me.tbAVC6_vavCfg0CfmMinVol.Location = New System.Drawing.Point(162, 41)
        Me.tbAVC6_vavCfg0CfmMinVol.Name = "tbAVC6_vavCfg0CfmMinVol"
        Me.tbAVC6_vavCfg0CfmMinVol.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0CfmMinVol.TabIndex = 119
        Me.tbAVC6_vavCfg0CfmMinVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmAlarmInDelay
        '
        Me.tbAVC6_vavCfg0CfmAlarmInDelay.Location = New System.Drawing.Point(162, 93)
        Me.tbAVC6_vavCfg0CfmAlarmInDelay.Name = "tbAVC6_vavCfg0CfmAlarmInDelay"
        Me.tbAVC6_vavCfg0CfmAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0CfmAlarmInDelay.TabIndex = 121
        Me.tbAVC6_vavCfg0CfmAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmAlarmOutDelay
        '
        Me.tbAVC6_vavCfg0CfmAlarmOutDelay.Location = New System.Drawing.Point(162, 119)
        Me.tbAVC6_vavCfg0CfmAlarmOutDelay.Name = "tbAVC6_vavCfg0CfmAlarmOutDelay"
        Me.tbAVC6_vavCfg0CfmAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0CfmAlarmOutDelay.TabIndex = 122
        Me.tbAVC6_vavCfg0CfmAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg0CfmAlarmLowerLimit.Location = New System.Drawing.Point(162, 145)
        Me.tbAVC6_vavCfg0CfmAlarmLowerLimit.Name = "tbAVC6_vavCfg0CfmAlarmLowerLimit"
        Me.tbAVC6_vavCfg0CfmAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0CfmAlarmLowerLimit.TabIndex = 123
        Me.tbAVC6_vavCfg0CfmAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg0CfmAlarmUpperLimit.Location = New System.Drawing.Point(162, 171)
        Me.tbAVC6_vavCfg0CfmAlarmUpperLimit.Name = "tbAVC6_vavCfg0CfmAlarmUpperLimit"
        Me.tbAVC6_vavCfg0CfmAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0CfmAlarmUpperLimit.TabIndex = 124
        Me.tbAVC6_vavCfg0CfmAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmAlarmEnable
        '
        Me.tbAVC6_vavCfg0CfmAlarmEnable.Location = New System.Drawing.Point(162, 197)
        Me.tbAVC6_vavCfg0CfmAlarmEnable.Name = "tbAVC6_vavCfg0CfmAlarmEnable"
        Me.tbAVC6_vavCfg0CfmAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0CfmAlarmEnable.TabIndex = 125
        Me.tbAVC6_vavCfg0CfmAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmDevAlarmInDelay
        '
        Me.tbAVC6_vavCfg0CfmDevAlarmInDelay.Location = New System.Drawing.Point(162, 223)
        Me.tbAVC6_vavCfg0CfmDevAlarmInDelay.Name = "tbAVC6_vavCfg0CfmDevAlarmInDelay"
        Me.tbAVC6_vavCfg0CfmDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0CfmDevAlarmInDelay.TabIndex = 126
        Me.tbAVC6_vavCfg0CfmDevAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmDevAlarmOutDelay
        '
        Me.tbAVC6_vavCfg0CfmDevAlarmOutDelay.Location = New System.Drawing.Point(162, 249)
        Me.tbAVC6_vavCfg0CfmDevAlarmOutDelay.Name = "tbAVC6_vavCfg0CfmDevAlarmOutDelay"
        Me.tbAVC6_vavCfg0CfmDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0CfmDevAlarmOutDelay.TabIndex = 127
        Me.tbAVC6_vavCfg0CfmDevAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmDevAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg0CfmDevAlarmLowerLimit.Location = New System.Drawing.Point(162, 275)
        Me.tbAVC6_vavCfg0CfmDevAlarmLowerLimit.Name = "tbAVC6_vavCfg0CfmDevAlarmLowerLimit"
        Me.tbAVC6_vavCfg0CfmDevAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0CfmDevAlarmLowerLimit.TabIndex = 128
        Me.tbAVC6_vavCfg0CfmDevAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0CfmDevAlarmEnable
        '
        Me.tbAVC6_vavCfg0CfmDevAlarmEnable.Location = New System.Drawing.Point(162, 327)
        Me.tbAVC6_vavCfg0CfmDevAlarmEnable.Name = "tbAVC6_vavCfg0CfmDevAlarmEnable"
        Me.tbAVC6_vavCfg0CfmDevAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0CfmDevAlarmEnable.TabIndex = 129
        Me.tbAVC6_vavCfg0CfmDevAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0FvAlarmInDelay
        '
        Me.tbAVC6_vavCfg0FvAlarmInDelay.Location = New System.Drawing.Point(162, 353)
        Me.tbAVC6_vavCfg0FvAlarmInDelay.Name = "tbAVC6_vavCfg0FvAlarmInDelay"
        Me.tbAVC6_vavCfg0FvAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0FvAlarmInDelay.TabIndex = 130
        Me.tbAVC6_vavCfg0FvAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0FvAlarmOutDelay
        '
        Me.tbAVC6_vavCfg0FvAlarmOutDelay.Location = New System.Drawing.Point(162, 379)
        Me.tbAVC6_vavCfg0FvAlarmOutDelay.Name = "tbAVC6_vavCfg0FvAlarmOutDelay"
        Me.tbAVC6_vavCfg0FvAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0FvAlarmOutDelay.TabIndex = 131
        Me.tbAVC6_vavCfg0FvAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0FvAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg0FvAlarmLowerLimit.Location = New System.Drawing.Point(162, 405)
        Me.tbAVC6_vavCfg0FvAlarmLowerLimit.Name = "tbAVC6_vavCfg0FvAlarmLowerLimit"
        Me.tbAVC6_vavCfg0FvAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0FvAlarmLowerLimit.TabIndex = 132
        Me.tbAVC6_vavCfg0FvAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0FvAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg0FvAlarmUpperLimit.Location = New System.Drawing.Point(162, 431)
        Me.tbAVC6_vavCfg0FvAlarmUpperLimit.Name = "tbAVC6_vavCfg0FvAlarmUpperLimit"
        Me.tbAVC6_vavCfg0FvAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0FvAlarmUpperLimit.TabIndex = 133
        Me.tbAVC6_vavCfg0FvAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0SashPositionAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg0SashPositionAlarmLowerLimit.Location = New System.Drawing.Point(162, 665)
        Me.tbAVC6_vavCfg0SashPositionAlarmLowerLimit.Name = "tbAVC6_vavCfg0SashPositionAlarmLowerLimit"
        Me.tbAVC6_vavCfg0SashPositionAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0SashPositionAlarmLowerLimit.TabIndex = 142
        Me.tbAVC6_vavCfg0SashPositionAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0FvAlarmEnable
        '
        Me.tbAVC6_vavCfg0FvAlarmEnable.Location = New System.Drawing.Point(162, 457)
        Me.tbAVC6_vavCfg0FvAlarmEnable.Name = "tbAVC6_vavCfg0FvAlarmEnable"
        Me.tbAVC6_vavCfg0FvAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0FvAlarmEnable.TabIndex = 134
        Me.tbAVC6_vavCfg0FvAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0SashPositionAlarmOutDelay
        '
        Me.tbAVC6_vavCfg0SashPositionAlarmOutDelay.Location = New System.Drawing.Point(162, 639)
        Me.tbAVC6_vavCfg0SashPositionAlarmOutDelay.Name = "tbAVC6_vavCfg0SashPositionAlarmOutDelay"
        Me.tbAVC6_vavCfg0SashPositionAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0SashPositionAlarmOutDelay.TabIndex = 141
        Me.tbAVC6_vavCfg0SashPositionAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0FvDevAlarmInDelay
        '
        Me.tbAVC6_vavCfg0FvDevAlarmInDelay.Location = New System.Drawing.Point(162, 483)
        Me.tbAVC6_vavCfg0FvDevAlarmInDelay.Name = "tbAVC6_vavCfg0FvDevAlarmInDelay"
        Me.tbAVC6_vavCfg0FvDevAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0FvDevAlarmInDelay.TabIndex = 135
        Me.tbAVC6_vavCfg0FvDevAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0SashPositionAlarmInDelay
        '
        Me.tbAVC6_vavCfg0SashPositionAlarmInDelay.Location = New System.Drawing.Point(162, 613)
        Me.tbAVC6_vavCfg0SashPositionAlarmInDelay.Name = "tbAVC6_vavCfg0SashPositionAlarmInDelay"
        Me.tbAVC6_vavCfg0SashPositionAlarmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0SashPositionAlarmInDelay.TabIndex = 140
        Me.tbAVC6_vavCfg0SashPositionAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0FvDevAlarmOutDelay
        '
        Me.tbAVC6_vavCfg0FvDevAlarmOutDelay.Location = New System.Drawing.Point(162, 509)
        Me.tbAVC6_vavCfg0FvDevAlarmOutDelay.Name = "tbAVC6_vavCfg0FvDevAlarmOutDelay"
        Me.tbAVC6_vavCfg0FvDevAlarmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0FvDevAlarmOutDelay.TabIndex = 136
        Me.tbAVC6_vavCfg0FvDevAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0FvDevAlarmEnable
        '
        Me.tbAVC6_vavCfg0FvDevAlarmEnable.Location = New System.Drawing.Point(162, 587)
        Me.tbAVC6_vavCfg0FvDevAlarmEnable.Name = "tbAVC6_vavCfg0FvDevAlarmEnable"
        Me.tbAVC6_vavCfg0FvDevAlarmEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0FvDevAlarmEnable.TabIndex = 139
        Me.tbAVC6_vavCfg0FvDevAlarmEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0FvDevAlarmLowerLimit
        '
        Me.tbAVC6_vavCfg0FvDevAlarmLowerLimit.Location = New System.Drawing.Point(162, 535)
        Me.tbAVC6_vavCfg0FvDevAlarmLowerLimit.Name = "tbAVC6_vavCfg0FvDevAlarmLowerLimit"
        Me.tbAVC6_vavCfg0FvDevAlarmLowerLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0FvDevAlarmLowerLimit.TabIndex = 137
        Me.tbAVC6_vavCfg0FvDevAlarmLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_vavCfg0FvDevAlarmUpperLimit
        '
        Me.tbAVC6_vavCfg0FvDevAlarmUpperLimit.Location = New System.Drawing.Point(162, 561)
        Me.tbAVC6_vavCfg0FvDevAlarmUpperLimit.Name = "tbAVC6_vavCfg0FvDevAlarmUpperLimit"
        Me.tbAVC6_vavCfg0FvDevAlarmUpperLimit.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_vavCfg0FvDevAlarmUpperLimit.TabIndex = 138
        Me.tbAVC6_vavCfg0FvDevAlarmUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1121
        '
        Me.Label1121.AutoSize = True
        Me.Label1121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1121.Location = New System.Drawing.Point(268, 720)
        Me.Label1121.Name = "Label1121"
        Me.Label1121.Size = New System.Drawing.Size(106, 13)
        Me.Label1121.TabIndex = 191
        Me.Label1121.Text = "(1 if enabled, 0 if not)"
        '
        'Label1122
        '
        Me.Label1122.AutoSize = True
        Me.Label1122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1122.Location = New System.Drawing.Point(268, 694)
        Me.Label1122.Name = "Label1122"
        Me.Label1122.Size = New System.Drawing.Size(193, 13)
        Me.Label1122.TabIndex = 190
        Me.Label1122.Text = "(Alarm Triggers if Sash Deviates above)"
        '
        'Label1123
        '
        Me.Label1123.AutoSize = True
        Me.Label1123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1123.Location = New System.Drawing.Point(268, 668)
        Me.Label1123.Name = "Label1123"
        Me.Label1123.Size = New System.Drawing.Size(191, 13)
        Me.Label1123.TabIndex = 189
        Me.Label1123.Text = "(Alarm Triggers if Sash Deviates below)"
        '
        'Label1124
        '
        Me.Label1124.AutoSize = True
        Me.Label1124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1124.Location = New System.Drawing.Point(268, 564)
        Me.Label1124.Name = "Label1124"
        Me.Label1124.Size = New System.Drawing.Size(182, 13)
        Me.Label1124.TabIndex = 188
        Me.Label1124.Text = "(Alarm Triggers if FV Deviates above)"
        '
        'Label1125
        '
        Me.Label1125.AutoSize = True
        Me.Label1125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1125.Location = New System.Drawing.Point(268, 642)
        Me.Label1125.Name = "Label1125"
        Me.Label1125.Size = New System.Drawing.Size(160, 13)
        Me.Label1125.TabIndex = 187
        Me.Label1125.Text = "(Delay before exiting alarm state)"
        '
        'Label1126
        '
        Me.Label1126.AutoSize = True
        Me.Label1126.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1126.Location = New System.Drawing.Point(268, 616)
        Me.Label1126.Name = "Label1126"
        Me.Label1126.Size = New System.Drawing.Size(168, 13)
        Me.Label1126.TabIndex = 186
        Me.Label1126.Text = "(Delay before entering alarm state)"
        '
        'Label1127
        '
        Me.Label1127.AutoSize = True
        Me.Label1127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1127.Location = New System.Drawing.Point(268, 590)
        Me.Label1127.Name = "Label1127"
        Me.Label1127.Size = New System.Drawing.Size(106, 13)
        Me.Label1127.TabIndex = 185
        Me.Label1127.Text = "(1 if enabled, 0 if not)"
        '
        'Label1128
        '
        Me.Label1128.AutoSize = True
        Me.Label1128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1128.Location = New System.Drawing.Point(268, 538)
        Me.Label1128.Name = "Label1128"
        Me.Label1128.Size = New System.Drawing.Size(180, 13)
        Me.Label1128.TabIndex = 184
        Me.Label1128.Text = "(Alarm Triggers if FV Deviates below)"
        '
        'Label1129
        '
        Me.Label1129.AutoSize = True
        Me.Label1129.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1129.Location = New System.Drawing.Point(268, 434)
        Me.Label1129.Name = "Label1129"
        Me.Label1129.Size = New System.Drawing.Size(182, 13)
        Me.Label1129.TabIndex = 183
        Me.Label1129.Text = "(Alarm Triggers if FV Deviates above)"
        '
        'Label1130
        '
        Me.Label1130.AutoSize = True
        Me.Label1130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1130.Location = New System.Drawing.Point(268, 512)
        Me.Label1130.Name = "Label1130"
        Me.Label1130.Size = New System.Drawing.Size(160, 13)
        Me.Label1130.TabIndex = 182
        Me.Label1130.Text = "(Delay before exiting alarm state)"
        '
        'Label1131
        '
        Me.Label1131.AutoSize = True
        Me.Label1131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1131.Location = New System.Drawing.Point(268, 486)
        Me.Label1131.Name = "Label1131"
        Me.Label1131.Size = New System.Drawing.Size(168, 13)
        Me.Label1131.TabIndex = 181
        Me.Label1131.Text = "(Delay before entering alarm state)"
        '
        'Label1132
        '
        Me.Label1132.AutoSize = True
        Me.Label1132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1132.Location = New System.Drawing.Point(268, 460)
        Me.Label1132.Name = "Label1132"
        Me.Label1132.Size = New System.Drawing.Size(106, 13)
        Me.Label1132.TabIndex = 180
        Me.Label1132.Text = "(1 if enabled, 0 if not)"
        '
        'Label1133
        '
        Me.Label1133.AutoSize = True
        Me.Label1133.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1133.Location = New System.Drawing.Point(268, 408)
        Me.Label1133.Name = "Label1133"
        Me.Label1133.Size = New System.Drawing.Size(180, 13)
        Me.Label1133.TabIndex = 179
        Me.Label1133.Text = "(Alarm Triggers if FV Deviates below)"
        '
        'Label1134
        '
        Me.Label1134.AutoSize = True
        Me.Label1134.Location = New System.Drawing.Point(14, 720)
        Me.Label1134.Name = "Label1134"
        Me.Label1134.Size = New System.Drawing.Size(145, 13)
        Me.Label1134.TabIndex = 158
        Me.Label1134.Text = "Sash Position Alarm Enabled:"
        Me.Label1134.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1135
        '
        Me.Label1135.AutoSize = True
        Me.Label1135.Location = New System.Drawing.Point(0, 694)
        Me.Label1135.Name = "Label1135"
        Me.Label1135.Size = New System.Drawing.Size(159, 13)
        Me.Label1135.TabIndex = 157
        Me.Label1135.Text = "Sash Position Alarm Upper Limit:"
        Me.Label1135.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1136
        '
        Me.Label1136.AutoSize = True
        Me.Label1136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1136.Location = New System.Drawing.Point(268, 307)
        Me.Label1136.Name = "Label1136"
        Me.Label1136.Size = New System.Drawing.Size(191, 13)
        Me.Label1136.TabIndex = 177
        Me.Label1136.Text = "(Alarm Triggers if CFM Deviates above)"
        '
        'Label1137
        '
        Me.Label1137.AutoSize = True
        Me.Label1137.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1137.Location = New System.Drawing.Point(268, 73)
        Me.Label1137.Name = "Label1137"
        Me.Label1137.Size = New System.Drawing.Size(120, 13)
        Me.Label1137.TabIndex = 161
        Me.Label1137.Text = "(Maximum CFM Volume)"
        '
        'Label1138
        '
        Me.Label1138.AutoSize = True
        Me.Label1138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1138.Location = New System.Drawing.Point(268, 47)
        Me.Label1138.Name = "Label1138"
        Me.Label1138.Size = New System.Drawing.Size(117, 13)
        Me.Label1138.TabIndex = 160
        Me.Label1138.Text = "(Minimum CFM Volume)"
        '
        'Label1139
        '
        Me.Label1139.AutoSize = True
        Me.Label1139.Location = New System.Drawing.Point(16, 304)
        Me.Label1139.Name = "Label1139"
        Me.Label1139.Size = New System.Drawing.Size(143, 13)
        Me.Label1139.TabIndex = 175
        Me.Label1139.Text = "CFM Dev. Alarm Upper Limit:"
        Me.Label1139.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1140
        '
        Me.Label1140.AutoSize = True
        Me.Label1140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1140.Location = New System.Drawing.Point(268, 18)
        Me.Label1140.Name = "Label1140"
        Me.Label1140.Size = New System.Drawing.Size(89, 13)
        Me.Label1140.TabIndex = 159
        Me.Label1140.Text = "(State 1 Setpoint)"
        '
        'Label1141
        '
        Me.Label1141.AutoSize = True
        Me.Label1141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1141.Location = New System.Drawing.Point(268, 125)
        Me.Label1141.Name = "Label1141"
        Me.Label1141.Size = New System.Drawing.Size(160, 13)
        Me.Label1141.TabIndex = 174
        Me.Label1141.Text = "(Delay before exiting alarm state)"
        '
        'Label1142
        '
        Me.Label1142.AutoSize = True
        Me.Label1142.Location = New System.Drawing.Point(110, 18)
        Me.Label1142.Name = "Label1142"
        Me.Label1142.Size = New System.Drawing.Size(49, 13)
        Me.Label1142.TabIndex = 105
        Me.Label1142.Text = "Setpoint:"
        '
        'Label1143
        '
        Me.Label1143.AutoSize = True
        Me.Label1143.Location = New System.Drawing.Point(45, 44)
        Me.Label1143.Name = "Label1143"
        Me.Label1143.Size = New System.Drawing.Size(114, 13)
        Me.Label1143.TabIndex = 106
        Me.Label1143.Text = "CFM Minimum Volume:"
        Me.Label1143.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1144
        '
        Me.Label1144.AutoSize = True
        Me.Label1144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1144.Location = New System.Drawing.Point(268, 385)
        Me.Label1144.Name = "Label1144"
        Me.Label1144.Size = New System.Drawing.Size(160, 13)
        Me.Label1144.TabIndex = 171
        Me.Label1144.Text = "(Delay before exiting alarm state)"
        '
        'Label1145
        '
        Me.Label1145.AutoSize = True
        Me.Label1145.Location = New System.Drawing.Point(42, 70)
        Me.Label1145.Name = "Label1145"
        Me.Label1145.Size = New System.Drawing.Size(117, 13)
        Me.Label1145.TabIndex = 107
        Me.Label1145.Text = "CFM Maximum Volume:"
        Me.Label1145.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1146
        '
        Me.Label1146.AutoSize = True
        Me.Label1146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1146.Location = New System.Drawing.Point(268, 359)
        Me.Label1146.Name = "Label1146"
        Me.Label1146.Size = New System.Drawing.Size(168, 13)
        Me.Label1146.TabIndex = 170
        Me.Label1146.Text = "(Delay before entering alarm state)"
        '
        'Label1147
        '
        Me.Label1147.AutoSize = True
        Me.Label1147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1147.Location = New System.Drawing.Point(268, 333)
        Me.Label1147.Name = "Label1147"
        Me.Label1147.Size = New System.Drawing.Size(106, 13)
        Me.Label1147.TabIndex = 169
        Me.Label1147.Text = "(1 if enabled, 0 if not)"
        '
        'Label1148
        '
        Me.Label1148.AutoSize = True
        Me.Label1148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1148.Location = New System.Drawing.Point(268, 255)
        Me.Label1148.Name = "Label1148"
        Me.Label1148.Size = New System.Drawing.Size(160, 13)
        Me.Label1148.TabIndex = 167
        Me.Label1148.Text = "(Delay before exiting alarm state)"
        '
        'Label1149
        '
        Me.Label1149.AutoSize = True
        Me.Label1149.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1149.Location = New System.Drawing.Point(268, 229)
        Me.Label1149.Name = "Label1149"
        Me.Label1149.Size = New System.Drawing.Size(168, 13)
        Me.Label1149.TabIndex = 166
        Me.Label1149.Text = "(Delay before entering alarm state)"
        '
        'Label1150
        '
        Me.Label1150.AutoSize = True
        Me.Label1150.Location = New System.Drawing.Point(59, 96)
        Me.Label1150.Name = "Label1150"
        Me.Label1150.Size = New System.Drawing.Size(100, 13)
        Me.Label1150.TabIndex = 108
        Me.Label1150.Text = "CFM Alarm InDelay:"
        Me.Label1150.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1151
        '
        Me.Label1151.AutoSize = True
        Me.Label1151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1151.Location = New System.Drawing.Point(268, 203)
        Me.Label1151.Name = "Label1151"
        Me.Label1151.Size = New System.Drawing.Size(106, 13)
        Me.Label1151.TabIndex = 165
        Me.Label1151.Text = "(1 if enabled, 0 if not)"
        '
        'Label1152
        '
        Me.Label1152.AutoSize = True
        Me.Label1152.Location = New System.Drawing.Point(51, 122)
        Me.Label1152.Name = "Label1152"
        Me.Label1152.Size = New System.Drawing.Size(108, 13)
        Me.Label1152.TabIndex = 109
        Me.Label1152.Text = "CFM Alarm OutDelay:"
        Me.Label1152.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1153
        '
        Me.Label1153.AutoSize = True
        Me.Label1153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1153.Location = New System.Drawing.Point(268, 177)
        Me.Label1153.Name = "Label1153"
        Me.Label1153.Size = New System.Drawing.Size(189, 13)
        Me.Label1153.TabIndex = 164
        Me.Label1153.Text = "(Alarm Triggers if CFM rises above this)"
        '
        'Label1154
        '
        Me.Label1154.AutoSize = True
        Me.Label1154.Location = New System.Drawing.Point(42, 148)
    End Sub
End Class
