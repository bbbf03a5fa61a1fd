Partial Class frmAVCPrint
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Me.Label1109.Size = New System.Drawing.Size(66, 13)
        Me.Label1109.TabIndex = 73
        Me.Label1109.Text = "Kp Cal Filter:"
        '
        'Label1110
        '
        Me.Label1110.AutoSize = True
        Me.Label1110.Location = New System.Drawing.Point(90, 236)
        Me.Label1110.Name = "Label1110"
        Me.Label1110.Size = New System.Drawing.Size(104, 13)
        Me.Label1110.TabIndex = 72
        Me.Label1110.Text = "Kp Cal High Integral:"
        '
        'Label1111
        '
        Me.Label1111.AutoSize = True
        Me.Label1111.Location = New System.Drawing.Point(111, 210)
        Me.Label1111.Name = "Label1111"
        Me.Label1111.Size = New System.Drawing.Size(83, 13)
        Me.Label1111.TabIndex = 71
        Me.Label1111.Text = "Kp Cal High Dp:"
        '
        'Label1112
        '
        Me.Label1112.AutoSize = True
        Me.Label1112.Location = New System.Drawing.Point(92, 184)
        Me.Label1112.Name = "Label1112"
        Me.Label1112.Size = New System.Drawing.Size(102, 13)
        Me.Label1112.TabIndex = 70
        Me.Label1112.Text = "Kp Cal Low Integral:"
        '
        'Label1113
        '
        Me.Label1113.AutoSize = True
        Me.Label1113.Location = New System.Drawing.Point(113, 158)
        Me.Label1113.Name = "Label1113"
        Me.Label1113.Size = New System.Drawing.Size(81, 13)
        Me.Label1113.TabIndex = 69
        Me.Label1113.Text = "Kp Cal Low Dp:"
        '
        'Label1114
        '
        Me.Label1114.AutoSize = True
        Me.Label1114.Location = New System.Drawing.Point(132, 132)
        Me.Label1114.Name = "Label1114"
        Me.Label1114.Size = New System.Drawing.Size(62, 13)
        Me.Label1114.TabIndex = 68
        Me.Label1114.Text = "Ki Cal Filter:"
        '
        'Label1115
        '
        Me.Label1115.AutoSize = True
        Me.Label1115.Location = New System.Drawing.Point(94, 106)
        Me.Label1115.Name = "Label1115"
        Me.Label1115.Size = New System.Drawing.Size(100, 13)
        Me.Label1115.TabIndex = 67
        Me.Label1115.Text = "Ki Cal High Integral:"
        '
        'Label1116
        '
        Me.Label1116.AutoSize = True
        Me.Label1116.Location = New System.Drawing.Point(115, 80)
        Me.Label1116.Name = "Label1116"
        Me.Label1116.Size = New System.Drawing.Size(79, 13)
        Me.Label1116.TabIndex = 66
        Me.Label1116.Text = "Ki Cal High Dp:"
        '
        'Label1117
        '
        Me.Label1117.AutoSize = True
        Me.Label1117.Location = New System.Drawing.Point(96, 54)
        Me.Label1117.Name = "Label1117"
        Me.Label1117.Size = New System.Drawing.Size(98, 13)
        Me.Label1117.TabIndex = 65
        Me.Label1117.Text = "Ki Cal Low Integral:"
        '
        'Label1118
        '
        Me.Label1118.AutoSize = True
        Me.Label1118.Location = New System.Drawing.Point(117, 28)
        Me.Label1118.Name = "Label1118"
        Me.Label1118.Size = New System.Drawing.Size(77, 13)
        Me.Label1118.TabIndex = 64
        Me.Label1118.Text = "Ki Cal Low Dp:"
        '
        'gbCfmAlrm
        '
        Me.gbCfmAlrm.BackColor = System.Drawing.SystemColors.Window
        Me.gbCfmAlrm.Controls.Add(Me.tbAVC6_cfmAlrmStatus)
        Me.gbCfmAlrm.Controls.Add(Me.tbAVC6_cfmAlrmEnabled)
        Me.gbCfmAlrm.Controls.Add(Me.tbAVC6_cfmAlrmPolarity)
        Me.gbCfmAlrm.Controls.Add(Me.tbAVC6_cfmAlrmUpperThreshold)
        Me.gbCfmAlrm.Controls.Add(Me.tbAVC6_cfmAlrmLowerThreshold)
        Me.gbCfmAlrm.Controls.Add(Me.tbAVC6_cfmAlrmInDelay)
        Me.gbCfmAlrm.Controls.Add(Me.tbAVC6_cfmAlrmOutDelay)
        Me.gbCfmAlrm.Controls.Add(Me.Label1355)
        Me.gbCfmAlrm.Controls.Add(Me.Label1356)
        Me.gbCfmAlrm.Controls.Add(Me.Label1357)
        Me.gbCfmAlrm.Controls.Add(Me.Label1358)
        Me.gbCfmAlrm.Controls.Add(Me.Label1359)
        Me.gbCfmAlrm.Controls.Add(Me.Label1360)
        Me.gbCfmAlrm.Controls.Add(Me.Label1361)
        Me.gbCfmAlrm.Controls.Add(Me.Label1362)
        Me.gbCfmAlrm.Controls.Add(Me.Label1363)
        Me.gbCfmAlrm.Controls.Add(Me.Label1364)
        Me.gbCfmAlrm.Controls.Add(Me.Label1365)
        Me.gbCfmAlrm.Controls.Add(Me.Label1366)
        Me.gbCfmAlrm.Controls.Add(Me.Label1367)
        Me.gbCfmAlrm.Controls.Add(Me.Label1368)
        Me.gbCfmAlrm.Location = New System.Drawing.Point(125, 96)
        Me.gbCfmAlrm.Name = "gbCfmAlrm"
        Me.gbCfmAlrm.Size = New System.Drawing.Size(543, 218)
        Me.gbCfmAlrm.TabIndex = 8
        Me.gbCfmAlrm.TabStop = False
        Me.gbCfmAlrm.Text = "CFM Alarm"
        Me.gbCfmAlrm.Visible = False
        '
        'tbAVC6_cfmAlrmStatus
        '
        Me.tbAVC6_cfmAlrmStatus.Location = New System.Drawing.Point(199, 175)
        Me.tbAVC6_cfmAlrmStatus.Name = "tbAVC6_cfmAlrmStatus"
        Me.tbAVC6_cfmAlrmStatus.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_cfmAlrmStatus.TabIndex = 43
        Me.tbAVC6_cfmAlrmStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_cfmAlrmEnabled
        '
        Me.tbAVC6_cfmAlrmEnabled.Location = New System.Drawing.Point(199, 149)
        Me.tbAVC6_cfmAlrmEnabled.Name = "tbAVC6_cfmAlrmEnabled"
        Me.tbAVC6_cfmAlrmEnabled.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_cfmAlrmEnabled.TabIndex = 42
        Me.tbAVC6_cfmAlrmEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_cfmAlrmPolarity
        '
        Me.tbAVC6_cfmAlrmPolarity.Location = New System.Drawing.Point(199, 123)
        Me.tbAVC6_cfmAlrmPolarity.Name = "tbAVC6_cfmAlrmPolarity"
        Me.tbAVC6_cfmAlrmPolarity.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_cfmAlrmPolarity.TabIndex = 41
        Me.tbAVC6_cfmAlrmPolarity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_cfmAlrmUpperThreshold
        '
        Me.tbAVC6_cfmAlrmUpperThreshold.Location = New System.Drawing.Point(199, 97)
        Me.tbAVC6_cfmAlrmUpperThreshold.Name = "tbAVC6_cfmAlrmUpperThreshold"
        Me.tbAVC6_cfmAlrmUpperThreshold.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_cfmAlrmUpperThreshold.TabIndex = 40
        Me.tbAVC6_cfmAlrmUpperThreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_cfmAlrmLowerThreshold
        '
        Me.tbAVC6_cfmAlrmLowerThreshold.Location = New System.Drawing.Point(199, 71)
        Me.tbAVC6_cfmAlrmLowerThreshold.Name = "tbAVC6_cfmAlrmLowerThreshold"
        Me.tbAVC6_cfmAlrmLowerThreshold.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_cfmAlrmLowerThreshold.TabIndex = 39
        Me.tbAVC6_cfmAlrmLowerThreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_cfmAlrmInDelay
        '
        Me.tbAVC6_cfmAlrmInDelay.Location = New System.Drawing.Point(199, 45)
        Me.tbAVC6_cfmAlrmInDelay.Name = "tbAVC6_cfmAlrmInDelay"
        Me.tbAVC6_cfmAlrmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_cfmAlrmInDelay.TabIndex = 38
        Me.tbAVC6_cfmAlrmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_cfmAlrmOutDelay
        '
        Me.tbAVC6_cfmAlrmOutDelay.Location = New System.Drawing.Point(199, 19)
        Me.tbAVC6_cfmAlrmOutDelay.Name = "tbAVC6_cfmAlrmOutDelay"
        Me.tbAVC6_cfmAlrmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_cfmAlrmOutDelay.TabIndex = 37
        Me.tbAVC6_cfmAlrmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1355
        '
        Me.Label1355.AutoSize = True
        Me.Label1355.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1355.Location = New System.Drawing.Point(305, 178)
        Me.Label1355.Name = "Label1355"
        Me.Label1355.Size = New System.Drawing.Size(206, 13)
        Me.Label1355.TabIndex = 36
        Me.Label1355.Text = "(If the controller is currently in alarm status)"
        '
        'Label1356
        '
        Me.Label1356.AutoSize = True
        Me.Label1356.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1356.Location = New System.Drawing.Point(305, 152)
        Me.Label1356.Name = "Label1356"
        Me.Label1356.Size = New System.Drawing.Size(106, 13)
        Me.Label1356.TabIndex = 35
        Me.Label1356.Text = "(1 if enabled, 0 if not)"
        '
        'Label1357
        '
        Me.Label1357.AutoSize = True
        Me.Label1357.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1357.Location = New System.Drawing.Point(305, 126)
        Me.Label1357.Name = "Label1357"
        Me.Label1357.Size = New System.Drawing.Size(105, 13)
        Me.Label1357.TabIndex = 34
        Me.Label1357.Text = "(Polarity of the alarm)"
        '
        'Label1358
        '
        Me.Label1358.AutoSize = True
        Me.Label1358.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1358.Location = New System.Drawing.Point(305, 100)
        Me.Label1358.Name = "Label1358"
        Me.Label1358.Size = New System.Drawing.Size(128, 13)
        Me.Label1358.TabIndex = 33
        Me.Label1358.Text = "(Alarm triggers above this)"
        '
        'Label1359
        '
        Me.Label1359.AutoSize = True
        Me.Label1359.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1359.Location = New System.Drawing.Point(305, 74)
        Me.Label1359.Name = "Label1359"
        Me.Label1359.Size = New System.Drawing.Size(126, 13)
        Me.Label1359.TabIndex = 32
        Me.Label1359.Text = "(Alarm triggers below this)"
        '
        'Label1360
        '
        Me.Label1360.AutoSize = True
        Me.Label1360.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1360.Location = New System.Drawing.Point(305, 48)
        Me.Label1360.Name = "Label1360"
        Me.Label1360.Size = New System.Drawing.Size(135, 13)
        Me.Label1360.TabIndex = 31
        Me.Label1360.Text = "(Delay before alarm begins)"
        '
        'Label1361
        '
        Me.Label1361.AutoSize = True
        Me.Label1361.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1361.Location = New System.Drawing.Point(305, 22)
        Me.Label1361.Name = "Label1361"
        Me.Label1361.Size = New System.Drawing.Size(129, 13)
        Me.Label1361.TabIndex = 30
        Me.Label1361.Text = "(Delay before alarm stops)"
        '
        'Label1362
        '
        Me.Label1362.AutoSize = True
        Me.Label1362.Location = New System.Drawing.Point(124, 178)
        Me.Label1362.Name = "Label1362"
        Me.Label1362.Size = New System.Drawing.Size(69, 13)
        Me.Label1362.TabIndex = 29
        Me.Label1362.Text = "Alarm Status:"
        '
        'Label1363
        '
        Me.Label1363.AutoSize = True
        Me.Label1363.Location = New System.Drawing.Point(115, 152)
        Me.Label1363.Name = "Label1363"
        Me.Label1363.Size = New System.Drawing.Size(78, 13)
        Me.Label1363.TabIndex = 28
        Me.Label1363.Text = "Alarm Enabled:"
        '
        'Label1364
        '
        Me.Label1364.AutoSize = True
        Me.Label1364.Location = New System.Drawing.Point(120, 126)
        Me.Label1364.Name = "Label1364"
        Me.Label1364.Size = New System.Drawing.Size(73, 13)
        Me.Label1364.TabIndex = 27
        Me.Label1364.Text = "Alarm Polarity:"
        '
        'Label1365
        '
        Me.Label1365.AutoSize = True
        Me.Label1365.Location = New System.Drawing.Point(75, 100)
        Me.Label1365.Name = "Label1365"
        Me.Label1365.Size = New System.Drawing.Size(118, 13)
        Me.Label1365.TabIndex = 26
        Me.Label1365.Text = "Alarm Upper Threshold:"
        '
        'Label1366
        '
        Me.Label1366.AutoSize = True
        Me.Label1366.Location = New System.Drawing.Point(75, 74)
        Me.Label1366.Name = "Label1366"
        Me.Label1366.Size = New System.Drawing.Size(118, 13)
        Me.Label1366.TabIndex = 25
        Me.Label1366.Text = "Alarm Lower Threshold:"
        '
        'Label1367
        '
        Me.Label1367.AutoSize = True
        Me.Label1367.Location = New System.Drawing.Point(118, 48)
        Me.Label1367.Name = "Label1367"
        Me.Label1367.Size = New System.Drawing.Size(75, 13)
        Me.Label1367.TabIndex = 24
        Me.Label1367.Text = "Alarm InDelay:"
        '
        'Label1368
        '
        Me.Label1368.AutoSize = True
        Me.Label1368.Location = New System.Drawing.Point(110, 22)
        Me.Label1368.Name = "Label1368"
        Me.Label1368.Size = New System.Drawing.Size(83, 13)
        Me.Label1368.TabIndex = 23
        Me.Label1368.Text = "Alarm OutDelay:"
        '
        'gbDevAlrm
        '
        Me.gbDevAlrm.BackColor = System.Drawing.SystemColors.Window
        Me.gbDevAlrm.Controls.Add(Me.Label1369)
        Me.gbDevAlrm.Controls.Add(Me.Label1370)
        Me.gbDevAlrm.Controls.Add(Me.Label1371)
        Me.gbDevAlrm.Controls.Add(Me.Label1372)
        Me.gbDevAlrm.Controls.Add(Me.Label1373)
        Me.gbDevAlrm.Controls.Add(Me.Label1374)
        Me.gbDevAlrm.Controls.Add(Me.Label1375)
        Me.gbDevAlrm.Controls.Add(Me.tbAVC6_devAlrmStatus)
        Me.gbDevAlrm.Controls.Add(Me.tbAVC6_devAlrmEnabled)
        Me.gbDevAlrm.Controls.Add(Me.tbAVC6_devAlrmPolarity)
        Me.gbDevAlrm.Controls.Add(Me.tbAVC6_devAlrmUpperThreshold)
        Me.gbDevAlrm.Controls.Add(Me.tbAVC6_devAlrmLowerThreshold)
        Me.gbDevAlrm.Controls.Add(Me.tbAVC6_devAlrmInDelay)
        Me.gbDevAlrm.Controls.Add(Me.tbAVC6_devAlrmOutDelay)
        Me.gbDevAlrm.Controls.Add(Me.Label1376)
        Me.gbDevAlrm.Controls.Add(Me.Label1377)
        Me.gbDevAlrm.Controls.Add(Me.Label1378)
        Me.gbDevAlrm.Controls.Add(Me.Label1379)
        Me.gbDevAlrm.Controls.Add(Me.Label1380)
        Me.gbDevAlrm.Controls.Add(Me.Label1381)
        Me.gbDevAlrm.Controls.Add(Me.Label1382)
        Me.gbDevAlrm.Location = New System.Drawing.Point(125, 96)
        Me.gbDevAlrm.Name = "gbDevAlrm"
        Me.gbDevAlrm.Size = New System.Drawing.Size(543, 217)
        Me.gbDevAlrm.TabIndex = 8
        Me.gbDevAlrm.TabStop = False
        Me.gbDevAlrm.Text = "Deviation Alarm"
        Me.gbDevAlrm.Visible = False
        '
        'Label1369
        '
        Me.Label1369.AutoSize = True
        Me.Label1369.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1369.Location = New System.Drawing.Point(305, 178)
        Me.Label1369.Name = "Label1369"
        Me.Label1369.Size = New System.Drawing.Size(206, 13)
        Me.Label1369.TabIndex = 50
        Me.Label1369.Text = "(If the controller is currently in alarm status)"
        '
        'Label1370
        '
        Me.Label1370.AutoSize = True
        Me.Label1370.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1370.Location = New System.Drawing.Point(305, 152)
        Me.Label1370.Name = "Label1370"
        Me.Label1370.Size = New System.Drawing.Size(106, 13)
        Me.Label1370.TabIndex = 49
        Me.Label1370.Text = "(1 if enabled, 0 if not)"
        '
        'Label1371
        '
        Me.Label1371.AutoSize = True
        Me.Label1371.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1371.Location = New System.Drawing.Point(305, 126)
        Me.Label1371.Name = "Label1371"
        Me.Label1371.Size = New System.Drawing.Size(105, 13)
        Me.Label1371.TabIndex = 48
        Me.Label1371.Text = "(Polarity of the alarm)"
        '
        'Label1372
        '
        Me.Label1372.AutoSize = True
        Me.Label1372.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1372.Location = New System.Drawing.Point(305, 100)
        Me.Label1372.Name = "Label1372"
        Me.Label1372.Size = New System.Drawing.Size(128, 13)
        Me.Label1372.TabIndex = 47
        Me.Label1372.Text = "(Alarm triggers above this)"
        '
        'Label1373
        '
        Me.Label1373.AutoSize = True
        Me.Label1373.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1373.Location = New System.Drawing.Point(305, 74)
        Me.Label1373.Name = "Label1373"
        Me.Label1373.Size = New System.Drawing.Size(126, 13)
        Me.Label1373.TabIndex = 46
        Me.Label1373.Text = "(Alarm triggers below this)"
        '
        'Label1374
        '
        Me.Label1374.AutoSize = True
        Me.Label1374.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1374.Location = New System.Drawing.Point(305, 48)
        Me.Label1374.Name = "Label1374"
        Me.Label1374.Size = New System.Drawing.Size(135, 13)
        Me.Label1374.TabIndex = 45
        Me.Label1374.Text = "(Delay before alarm begins)"
        '
        'Label1375
        '
        Me.Label1375.AutoSize = True
        Me.Label1375.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1375.Location = New System.Drawing.Point(305, 22)
        Me.Label1375.Name = "Label1375"
        Me.Label1375.Size = New System.Drawing.Size(129, 13)
        Me.Label1375.TabIndex = 44
        Me.Label1375.Text = "(Delay before alarm stops)"
        '
        'tbAVC6_devAlrmStatus
        '
        Me.tbAVC6_devAlrmStatus.Location = New System.Drawing.Point(199, 175)
        Me.tbAVC6_devAlrmStatus.Name = "tbAVC6_devAlrmStatus"
        Me.tbAVC6_devAlrmStatus.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_devAlrmStatus.TabIndex = 43
        Me.tbAVC6_devAlrmStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_devAlrmEnabled
        '
        Me.tbAVC6_devAlrmEnabled.Location = New System.Drawing.Point(199, 149)
        Me.tbAVC6_devAlrmEnabled.Name = "tbAVC6_devAlrmEnabled"
        Me.tbAVC6_devAlrmEnabled.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_devAlrmEnabled.TabIndex = 42
        Me.tbAVC6_devAlrmEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_devAlrmPolarity
        '
        Me.tbAVC6_devAlrmPolarity.Location = New System.Drawing.Point(199, 123)
        Me.tbAVC6_devAlrmPolarity.Name = "tbAVC6_devAlrmPolarity"
        Me.tbAVC6_devAlrmPolarity.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_devAlrmPolarity.TabIndex = 41
        Me.tbAVC6_devAlrmPolarity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_devAlrmUpperThreshold
        '
        Me.tbAVC6_devAlrmUpperThreshold.Location = New System.Drawing.Point(199, 97)
        Me.tbAVC6_devAlrmUpperThreshold.Name = "tbAVC6_devAlrmUpperThreshold"
        Me.tbAVC6_devAlrmUpperThreshold.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_devAlrmUpperThreshold.TabIndex = 40
        Me.tbAVC6_devAlrmUpperThreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_devAlrmLowerThreshold
        '
        Me.tbAVC6_devAlrmLowerThreshold.Location = New System.Drawing.Point(199, 71)
        Me.tbAVC6_devAlrmLowerThreshold.Name = "tbAVC6_devAlrmLowerThreshold"
        Me.tbAVC6_devAlrmLowerThreshold.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_devAlrmLowerThreshold.TabIndex = 39
        Me.tbAVC6_devAlrmLowerThreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_devAlrmInDelay
        '
        Me.tbAVC6_devAlrmInDelay.Location = New System.Drawing.Point(199, 45)
        Me.tbAVC6_devAlrmInDelay.Name = "tbAVC6_devAlrmInDelay"
        Me.tbAVC6_devAlrmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_devAlrmInDelay.TabIndex = 38
        Me.tbAVC6_devAlrmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_devAlrmOutDelay
        '
        Me.tbAVC6_devAlrmOutDelay.Location = New System.Drawing.Point(199, 19)
        Me.tbAVC6_devAlrmOutDelay.Name = "tbAVC6_devAlrmOutDelay"
        Me.tbAVC6_devAlrmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_devAlrmOutDelay.TabIndex = 37
        Me.tbAVC6_devAlrmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1376
        '
        Me.Label1376.AutoSize = True
        Me.Label1376.Location = New System.Drawing.Point(124, 178)
        Me.Label1376.Name = "Label1376"
        Me.Label1376.Size = New System.Drawing.Size(69, 13)
        Me.Label1376.TabIndex = 36
        Me.Label1376.Text = "Alarm Status:"
        '
        'Label1377
        '
        Me.Label1377.AutoSize = True
        Me.Label1377.Location = New System.Drawing.Point(115, 152)
        Me.Label1377.Name = "Label1377"
        Me.Label1377.Size = New System.Drawing.Size(78, 13)
        Me.Label1377.TabIndex = 35
        Me.Label1377.Text = "Alarm Enabled:"
        '
        'Label1378
        '
        Me.Label1378.AutoSize = True
        Me.Label1378.Location = New System.Drawing.Point(120, 126)
        Me.Label1378.Name = "Label1378"
        Me.Label1378.Size = New System.Drawing.Size(73, 13)
        Me.Label1378.TabIndex = 34
        Me.Label1378.Text = "Alarm Polarity:"
        '
        'Label1379
        '
        Me.Label1379.AutoSize = True
        Me.Label1379.Location = New System.Drawing.Point(75, 100)
        Me.Label1379.Name = "Label1379"
        Me.Label1379.Size = New System.Drawing.Size(118, 13)
        Me.Label1379.TabIndex = 33
        Me.Label1379.Text = "Alarm Upper Threshold:"
        '
        'Label1380
        '
        Me.Label1380.AutoSize = True
        Me.Label1380.Location = New System.Drawing.Point(75, 74)
        Me.Label1380.Name = "Label1380"
        Me.Label1380.Size = New System.Drawing.Size(118, 13)
        Me.Label1380.TabIndex = 32
        Me.Label1380.Text = "Alarm Lower Threshold:"
        '
        'Label1381
        '
        Me.Label1381.AutoSize = True
        Me.Label1381.Location = New System.Drawing.Point(118, 48)
        Me.Label1381.Name = "Label1381"
        Me.Label1381.Size = New System.Drawing.Size(75, 13)
        Me.Label1381.TabIndex = 31
        Me.Label1381.Text = "Alarm InDelay:"
        '
        'Label1382
        '
        Me.Label1382.AutoSize = True
        Me.Label1382.Location = New System.Drawing.Point(110, 22)
        Me.Label1382.Name = "Label1382"
        Me.Label1382.Size = New System.Drawing.Size(83, 13)
        Me.Label1382.TabIndex = 30
        Me.Label1382.Text = "Alarm OutDelay:"
        '
        'gbEnrgConsAlrm
        '
        Me.gbEnrgConsAlrm.BackColor = System.Drawing.SystemColors.Window
        Me.gbEnrgConsAlrm.Controls.Add(Me.tbAVC6_EnrgConsAlrmOutDelay)
        Me.gbEnrgConsAlrm.Controls.Add(Me.tbAVC6_EnrgConsAlrmInDelay)
        Me.gbEnrgConsAlrm.Controls.Add(Me.tbAVC6_EnrgConsAlrmSashMaxOpenTrigger)
        Me.gbEnrgConsAlrm.Controls.Add(Me.tbAVC6_EnrgConsAlrmPresenceDetectedState)
        Me.gbEnrgConsAlrm.Controls.Add(Me.tbAVC6_EnrgConsAlrmSensorDigitalInput)
        Me.gbEnrgConsAlrm.Controls.Add(Me.tbAVC6_EnrgConsAlrmEnabled)
        Me.gbEnrgConsAlrm.Controls.Add(Me.tbAVC6_EnrgConsAlrmState)
        Me.gbEnrgConsAlrm.Controls.Add(Me.Label1383)
        Me.gbEnrgConsAlrm.Controls.Add(Me.Label1384)
        Me.gbEnrgConsAlrm.Controls.Add(Me.Label1385)
        Me.gbEnrgConsAlrm.Controls.Add(Me.Label1386)
        Me.gbEnrgConsAlrm.Controls.Add(Me.Label1387)
        Me.gbEnrgConsAlrm.Controls.Add(Me.Label1388)
        Me.gbEnrgConsAlrm.Controls.Add(Me.Label1389)
        Me.gbEnrgConsAlrm.Controls.Add(Me.Label1390)
        Me.gbEnrgConsAlrm.Controls.Add(Me.Label1391)
        Me.gbEnrgConsAlrm.Controls.Add(Me.Label1392)
        Me.gbEnrgConsAlrm.Controls.Add(Me.Label1393)
        Me.gbEnrgConsAlrm.Controls.Add(Me.Label1394)
        Me.gbEnrgConsAlrm.Controls.Add(Me.Label1395)
        Me.gbEnrgConsAlrm.Controls.Add(Me.Label1396)
        Me.gbEnrgConsAlrm.Location = New System.Drawing.Point(125, 96)
        Me.gbEnrgConsAlrm.Name = "gbEnrgConsAlrm"
        Me.gbEnrgConsAlrm.Size = New System.Drawing.Size(543, 218)
        Me.gbEnrgConsAlrm.TabIndex = 8
        Me.gbEnrgConsAlrm.TabStop = False
        Me.gbEnrgConsAlrm.Text = "Energy Conservation Alarm"
        Me.gbEnrgConsAlrm.Visible = False
        '
        'tbAVC6_EnrgConsAlrmOutDelay
        '
        Me.tbAVC6_EnrgConsAlrmOutDelay.Location = New System.Drawing.Point(199, 175)
        Me.tbAVC6_EnrgConsAlrmOutDelay.Name = "tbAVC6_EnrgConsAlrmOutDelay"
        Me.tbAVC6_EnrgConsAlrmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_EnrgConsAlrmOutDelay.TabIndex = 64
        Me.tbAVC6_EnrgConsAlrmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_EnrgConsAlrmInDelay
        '
        Me.tbAVC6_EnrgConsAlrmInDelay.Location = New System.Drawing.Point(199, 149)
        Me.tbAVC6_EnrgConsAlrmInDelay.Name = "tbAVC6_EnrgConsAlrmInDelay"
        Me.tbAVC6_EnrgConsAlrmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_EnrgConsAlrmInDelay.TabIndex = 63
        Me.tbAVC6_EnrgConsAlrmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_EnrgConsAlrmSashMaxOpenTrigger
        '
        Me.tbAVC6_EnrgConsAlrmSashMaxOpenTrigger.Location = New System.Drawing.Point(199, 123)
        Me.tbAVC6_EnrgConsAlrmSashMaxOpenTrigger.Name = "tbAVC6_EnrgConsAlrmSashMaxOpenTrigger"
        Me.tbAVC6_EnrgConsAlrmSashMaxOpenTrigger.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_EnrgConsAlrmSashMaxOpenTrigger.TabIndex = 62
        Me.tbAVC6_EnrgConsAlrmSashMaxOpenTrigger.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_EnrgConsAlrmPresenceDetectedState
        '
        Me.tbAVC6_EnrgConsAlrmPresenceDetectedState.Location = New System.Drawing.Point(199, 97)
        Me.tbAVC6_EnrgConsAlrmPresenceDetectedState.Name = "tbAVC6_EnrgConsAlrmPresenceDetectedState"
        Me.tbAVC6_EnrgConsAlrmPresenceDetectedState.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_EnrgConsAlrmPresenceDetectedState.TabIndex = 61
        Me.tbAVC6_EnrgConsAlrmPresenceDetectedState.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_EnrgConsAlrmSensorDigitalInput
        '
        Me.tbAVC6_EnrgConsAlrmSensorDigitalInput.Location = New System.Drawing.Point(199, 71)
        Me.tbAVC6_EnrgConsAlrmSensorDigitalInput.Name = "tbAVC6_EnrgConsAlrmSensorDigitalInput"
        Me.tbAVC6_EnrgConsAlrmSensorDigitalInput.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_EnrgConsAlrmSensorDigitalInput.TabIndex = 60
        Me.tbAVC6_EnrgConsAlrmSensorDigitalInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_EnrgConsAlrmEnabled
        '
        Me.tbAVC6_EnrgConsAlrmEnabled.Location = New System.Drawing.Point(199, 45)
        Me.tbAVC6_EnrgConsAlrmEnabled.Name = "tbAVC6_EnrgConsAlrmEnabled"
        Me.tbAVC6_EnrgConsAlrmEnabled.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_EnrgConsAlrmEnabled.TabIndex = 59
        Me.tbAVC6_EnrgConsAlrmEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_EnrgConsAlrmState
        '
        Me.tbAVC6_EnrgConsAlrmState.Location = New System.Drawing.Point(199, 19)
        Me.tbAVC6_EnrgConsAlrmState.Name = "tbAVC6_EnrgConsAlrmState"
        Me.tbAVC6_EnrgConsAlrmState.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_EnrgConsAlrmState.TabIndex = 58
        Me.tbAVC6_EnrgConsAlrmState.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1383
        '
        Me.Label1383.AutoSize = True
        Me.Label1383.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1383.Location = New System.Drawing.Point(305, 178)
        Me.Label1383.Name = "Label1383"
        Me.Label1383.Size = New System.Drawing.Size(129, 13)
        Me.Label1383.TabIndex = 57
        Me.Label1383.Text = "(Delay before alarm stops)"
        '
        'Label1384
        '
        Me.Label1384.AutoSize = True
        Me.Label1384.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1384.Location = New System.Drawing.Point(305, 152)
        Me.Label1384.Name = "Label1384"
        Me.Label1384.Size = New System.Drawing.Size(135, 13)
        Me.Label1384.TabIndex = 56
        Me.Label1384.Text = "(Delay before alarm begins)"
        '
        'Label1385
        '
        Me.Label1385.AutoSize = True
        Me.Label1385.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1385.Location = New System.Drawing.Point(305, 126)
        Me.Label1385.Name = "Label1385"
        Me.Label1385.Size = New System.Drawing.Size(148, 13)
        Me.Label1385.TabIndex = 55
        Me.Label1385.Text = "(Sash position to trigger alarm)"
        '
        'Label1386
        '
        Me.Label1386.AutoSize = True
        Me.Label1386.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1386.Location = New System.Drawing.Point(305, 100)
        Me.Label1386.Name = "Label1386"
        Me.Label1386.Size = New System.Drawing.Size(120, 13)
        Me.Label1386.TabIndex = 54
        Me.Label1386.Text = "(If the alarm is detected)"
        '
        'Label1387
        '
        Me.Label1387.AutoSize = True
        Me.Label1387.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1387.Location = New System.Drawing.Point(305, 74)
        Me.Label1387.Name = "Label1387"
        Me.Label1387.Size = New System.Drawing.Size(163, 13)
        Me.Label1387.TabIndex = 53
        Me.Label1387.Text = "(If the alarm sensor is connected)"
        '
        'Label1388
        '
        Me.Label1388.AutoSize = True
        Me.Label1388.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1388.Location = New System.Drawing.Point(305, 48)
        Me.Label1388.Name = "Label1388"
        Me.Label1388.Size = New System.Drawing.Size(106, 13)
        Me.Label1388.TabIndex = 52
        Me.Label1388.Text = "(1 if enabled, 0 if not)"
        '
        'Label1389
        '
        Me.Label1389.AutoSize = True
        Me.Label1389.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1389.Location = New System.Drawing.Point(305, 22)
        Me.Label1389.Name = "Label1389"
        Me.Label1389.Size = New System.Drawing.Size(67, 13)
        Me.Label1389.TabIndex = 51
        Me.Label1389.Text = "(Alarm State)"
        '
        'Label1390
        '
        Me.Label1390.AutoSize = True
        Me.Label1390.Location = New System.Drawing.Point(116, 178)
        Me.Label1390.Name = "Label1390"
        Me.Label1390.Size = New System.Drawing.Size(83, 13)
        Me.Label1390.TabIndex = 50
        Me.Label1390.Text = "Alarm OutDelay:"
        '
        'Label1391
        '
        Me.Label1391.AutoSize = True
        Me.Label1391.Location = New System.Drawing.Point(121, 48)
        Me.Label1391.Name = "Label1391"
        Me.Label1391.Size = New System.Drawing.Size(78, 13)
        Me.Label1391.TabIndex = 49
        Me.Label1391.Text = "Alarm Enabled:"
        '
        'Label1392
        '
        Me.Label1392.AutoSize = True
        Me.Label1392.Location = New System.Drawing.Point(48, 126)
        Me.Label1392.Name = "Label1392"
        Me.Label1392.Size = New System.Drawing.Size(151, 13)
        Me.Label1392.TabIndex = 48
        Me.Label1392.Text = "Alarm Sash Max Open Trigger:"
        '
        'Label1393
        '
        Me.Label1393.AutoSize = True
        Me.Label1393.Location = New System.Drawing.Point(40, 100)
        Me.Label1393.Name = "Label1393"
        Me.Label1393.Size = New System.Drawing.Size(159, 13)
        Me.Label1393.TabIndex = 47
        Me.Label1393.Text = "Alarm Presence Detected State:"
        '
        'Label1394
        '
        Me.Label1394.AutoSize = True
        Me.Label1394.Location = New System.Drawing.Point(68, 74)
        Me.Label1394.Name = "Label1394"
        Me.Label1394.Size = New System.Drawing.Size(131, 13)
        Me.Label1394.TabIndex = 46
        Me.Label1394.Text = "Alarm Sensor Digital Input:"
        '
        'Label1395
        '
        Me.Label1395.AutoSize = True
        Me.Label1395.Location = New System.Drawing.Point(124, 152)
        Me.Label1395.Name = "Label1395"
        Me.Label1395.Size = New System.Drawing.Size(75, 13)
        Me.Label1395.TabIndex = 45
        Me.Label1395.Text = "Alarm InDelay:"
        '
        'Label1396
        '
        Me.Label1396.AutoSize = True
        Me.Label1396.Location = New System.Drawing.Point(135, 22)
        Me.Label1396.Name = "Label1396"
        Me.Label1396.Size = New System.Drawing.Size(64, 13)
        Me.Label1396.TabIndex = 44
        Me.Label1396.Text = "Alarm State:"
        '
        'gbSashDef
        '
        Me.gbSashDef.BackColor = System.Drawing.SystemColors.Window
        Me.gbSashDef.Controls.Add(Me.lblAVC6_MaxHorzSashHeightUnits)
        Me.gbSashDef.Controls.Add(Me.lblAVC6_MaxHorzSashWidthUnits)
        Me.gbSashDef.Controls.Add(Me.lblAVC6_BypassSlotHeightUnits)
        Me.gbSashDef.Controls.Add(Me.lblAVC6_AirfoilSlotHeightUnits)
        Me.gbSashDef.Controls.Add(Me.lblAVC6_MaxVertSashHeightUnits)
        Me.gbSashDef.Controls.Add(Me.lblAVC6_MaxVertSashWidthUnits)
        Me.gbSashDef.Controls.Add(Me.Label1605)
        Me.gbSashDef.Controls.Add(Me.tbAVC6_sashDefVertSashSensors)
        Me.gbSashDef.Controls.Add(Me.Label1606)
        Me.gbSashDef.Controls.Add(Me.Label1397)
        Me.gbSashDef.Controls.Add(Me.tbAVC6_avSet3_oosVolCtrlStpt)
        Me.gbSashDef.Controls.Add(Me.Label1398)
        Me.gbSashDef.Controls.Add(Me.Label1399)
        Me.gbSashDef.Controls.Add(Me.tbAVC6_avSet2_oosMinSashPercent)
        Me.gbSashDef.Controls.Add(Me.Label1400)
        Me.gbSashDef.Controls.Add(Me.Label1401)
        Me.gbSashDef.Controls.Add(Me.Label1402)
        Me.gbSashDef.Controls.Add(Me.Label1403)
        Me.gbSashDef.Controls.Add(Me.Label1404)
        Me.gbSashDef.Controls.Add(Me.Label1405)
        Me.gbSashDef.Controls.Add(Me.Label1406)
        Me.gbSashDef.Controls.Add(Me.Label1407)
        Me.gbSashDef.Controls.Add(Me.Label1408)
        Me.gbSashDef.Controls.Add(Me.Label1409)
        Me.gbSashDef.Controls.Add(Me.Label1410)
        Me.gbSashDef.Controls.Add(Me.Label1411)
        Me.gbSashDef.Controls.Add(Me.Label1412)
        Me.gbSashDef.Controls.Add(Me.Label1413)
        Me.gbSashDef.Controls.Add(Me.Label1414)
        Me.gbSashDef.Controls.Add(Me.tbAVC6_sashDefMinHorzOpenRaw)
        Me.gbSashDef.Controls.Add(Me.tbAVC6_sashDefMaxHorzOpenRaw)
        Me.gbSashDef.Controls.Add(Me.tbAVC6_sashDefMinVertOpenRaw)
        Me.gbSashDef.Controls.Add(Me.tbAVC6_sashDefMaxVertOpenRaw)
        Me.gbSashDef.Controls.Add(Me.tbAVC6_sashDefSashSensorFaultEnable)
        Me.gbSashDef.Controls.Add(Me.tbAVC6_sashDefFvOpenAreaAdjust)
        Me.gbSashDef.Controls.Add(Me.tbAVC6_sashDefSashMode)
        Me.gbSashDef.Controls.Add(Me.tbAVC6_sashDefMaxHorzHeightFt)
        Me.gbSashDef.Controls.Add(Me.tbAVC6_sashDefMaxHorzWidthFt)
        Me.gbSashDef.Controls.Add(Me.tbAVC6_sashDefBypassSlotHeightFt)
        Me.gbSashDef.Controls.Add(Me.tbAVC6_sashDefAirFoilSlotHeightFt)
        Me.gbSashDef.Controls.Add(Me.tbAVC6_sashDefMaxVertHeightFt)
        Me.gbSashDef.Controls.Add(Me.tbAVC6_sashDefMaxVertWidthFt)
        Me.gbSashDef.Controls.Add(Me.Label1415)
        Me.gbSashDef.Controls.Add(Me.Label1416)
        Me.gbSashDef.Controls.Add(Me.Label1417)
        Me.gbSashDef.Controls.Add(Me.Label1418)
        Me.gbSashDef.Controls.Add(Me.Label1419)
        Me.gbSashDef.Controls.Add(Me.Label1420)
        Me.gbSashDef.Controls.Add(Me.Label1421)
        Me.gbSashDef.Controls.Add(Me.Label1422)
        Me.gbSashDef.Controls.Add(Me.Label1423)
        Me.gbSashDef.Controls.Add(Me.Label1424)
        Me.gbSashDef.Controls.Add(Me.Label1425)
        Me.gbSashDef.Controls.Add(Me.Label1426)
        Me.gbSashDef.Controls.Add(Me.Label1427)
        Me.gbSashDef.Location = New System.Drawing.Point(125, 96)
        Me.gbSashDef.Name = "gbSashDef"
        Me.gbSashDef.Size = New System.Drawing.Size(543, 483)
        Me.gbSashDef.TabIndex = 8
        Me.gbSashDef.TabStop = False
        Me.gbSashDef.Text = "Sashes"
        Me.gbSashDef.Visible = False
        '
        'lblAVC6_MaxHorzSashHeightUnits
        '
        Me.lblAVC6_MaxHorzSashHeightUnits.AutoSize = True
        Me.lblAVC6_MaxHorzSashHeightUnits.Location = New System.Drawing.Point(306, 183)
        Me.lblAVC6_MaxHorzSashHeightUnits.Name = "lblAVC6_MaxHorzSashHeightUnits"
        Me.lblAVC6_MaxHorzSashHeightUnits.Size = New System.Drawing.Size(18, 13)
        Me.lblAVC6_MaxHorzSashHeightUnits.TabIndex = 108
        Me.lblAVC6_MaxHorzSashHeightUnits.Text = "in."
        '
        'lblAVC6_MaxHorzSashWidthUnits
        '
        Me.lblAVC6_MaxHorzSashWidthUnits.AutoSize = True
        Me.lblAVC6_MaxHorzSashWidthUnits.Location = New System.Drawing.Point(306, 158)
        Me.lblAVC6_MaxHorzSashWidthUnits.Name = "lblAVC6_MaxHorzSashWidthUnits"
        Me.lblAVC6_MaxHorzSashWidthUnits.Size = New System.Drawing.Size(18, 13)
        Me.lblAVC6_MaxHorzSashWidthUnits.TabIndex = 107
        Me.lblAVC6_MaxHorzSashWidthUnits.Text = "in."
        '
        'lblAVC6_BypassSlotHeightUnits
        '
        Me.lblAVC6_BypassSlotHeightUnits.AutoSize = True
        Me.lblAVC6_BypassSlotHeightUnits.Location = New System.Drawing.Point(306, 132)
        Me.lblAVC6_BypassSlotHeightUnits.Name = "lblAVC6_BypassSlotHeightUnits"
        Me.lblAVC6_BypassSlotHeightUnits.Size = New System.Drawing.Size(18, 13)
        Me.lblAVC6_BypassSlotHeightUnits.TabIndex = 106
        Me.lblAVC6_BypassSlotHeightUnits.Text = "in."
        '
        'lblAVC6_AirfoilSlotHeightUnits
        '
        Me.lblAVC6_AirfoilSlotHeightUnits.AutoSize = True
        Me.lblAVC6_AirfoilSlotHeightUnits.Location = New System.Drawing.Point(306, 107)
        Me.lblAVC6_AirfoilSlotHeightUnits.Name = "lblAVC6_AirfoilSlotHeightUnits"
        Me.lblAVC6_AirfoilSlotHeightUnits.Size = New System.Drawing.Size(18, 13)
        Me.lblAVC6_AirfoilSlotHeightUnits.TabIndex = 105
        Me.lblAVC6_AirfoilSlotHeightUnits.Text = "in."
        '
        'lblAVC6_MaxVertSashHeightUnits
        '
        Me.lblAVC6_MaxVertSashHeightUnits.AutoSize = True
        Me.lblAVC6_MaxVertSashHeightUnits.Location = New System.Drawing.Point(306, 81)
        Me.lblAVC6_MaxVertSashHeightUnits.Name = "lblAVC6_MaxVertSashHeightUnits"
        Me.lblAVC6_MaxVertSashHeightUnits.Size = New System.Drawing.Size(18, 13)
        Me.lblAVC6_MaxVertSashHeightUnits.TabIndex = 104
        Me.lblAVC6_MaxVertSashHeightUnits.Text = "in."
        '
        'lblAVC6_MaxVertSashWidthUnits
        '
        Me.lblAVC6_MaxVertSashWidthUnits.AutoSize = True
        Me.lblAVC6_MaxVertSashWidthUnits.Location = New System.Drawing.Point(306, 56)
        Me.lblAVC6_MaxVertSashWidthUnits.Name = "lblAVC6_MaxVertSashWidthUnits"
        Me.lblAVC6_MaxVertSashWidthUnits.Size = New System.Drawing.Size(18, 13)
        Me.lblAVC6_MaxVertSashWidthUnits.TabIndex = 103
        Me.lblAVC6_MaxVertSashWidthUnits.Text = "in."
        '
        'Label1605
        '
        Me.Label1605.AutoSize = True
        Me.Label1605.BackColor = System.Drawing.SystemColors.Window
        Me.Label1605.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1605.Location = New System.Drawing.Point(330, 389)
        Me.Label1605.Name = "Label1605"
        Me.Label1605.Size = New System.Drawing.Size(168, 13)
        Me.Label1605.TabIndex = 102
        Me.Label1605.Text = "(Number of Vertical Sash Sensors)"
        '
        'tbAVC6_sashDefVertSashSensors
        '
        Me.tbAVC6_sashDefVertSashSensors.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_sashDefVertSashSensors.Location = New System.Drawing.Point(199, 386)
        Me.tbAVC6_sashDefVertSashSensors.Name = "tbAVC6_sashDefVertSashSensors"
        Me.tbAVC6_sashDefVertSashSensors.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_sashDefVertSashSensors.TabIndex = 101
        Me.tbAVC6_sashDefVertSashSensors.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1606
        '
        Me.Label1606.AutoSize = True
        Me.Label1606.BackColor = System.Drawing.SystemColors.Window
        Me.Label1606.Location = New System.Drawing.Point(44, 389)
        Me.Label1606.Name = "Label1606"
        Me.Label1606.Size = New System.Drawing.Size(152, 13)
        Me.Label1606.TabIndex = 100
        Me.Label1606.Text = "Number of Vert. Sash Sensors:"
        '
        'Label1397
        '
        Me.Label1397.AutoSize = True
        Me.Label1397.BackColor = System.Drawing.SystemColors.Window
        Me.Label1397.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1397.Location = New System.Drawing.Point(330, 441)
        Me.Label1397.Name = "Label1397"
        Me.Label1397.Size = New System.Drawing.Size(177, 13)
        Me.Label1397.TabIndex = 99
        Me.Label1397.Text = "(Volume Setpoint in hibernate mode)"
        '
        'tbAVC6_avSet3_oosVolCtrlStpt
        '
        Me.tbAVC6_avSet3_oosVolCtrlStpt.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_avSet3_oosVolCtrlStpt.Location = New System.Drawing.Point(199, 438)
        Me.tbAVC6_avSet3_oosVolCtrlStpt.Name = "tbAVC6_avSet3_oosVolCtrlStpt"
        Me.tbAVC6_avSet3_oosVolCtrlStpt.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_avSet3_oosVolCtrlStpt.TabIndex = 98
        Me.tbAVC6_avSet3_oosVolCtrlStpt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1398
        '
        Me.Label1398.AutoSize = True
        Me.Label1398.BackColor = System.Drawing.SystemColors.Window
        Me.Label1398.Location = New System.Drawing.Point(34, 441)
        Me.Label1398.Name = "Label1398"
        Me.Label1398.Size = New System.Drawing.Size(162, 13)
        Me.Label1398.TabIndex = 97
        Me.Label1398.Text = "Out of Service Vol. Ctrl. Setpoint:"
        '
        'Label1399
        '
        Me.Label1399.AutoSize = True
        Me.Label1399.BackColor = System.Drawing.SystemColors.Window
        Me.Label1399.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1399.Location = New System.Drawing.Point(330, 415)
        Me.Label1399.Name = "Label1399"
        Me.Label1399.Size = New System.Drawing.Size(177, 13)
        Me.Label1399.TabIndex = 96
        Me.Label1399.Text = "(Minimum sash % in hibernate mode)"
        '
        'tbAVC6_avSet2_oosMinSashPercent
        '
        Me.tbAVC6_avSet2_oosMinSashPercent.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_avSet2_oosMinSashPercent.Location = New System.Drawing.Point(199, 412)
        Me.tbAVC6_avSet2_oosMinSashPercent.Name = "tbAVC6_avSet2_oosMinSashPercent"
        Me.tbAVC6_avSet2_oosMinSashPercent.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_avSet2_oosMinSashPercent.TabIndex = 95
        Me.tbAVC6_avSet2_oosMinSashPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1400
        '
        Me.Label1400.AutoSize = True
        Me.Label1400.BackColor = System.Drawing.SystemColors.Window
        Me.Label1400.Location = New System.Drawing.Point(60, 415)
        Me.Label1400.Name = "Label1400"
        Me.Label1400.Size = New System.Drawing.Size(136, 13)
        Me.Label1400.TabIndex = 94
        Me.Label1400.Text = "Out of Service Min Sash %:"
        '
        'Label1401
        '
        Me.Label1401.AutoSize = True
        Me.Label1401.BackColor = System.Drawing.SystemColors.Window
        Me.Label1401.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1401.Location = New System.Drawing.Point(132, 19)
        Me.Label1401.Name = "Label1401"
        Me.Label1401.Size = New System.Drawing.Size(264, 13)
        Me.Label1401.TabIndex = 80
        Me.Label1401.Text = "Measurements are in feet to 3 decimal places"
        Me.Label1401.Visible = False
        '
        'Label1402
        '
        Me.Label1402.AutoSize = True
        Me.Label1402.BackColor = System.Drawing.SystemColors.Window
        Me.Label1402.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1402.Location = New System.Drawing.Point(330, 363)
        Me.Label1402.Name = "Label1402"
        Me.Label1402.Size = New System.Drawing.Size(152, 13)
        Me.Label1402.TabIndex = 93
        Me.Label1402.Text = "(Raw Minimum Horiz. Opening)"
        '
        'Label1403
        '
        Me.Label1403.AutoSize = True
        Me.Label1403.BackColor = System.Drawing.SystemColors.Window
        Me.Label1403.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1403.Location = New System.Drawing.Point(330, 337)
        Me.Label1403.Name = "Label1403"
        Me.Label1403.Size = New System.Drawing.Size(155, 13)
        Me.Label1403.TabIndex = 92
        Me.Label1403.Text = "(Raw Maximum Horiz. Opening)"
        '
        'Label1404
        '
        Me.Label1404.AutoSize = True
        Me.Label1404.BackColor = System.Drawing.SystemColors.Window
        Me.Label1404.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1404.Location = New System.Drawing.Point(330, 312)
        Me.Label1404.Name = "Label1404"
        Me.Label1404.Size = New System.Drawing.Size(147, 13)
        Me.Label1404.TabIndex = 91
        Me.Label1404.Text = "(Raw Minimum Vert. Opening)"
        '
        'Label1405
        '
        Me.Label1405.AutoSize = True
        Me.Label1405.BackColor = System.Drawing.SystemColors.Window
        Me.Label1405.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1405.Location = New System.Drawing.Point(330, 286)
        Me.Label1405.Name = "Label1405"
        Me.Label1405.Size = New System.Drawing.Size(150, 13)
        Me.Label1405.TabIndex = 90
        Me.Label1405.Text = "(Raw Maximum Vert. Opening)"
        '
        'Label1406
        '
        Me.Label1406.AutoSize = True
        Me.Label1406.BackColor = System.Drawing.SystemColors.Window
    End Sub
End Class
