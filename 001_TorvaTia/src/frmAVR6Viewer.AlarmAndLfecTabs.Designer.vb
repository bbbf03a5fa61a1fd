Partial Class frmAVR6Viewer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'tbAVC6_diCfg1InactiveActiveDelay
        '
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
        Me.tbAVC6_diCfg1Enable.Location = New System.Drawing.Point(169, 152)
        Me.tbAVC6_diCfg1Enable.Name = "tbAVC6_diCfg1Enable"
        Me.tbAVC6_diCfg1Enable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_diCfg1Enable.TabIndex = 22
        Me.tbAVC6_diCfg1Enable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_diCfg0Enable
        '
        Me.tbAVC6_diCfg0Enable.Location = New System.Drawing.Point(169, 75)
        Me.tbAVC6_diCfg0Enable.Name = "tbAVC6_diCfg0Enable"
        Me.tbAVC6_diCfg0Enable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_diCfg0Enable.TabIndex = 10
        Me.tbAVC6_diCfg0Enable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_diCfg1ActiveInactiveDelay
        '
        Me.tbAVC6_diCfg1ActiveInactiveDelay.Location = New System.Drawing.Point(169, 101)
        Me.tbAVC6_diCfg1ActiveInactiveDelay.Name = "tbAVC6_diCfg1ActiveInactiveDelay"
        Me.tbAVC6_diCfg1ActiveInactiveDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_diCfg1ActiveInactiveDelay.TabIndex = 20
        Me.tbAVC6_diCfg1ActiveInactiveDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1071
        '
        Me.Label1071.AutoSize = True
        Me.Label1071.Location = New System.Drawing.Point(17, 104)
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
        'Label1073
        '
        Me.Label1073.AutoSize = True
        Me.Label1073.Location = New System.Drawing.Point(17, 129)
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
        'Label1075
        '
        Me.Label1075.AutoSize = True
        Me.Label1075.Location = New System.Drawing.Point(91, 155)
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
        'Label1081
        '
        Me.Label1081.AutoSize = True
        Me.Label1081.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1081.Location = New System.Drawing.Point(275, 78)
        Me.Label1081.Name = "Label1081"
        Me.Label1081.Size = New System.Drawing.Size(90, 13)
        Me.Label1081.TabIndex = 6
        Me.Label1081.Text = "(If DI1 is enabled)"
        '
        'Label1082
        '
        Me.Label1082.AutoSize = True
        Me.Label1082.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1082.Location = New System.Drawing.Point(275, 155)
        Me.Label1082.Name = "Label1082"
        Me.Label1082.Size = New System.Drawing.Size(90, 13)
        Me.Label1082.TabIndex = 18
        Me.Label1082.Text = "(If DI2 is enabled)"
        '
        'Label1083
        '
        Me.Label1083.AutoSize = True
        Me.Label1083.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1083.Location = New System.Drawing.Point(275, 104)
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
        Me.Label1086.Location = New System.Drawing.Point(275, 129)
        Me.Label1086.Name = "Label1086"
        Me.Label1086.Size = New System.Drawing.Size(222, 13)
        Me.Label1086.TabIndex = 17
        Me.Label1086.Text = "(Delay when DI2 goes from inactive to active)"
        '
        'tpAVC6_Alarms
        '
        Me.tpAVC6_Alarms.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_Alarms.Controls.Add(Me.tcAVC6_Alarms)
        Me.tpAVC6_Alarms.Location = New System.Drawing.Point(4, 49)
        Me.tpAVC6_Alarms.Name = "tpAVC6_Alarms"
        Me.tpAVC6_Alarms.Size = New System.Drawing.Size(509, 637)
        Me.tpAVC6_Alarms.TabIndex = 3
        Me.tpAVC6_Alarms.Text = "Alarms"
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
        Me.Label1380.Text = "Alarm Lower Threshold:"
        '
        'Label1381
        '
        Me.Label1381.AutoSize = True
        Me.Label1381.Location = New System.Drawing.Point(81, 44)
        Me.Label1381.Name = "Label1381"
        Me.Label1381.Size = New System.Drawing.Size(75, 13)
        Me.Label1381.TabIndex = 1
        Me.Label1381.Text = "Alarm InDelay:"
        '
        'Label1382
        '
        Me.Label1382.AutoSize = True
        Me.Label1382.Location = New System.Drawing.Point(73, 18)
        Me.Label1382.Name = "Label1382"
        Me.Label1382.Size = New System.Drawing.Size(83, 13)
        Me.Label1382.TabIndex = 0
        Me.Label1382.Text = "Alarm OutDelay:"
        '
        'tpAVC6_LFEC
        '
        Me.tpAVC6_LFEC.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1526)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1527)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1528)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1529)
        Me.tpAVC6_LFEC.Controls.Add(Me.tbAVC6_MinFreq3_4)
        Me.tpAVC6_LFEC.Controls.Add(Me.tbAVC6_MinFreq1_2)
        Me.tpAVC6_LFEC.Controls.Add(Me.tbAVC6_Hi_LoCutoffRatio3_4)
        Me.tpAVC6_LFEC.Controls.Add(Me.tbAVC6_Hi_LoCutoffRatio1_2)
        Me.tpAVC6_LFEC.Controls.Add(Me.tbAVC6_lfecOff2)
        Me.tpAVC6_LFEC.Controls.Add(Me.tbAVC6_lfecOff1)
        Me.tpAVC6_LFEC.Controls.Add(Me.tbAVC6_ValvePercentToDisableLFEC1SideFlow)
        Me.tpAVC6_LFEC.Controls.Add(Me.tbAVC6_HzToDisableLFEC1SideFlow)
        Me.tpAVC6_LFEC.Controls.Add(Me.tbAVC6_LFECCutEnable_3_4)
        Me.tpAVC6_LFEC.Controls.Add(Me.tbAVC6_LFECCutDisable_3_4)
        Me.tpAVC6_LFEC.Controls.Add(Me.tbAVC6_LFECCutEnable_1_2)
        Me.tpAVC6_LFEC.Controls.Add(Me.tbAVC6_LFECCutDisable_1_2)
        Me.tpAVC6_LFEC.Controls.Add(Me.tbAVC6_lfecOn4)
        Me.tpAVC6_LFEC.Controls.Add(Me.tbAVC6_lfecOn3)
        Me.tpAVC6_LFEC.Controls.Add(Me.tbAVC6_lfecOn2)
        Me.tpAVC6_LFEC.Controls.Add(Me.tbAVC6_lfecOn1)
        Me.tpAVC6_LFEC.Controls.Add(Me.tbAVC6_lfecOff4)
        Me.tpAVC6_LFEC.Controls.Add(Me.tbAVC6_lfecOff3)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1553)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1554)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1555)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1556)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1428)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1429)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1430)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1431)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1432)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1433)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1434)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1435)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1436)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1438)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1439)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1440)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1441)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1442)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1443)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1444)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1445)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1446)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1447)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1448)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1449)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1450)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1451)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1452)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1453)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1454)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1455)
        Me.tpAVC6_LFEC.Controls.Add(Me.Label1437)
        Me.tpAVC6_LFEC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tpAVC6_LFEC.Location = New System.Drawing.Point(4, 49)
        Me.tpAVC6_LFEC.Name = "tpAVC6_LFEC"
        Me.tpAVC6_LFEC.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_LFEC.Size = New System.Drawing.Size(509, 637)
        Me.tpAVC6_LFEC.TabIndex = 5
        Me.tpAVC6_LFEC.Text = "LFEC"
        '
        'Label1526
        '
        Me.Label1526.AutoSize = True
        Me.Label1526.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1526.Location = New System.Drawing.Point(263, 486)
        Me.Label1526.Name = "Label1526"
        Me.Label1526.Size = New System.Drawing.Size(169, 13)
        Me.Label1526.TabIndex = 74
        Me.Label1526.Text = "(Minimum frequency for channel 2)"
        '
        'Label1527
        '
        Me.Label1527.AutoSize = True
        Me.Label1527.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1527.Location = New System.Drawing.Point(263, 460)
        Me.Label1527.Name = "Label1527"
        Me.Label1527.Size = New System.Drawing.Size(169, 13)
        Me.Label1527.TabIndex = 73
        Me.Label1527.Text = "(Minimum frequency for channel 1)"
        '
        'Label1528
        '
        Me.Label1528.AutoSize = True
        Me.Label1528.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1528.Location = New System.Drawing.Point(263, 434)
        Me.Label1528.Name = "Label1528"
        Me.Label1528.Size = New System.Drawing.Size(129, 13)
        Me.Label1528.TabIndex = 72
        Me.Label1528.Text = "(Cutoff ratio for channel 2)"
        '
        'Label1529
        '
        Me.Label1529.AutoSize = True
        Me.Label1529.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1529.Location = New System.Drawing.Point(263, 408)
        Me.Label1529.Name = "Label1529"
        Me.Label1529.Size = New System.Drawing.Size(129, 13)
        Me.Label1529.TabIndex = 71
        Me.Label1529.Text = "(Cutoff ratio for channel 1)"
        '
        'tbAVC6_MinFreq3_4
        '
        Me.tbAVC6_MinFreq3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_MinFreq3_4.Location = New System.Drawing.Point(169, 483)
        Me.tbAVC6_MinFreq3_4.Name = "tbAVC6_MinFreq3_4"
        Me.tbAVC6_MinFreq3_4.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_MinFreq3_4.TabIndex = 70
        Me.tbAVC6_MinFreq3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_MinFreq1_2
        '
        Me.tbAVC6_MinFreq1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_MinFreq1_2.Location = New System.Drawing.Point(169, 457)
        Me.tbAVC6_MinFreq1_2.Name = "tbAVC6_MinFreq1_2"
        Me.tbAVC6_MinFreq1_2.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_MinFreq1_2.TabIndex = 69
        Me.tbAVC6_MinFreq1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_Hi_LoCutoffRatio3_4
        '
        Me.tbAVC6_Hi_LoCutoffRatio3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_Hi_LoCutoffRatio3_4.Location = New System.Drawing.Point(169, 431)
        Me.tbAVC6_Hi_LoCutoffRatio3_4.Name = "tbAVC6_Hi_LoCutoffRatio3_4"
        Me.tbAVC6_Hi_LoCutoffRatio3_4.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_Hi_LoCutoffRatio3_4.TabIndex = 68
        Me.tbAVC6_Hi_LoCutoffRatio3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_Hi_LoCutoffRatio1_2
        '
        Me.tbAVC6_Hi_LoCutoffRatio1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_Hi_LoCutoffRatio1_2.Location = New System.Drawing.Point(169, 405)
        Me.tbAVC6_Hi_LoCutoffRatio1_2.Name = "tbAVC6_Hi_LoCutoffRatio1_2"
        Me.tbAVC6_Hi_LoCutoffRatio1_2.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_Hi_LoCutoffRatio1_2.TabIndex = 67
        Me.tbAVC6_Hi_LoCutoffRatio1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOff2
        '
        Me.tbAVC6_lfecOff2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_lfecOff2.Location = New System.Drawing.Point(169, 223)
        Me.tbAVC6_lfecOff2.Name = "tbAVC6_lfecOff2"
        Me.tbAVC6_lfecOff2.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_lfecOff2.TabIndex = 39
        Me.tbAVC6_lfecOff2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOff1
        '
        Me.tbAVC6_lfecOff1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_lfecOff1.Location = New System.Drawing.Point(169, 197)
        Me.tbAVC6_lfecOff1.Name = "tbAVC6_lfecOff1"
        Me.tbAVC6_lfecOff1.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_lfecOff1.TabIndex = 38
        Me.tbAVC6_lfecOff1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_ValvePercentToDisableLFEC1SideFlow
        '
        Me.tbAVC6_ValvePercentToDisableLFEC1SideFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_ValvePercentToDisableLFEC1SideFlow.Location = New System.Drawing.Point(169, 171)
        Me.tbAVC6_ValvePercentToDisableLFEC1SideFlow.Name = "tbAVC6_ValvePercentToDisableLFEC1SideFlow"
        Me.tbAVC6_ValvePercentToDisableLFEC1SideFlow.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_ValvePercentToDisableLFEC1SideFlow.TabIndex = 37
        Me.tbAVC6_ValvePercentToDisableLFEC1SideFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_HzToDisableLFEC1SideFlow
        '
        Me.tbAVC6_HzToDisableLFEC1SideFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_HzToDisableLFEC1SideFlow.Location = New System.Drawing.Point(169, 145)
        Me.tbAVC6_HzToDisableLFEC1SideFlow.Name = "tbAVC6_HzToDisableLFEC1SideFlow"
        Me.tbAVC6_HzToDisableLFEC1SideFlow.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_HzToDisableLFEC1SideFlow.TabIndex = 36
        Me.tbAVC6_HzToDisableLFEC1SideFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_LFECCutEnable_3_4
        '
        Me.tbAVC6_LFECCutEnable_3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_LFECCutEnable_3_4.Location = New System.Drawing.Point(169, 119)
        Me.tbAVC6_LFECCutEnable_3_4.Name = "tbAVC6_LFECCutEnable_3_4"
        Me.tbAVC6_LFECCutEnable_3_4.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_LFECCutEnable_3_4.TabIndex = 35
        Me.tbAVC6_LFECCutEnable_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_LFECCutDisable_3_4
        '
        Me.tbAVC6_LFECCutDisable_3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_LFECCutDisable_3_4.Location = New System.Drawing.Point(169, 93)
        Me.tbAVC6_LFECCutDisable_3_4.Name = "tbAVC6_LFECCutDisable_3_4"
        Me.tbAVC6_LFECCutDisable_3_4.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_LFECCutDisable_3_4.TabIndex = 34
        Me.tbAVC6_LFECCutDisable_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_LFECCutEnable_1_2
        '
        Me.tbAVC6_LFECCutEnable_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_LFECCutEnable_1_2.Location = New System.Drawing.Point(169, 67)
        Me.tbAVC6_LFECCutEnable_1_2.Name = "tbAVC6_LFECCutEnable_1_2"
        Me.tbAVC6_LFECCutEnable_1_2.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_LFECCutEnable_1_2.TabIndex = 33
        Me.tbAVC6_LFECCutEnable_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_LFECCutDisable_1_2
        '
        Me.tbAVC6_LFECCutDisable_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_LFECCutDisable_1_2.Location = New System.Drawing.Point(169, 41)
        Me.tbAVC6_LFECCutDisable_1_2.Name = "tbAVC6_LFECCutDisable_1_2"
        Me.tbAVC6_LFECCutDisable_1_2.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_LFECCutDisable_1_2.TabIndex = 32
        Me.tbAVC6_LFECCutDisable_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOn4
        '
        Me.tbAVC6_lfecOn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_lfecOn4.Location = New System.Drawing.Point(169, 379)
        Me.tbAVC6_lfecOn4.Name = "tbAVC6_lfecOn4"
        Me.tbAVC6_lfecOn4.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_lfecOn4.TabIndex = 29
        Me.tbAVC6_lfecOn4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOn3
        '
        Me.tbAVC6_lfecOn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_lfecOn3.Location = New System.Drawing.Point(169, 353)
        Me.tbAVC6_lfecOn3.Name = "tbAVC6_lfecOn3"
        Me.tbAVC6_lfecOn3.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_lfecOn3.TabIndex = 28
        Me.tbAVC6_lfecOn3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOn2
        '
        Me.tbAVC6_lfecOn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_lfecOn2.Location = New System.Drawing.Point(169, 327)
        Me.tbAVC6_lfecOn2.Name = "tbAVC6_lfecOn2"
        Me.tbAVC6_lfecOn2.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_lfecOn2.TabIndex = 27
        Me.tbAVC6_lfecOn2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOn1
        '
        Me.tbAVC6_lfecOn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_lfecOn1.Location = New System.Drawing.Point(169, 301)
        Me.tbAVC6_lfecOn1.Name = "tbAVC6_lfecOn1"
        Me.tbAVC6_lfecOn1.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_lfecOn1.TabIndex = 26
        Me.tbAVC6_lfecOn1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOff4
        '
        Me.tbAVC6_lfecOff4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_lfecOff4.Location = New System.Drawing.Point(169, 275)
        Me.tbAVC6_lfecOff4.Name = "tbAVC6_lfecOff4"
        Me.tbAVC6_lfecOff4.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_lfecOff4.TabIndex = 25
        Me.tbAVC6_lfecOff4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOff3
        '
        Me.tbAVC6_lfecOff3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_lfecOff3.Location = New System.Drawing.Point(169, 249)
        Me.tbAVC6_lfecOff3.Name = "tbAVC6_lfecOff3"
        Me.tbAVC6_lfecOff3.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_lfecOff3.TabIndex = 24
        Me.tbAVC6_lfecOff3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1553
        '
        Me.Label1553.AutoSize = True
        Me.Label1553.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1553.Location = New System.Drawing.Point(98, 486)
        Me.Label1553.Name = "Label1553"
        Me.Label1553.Size = New System.Drawing.Size(72, 13)
        Me.Label1553.TabIndex = 66
        Me.Label1553.Text = "Min Freq 3_4:"
        '
        'Label1554
        '
        Me.Label1554.AutoSize = True
        Me.Label1554.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1554.Location = New System.Drawing.Point(98, 460)
        Me.Label1554.Name = "Label1554"
        Me.Label1554.Size = New System.Drawing.Size(72, 13)
        Me.Label1554.TabIndex = 65
        Me.Label1554.Text = "Min Freq 1_2:"
        '
        'Label1555
        '
        Me.Label1555.AutoSize = True
        Me.Label1555.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1555.Location = New System.Drawing.Point(52, 434)
        Me.Label1555.Name = "Label1555"
        Me.Label1555.Size = New System.Drawing.Size(118, 13)
        Me.Label1555.TabIndex = 64
        Me.Label1555.Text = "Hi_Lo Cutoff Ratio 3_4:"
        '
        'Label1556
        '
        Me.Label1556.AutoSize = True
        Me.Label1556.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1556.Location = New System.Drawing.Point(52, 408)
        Me.Label1556.Name = "Label1556"
        Me.Label1556.Size = New System.Drawing.Size(118, 13)
        Me.Label1556.TabIndex = 63
        Me.Label1556.Text = "Hi_Lo Cutoff Ratio 1_2:"
        '
        'Label1428
        '
        Me.Label1428.AutoSize = True
        Me.Label1428.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1428.Location = New System.Drawing.Point(263, 379)
        Me.Label1428.Name = "Label1428"
        Me.Label1428.Size = New System.Drawing.Size(146, 26)
        Me.Label1428.TabIndex = 62
        Me.Label1428.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz rises above this)"
        '
        'Label1429
        '
        Me.Label1429.AutoSize = True
        Me.Label1429.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1429.Location = New System.Drawing.Point(263, 353)
        Me.Label1429.Name = "Label1429"
        Me.Label1429.Size = New System.Drawing.Size(146, 26)
        Me.Label1429.TabIndex = 61
        Me.Label1429.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz rises above this)"
        '
        'Label1430
        '
        Me.Label1430.AutoSize = True
        Me.Label1430.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1430.Location = New System.Drawing.Point(263, 327)
        Me.Label1430.Name = "Label1430"
    End Sub
End Class
