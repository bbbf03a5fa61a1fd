Partial Class frmAVCViewer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        'tpAVC6_EPI
        '
        Me.tpAVC6_EPI.Controls.Add(Me.Label1103)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1104)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1105)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1106)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1107)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1108)
        Me.tpAVC6_EPI.Controls.Add(Me.tbAVC6_KpCalFilter)
        Me.tpAVC6_EPI.Controls.Add(Me.tbAVC6_KpCalHighIntegral)
        Me.tpAVC6_EPI.Controls.Add(Me.tbAVC6_KpCalHighDp)
        Me.tpAVC6_EPI.Controls.Add(Me.tbAVC6_KpCalLowIntegral)
        Me.tpAVC6_EPI.Controls.Add(Me.tbAVC6_KpCalLowDp)
        Me.tpAVC6_EPI.Controls.Add(Me.tbAVC6_KiCalFilter)
        Me.tpAVC6_EPI.Controls.Add(Me.tbAVC6_KiCalHighIntegral)
        Me.tpAVC6_EPI.Controls.Add(Me.tbAVC6_KiCalHighDp)
        Me.tpAVC6_EPI.Controls.Add(Me.tbAVC6_KiCalLowIntegral)
        Me.tpAVC6_EPI.Controls.Add(Me.tbAVC6_KiCalLowDp)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1109)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1110)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1111)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1112)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1113)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1114)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1115)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1116)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1117)
        Me.tpAVC6_EPI.Controls.Add(Me.Label1118)
        Me.tpAVC6_EPI.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC6_EPI.Name = "tpAVC6_EPI"
        Me.tpAVC6_EPI.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_EPI.Size = New System.Drawing.Size(509, 613)
        Me.tpAVC6_EPI.TabIndex = 15
        Me.tpAVC6_EPI.Text = "EPI"
        '
        'Label1099
        '
        Me.Label1099.AutoSize = True
        Me.Label1099.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1099.Location = New System.Drawing.Point(290, 253)
        Me.Label1099.Name = "Label1099"
        Me.Label1099.Size = New System.Drawing.Size(66, 13)
        Me.Label1099.TabIndex = 117
        Me.Label1099.Text = "(Kp Cal filter)"
        '
        'Label1100
        '
        Me.Label1100.AutoSize = True
        Me.Label1100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1100.Location = New System.Drawing.Point(290, 227)
        Me.Label1100.Name = "Label1100"
        Me.Label1100.Size = New System.Drawing.Size(107, 13)
        Me.Label1100.TabIndex = 116
        Me.Label1100.Text = "(Kp Cal High Integral)"
        '
        'Label1101
        '
        Me.Label1101.AutoSize = True
        Me.Label1101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1101.Location = New System.Drawing.Point(290, 201)
        Me.Label1101.Name = "Label1101"
        Me.Label1101.Size = New System.Drawing.Size(86, 13)
        Me.Label1101.TabIndex = 115
        Me.Label1101.Text = "(Kp Cal High Dp)"
        '
        'Label1102
        '
        Me.Label1102.AutoSize = True
        Me.Label1102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1102.Location = New System.Drawing.Point(290, 175)
        Me.Label1102.Name = "Label1102"
        Me.Label1102.Size = New System.Drawing.Size(105, 13)
        Me.Label1102.TabIndex = 114
        Me.Label1102.Text = "(Kp Cal Low Integral)"
        '
        'Label1103
        '
        Me.Label1103.AutoSize = True
        Me.Label1103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1103.Location = New System.Drawing.Point(290, 149)
        Me.Label1103.Name = "Label1103"
        Me.Label1103.Size = New System.Drawing.Size(84, 13)
        Me.Label1103.TabIndex = 113
        Me.Label1103.Text = "(Kp Cal Low Dp)"
        '
        'Label1104
        '
        Me.Label1104.AutoSize = True
        Me.Label1104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1104.Location = New System.Drawing.Point(290, 123)
        Me.Label1104.Name = "Label1104"
        Me.Label1104.Size = New System.Drawing.Size(65, 13)
        Me.Label1104.TabIndex = 112
        Me.Label1104.Text = "(Ki Cal Filter)"
        '
        'Label1105
        '
        Me.Label1105.AutoSize = True
        Me.Label1105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1105.Location = New System.Drawing.Point(290, 97)
        Me.Label1105.Name = "Label1105"
        Me.Label1105.Size = New System.Drawing.Size(103, 13)
        Me.Label1105.TabIndex = 111
        Me.Label1105.Text = "(Ki Cal High Integral)"
        '
        'Label1106
        '
        Me.Label1106.AutoSize = True
        Me.Label1106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1106.Location = New System.Drawing.Point(290, 71)
        Me.Label1106.Name = "Label1106"
        Me.Label1106.Size = New System.Drawing.Size(82, 13)
        Me.Label1106.TabIndex = 110
        Me.Label1106.Text = "(Ki Cal High Dp)"
        '
        'Label1107
        '
        Me.Label1107.AutoSize = True
        Me.Label1107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1107.Location = New System.Drawing.Point(290, 45)
        Me.Label1107.Name = "Label1107"
        Me.Label1107.Size = New System.Drawing.Size(101, 13)
        Me.Label1107.TabIndex = 109
        Me.Label1107.Text = "(Ki Cal Low Integral)"
        '
        'Label1108
        '
        Me.Label1108.AutoSize = True
        Me.Label1108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1108.Location = New System.Drawing.Point(290, 19)
        Me.Label1108.Name = "Label1108"
        Me.Label1108.Size = New System.Drawing.Size(80, 13)
        Me.Label1108.TabIndex = 108
        Me.Label1108.Text = "(Ki Cal Low Dp)"
        '
        'tbAVC6_KpCalFilter
        '
        Me.tbAVC6_KpCalFilter.Location = New System.Drawing.Point(184, 250)
        Me.tbAVC6_KpCalFilter.Name = "tbAVC6_KpCalFilter"
        Me.tbAVC6_KpCalFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_KpCalFilter.TabIndex = 107
        Me.tbAVC6_KpCalFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_KpCalHighIntegral
        '
        Me.tbAVC6_KpCalHighIntegral.Location = New System.Drawing.Point(184, 224)
        Me.tbAVC6_KpCalHighIntegral.Name = "tbAVC6_KpCalHighIntegral"
        Me.tbAVC6_KpCalHighIntegral.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_KpCalHighIntegral.TabIndex = 106
        Me.tbAVC6_KpCalHighIntegral.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_KpCalHighDp
        '
        Me.tbAVC6_KpCalHighDp.Location = New System.Drawing.Point(184, 198)
        Me.tbAVC6_KpCalHighDp.Name = "tbAVC6_KpCalHighDp"
        Me.tbAVC6_KpCalHighDp.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_KpCalHighDp.TabIndex = 105
        Me.tbAVC6_KpCalHighDp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_KpCalLowIntegral
        '
        Me.tbAVC6_KpCalLowIntegral.Location = New System.Drawing.Point(184, 172)
        Me.tbAVC6_KpCalLowIntegral.Name = "tbAVC6_KpCalLowIntegral"
        Me.tbAVC6_KpCalLowIntegral.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_KpCalLowIntegral.TabIndex = 104
        Me.tbAVC6_KpCalLowIntegral.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_KpCalLowDp
        '
        Me.tbAVC6_KpCalLowDp.Location = New System.Drawing.Point(184, 146)
        Me.tbAVC6_KpCalLowDp.Name = "tbAVC6_KpCalLowDp"
        Me.tbAVC6_KpCalLowDp.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_KpCalLowDp.TabIndex = 103
        Me.tbAVC6_KpCalLowDp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_KiCalFilter
        '
        Me.tbAVC6_KiCalFilter.Location = New System.Drawing.Point(184, 120)
        Me.tbAVC6_KiCalFilter.Name = "tbAVC6_KiCalFilter"
        Me.tbAVC6_KiCalFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_KiCalFilter.TabIndex = 102
        Me.tbAVC6_KiCalFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_KiCalHighIntegral
        '
        Me.tbAVC6_KiCalHighIntegral.Location = New System.Drawing.Point(184, 94)
        Me.tbAVC6_KiCalHighIntegral.Name = "tbAVC6_KiCalHighIntegral"
        Me.tbAVC6_KiCalHighIntegral.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_KiCalHighIntegral.TabIndex = 101
        Me.tbAVC6_KiCalHighIntegral.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_KiCalHighDp
        '
        Me.tbAVC6_KiCalHighDp.Location = New System.Drawing.Point(184, 68)
        Me.tbAVC6_KiCalHighDp.Name = "tbAVC6_KiCalHighDp"
        Me.tbAVC6_KiCalHighDp.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_KiCalHighDp.TabIndex = 100
        Me.tbAVC6_KiCalHighDp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_KiCalLowIntegral
        '
        Me.tbAVC6_KiCalLowIntegral.Location = New System.Drawing.Point(184, 42)
        Me.tbAVC6_KiCalLowIntegral.Name = "tbAVC6_KiCalLowIntegral"
        Me.tbAVC6_KiCalLowIntegral.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_KiCalLowIntegral.TabIndex = 99
        Me.tbAVC6_KiCalLowIntegral.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_KiCalLowDp
        '
        Me.tbAVC6_KiCalLowDp.Location = New System.Drawing.Point(184, 16)
        Me.tbAVC6_KiCalLowDp.Name = "tbAVC6_KiCalLowDp"
        Me.tbAVC6_KiCalLowDp.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_KiCalLowDp.TabIndex = 98
        Me.tbAVC6_KiCalLowDp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1109
        '
        Me.Label1109.AutoSize = True
        Me.Label1109.Location = New System.Drawing.Point(112, 253)
        Me.Label1109.Name = "Label1109"
        Me.Label1109.Size = New System.Drawing.Size(66, 13)
        Me.Label1109.TabIndex = 97
        Me.Label1109.Text = "Kp Cal Filter:"
        '
        'Label1110
        '
        Me.Label1110.AutoSize = True
        Me.Label1110.Location = New System.Drawing.Point(74, 227)
        Me.Label1110.Name = "Label1110"
        Me.Label1110.Size = New System.Drawing.Size(104, 13)
        Me.Label1110.TabIndex = 96
        Me.Label1110.Text = "Kp Cal High Integral:"
        '
        'Label1111
        '
        Me.Label1111.AutoSize = True
        Me.Label1111.Location = New System.Drawing.Point(95, 201)
        Me.Label1111.Name = "Label1111"
        Me.Label1111.Size = New System.Drawing.Size(83, 13)
        Me.Label1111.TabIndex = 95
        Me.Label1111.Text = "Kp Cal High Dp:"
        '
        'Label1112
        '
        Me.Label1112.AutoSize = True
        Me.Label1112.Location = New System.Drawing.Point(76, 175)
        Me.Label1112.Name = "Label1112"
        Me.Label1112.Size = New System.Drawing.Size(102, 13)
        Me.Label1112.TabIndex = 94
        Me.Label1112.Text = "Kp Cal Low Integral:"
        '
        'Label1113
        '
        Me.Label1113.AutoSize = True
        Me.Label1113.Location = New System.Drawing.Point(97, 149)
        Me.Label1113.Name = "Label1113"
        Me.Label1113.Size = New System.Drawing.Size(81, 13)
        Me.Label1113.TabIndex = 93
        Me.Label1113.Text = "Kp Cal Low Dp:"
        '
        'Label1114
        '
        Me.Label1114.AutoSize = True
        Me.Label1114.Location = New System.Drawing.Point(116, 123)
        Me.Label1114.Name = "Label1114"
        Me.Label1114.Size = New System.Drawing.Size(62, 13)
        Me.Label1114.TabIndex = 92
        Me.Label1114.Text = "Ki Cal Filter:"
        '
        'Label1115
        '
        Me.Label1115.AutoSize = True
        Me.Label1115.Location = New System.Drawing.Point(78, 97)
        Me.Label1115.Name = "Label1115"
        Me.Label1115.Size = New System.Drawing.Size(100, 13)
        Me.Label1115.TabIndex = 91
        Me.Label1115.Text = "Ki Cal High Integral:"
        '
        'Label1116
        '
        Me.Label1116.AutoSize = True
        Me.Label1116.Location = New System.Drawing.Point(99, 71)
        Me.Label1116.Name = "Label1116"
        Me.Label1116.Size = New System.Drawing.Size(79, 13)
        Me.Label1116.TabIndex = 90
        Me.Label1116.Text = "Ki Cal High Dp:"
        '
        'Label1117
        '
        Me.Label1117.AutoSize = True
        Me.Label1117.Location = New System.Drawing.Point(80, 45)
        Me.Label1117.Name = "Label1117"
        Me.Label1117.Size = New System.Drawing.Size(98, 13)
        Me.Label1117.TabIndex = 89
        Me.Label1117.Text = "Ki Cal Low Integral:"
        '
        'Label1118
        '
        Me.Label1118.AutoSize = True
        Me.Label1118.Location = New System.Drawing.Point(101, 19)
        Me.Label1118.Name = "Label1118"
        Me.Label1118.Size = New System.Drawing.Size(77, 13)
        Me.Label1118.TabIndex = 88
        Me.Label1118.Text = "Ki Cal Low Dp:"
        '
        'tpAVC6_FHPurge
        '
        Me.tpAVC6_FHPurge.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_FHPurge.Controls.Add(Me.Label713)
        Me.tpAVC6_FHPurge.Controls.Add(Me.Label745)
        Me.tpAVC6_FHPurge.Controls.Add(Me.Label1506)
        Me.tpAVC6_FHPurge.Controls.Add(Me.Label1537)
        Me.tpAVC6_FHPurge.Controls.Add(Me.tbAVC6_purgeCfgPurgeActive)
        Me.tpAVC6_FHPurge.Controls.Add(Me.tbAVC6_purgeCfgPurgeCfm)
        Me.tpAVC6_FHPurge.Controls.Add(Me.tbAVC6_purgeCfgPurgeAct)
        Me.tpAVC6_FHPurge.Controls.Add(Me.tbAVC6_purgeCfgHowPurge)
        Me.tpAVC6_FHPurge.Controls.Add(Me.Label1582)
        Me.tpAVC6_FHPurge.Controls.Add(Me.Label1583)
        Me.tpAVC6_FHPurge.Controls.Add(Me.Label1584)
        Me.tpAVC6_FHPurge.Controls.Add(Me.Label1585)
        Me.tpAVC6_FHPurge.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC6_FHPurge.Name = "tpAVC6_FHPurge"
        Me.tpAVC6_FHPurge.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_FHPurge.Size = New System.Drawing.Size(509, 613)
        Me.tpAVC6_FHPurge.TabIndex = 12
        Me.tpAVC6_FHPurge.Text = "Hood Purge"
        '
        'Label713
        '
        Me.Label713.AutoSize = True
        Me.Label713.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label713.Location = New System.Drawing.Point(276, 104)
        Me.Label713.Name = "Label713"
        Me.Label713.Size = New System.Drawing.Size(74, 13)
        Me.Label713.TabIndex = 15
        Me.Label713.Text = "(Purge Active)"
        '
        'Label745
        '
        Me.Label745.AutoSize = True
        Me.Label745.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label745.Location = New System.Drawing.Point(275, 78)
        Me.Label745.Name = "Label745"
        Me.Label745.Size = New System.Drawing.Size(66, 13)
        Me.Label745.TabIndex = 14
        Me.Label745.Text = "(Purge CFM)"
        '
        'Label1506
        '
        Me.Label1506.AutoSize = True
        Me.Label1506.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1506.Location = New System.Drawing.Point(275, 52)
        Me.Label1506.Name = "Label1506"
        Me.Label1506.Size = New System.Drawing.Size(60, 13)
        Me.Label1506.TabIndex = 13
        Me.Label1506.Text = "(Purge Act)"
        '
        'Label1537
        '
        Me.Label1537.AutoSize = True
        Me.Label1537.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1537.Location = New System.Drawing.Point(275, 26)
        Me.Label1537.Name = "Label1537"
        Me.Label1537.Size = New System.Drawing.Size(66, 13)
        Me.Label1537.TabIndex = 12
        Me.Label1537.Text = "(How Purge)"
        '
        'tbAVC6_purgeCfgPurgeActive
        '
        Me.tbAVC6_purgeCfgPurgeActive.Location = New System.Drawing.Point(169, 101)
        Me.tbAVC6_purgeCfgPurgeActive.Name = "tbAVC6_purgeCfgPurgeActive"
        Me.tbAVC6_purgeCfgPurgeActive.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_purgeCfgPurgeActive.TabIndex = 11
        Me.tbAVC6_purgeCfgPurgeActive.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_purgeCfgPurgeCfm
        '
        Me.tbAVC6_purgeCfgPurgeCfm.Location = New System.Drawing.Point(169, 75)
        Me.tbAVC6_purgeCfgPurgeCfm.Name = "tbAVC6_purgeCfgPurgeCfm"
        Me.tbAVC6_purgeCfgPurgeCfm.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_purgeCfgPurgeCfm.TabIndex = 10
        Me.tbAVC6_purgeCfgPurgeCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_purgeCfgPurgeAct
        '
        Me.tbAVC6_purgeCfgPurgeAct.Location = New System.Drawing.Point(169, 49)
        Me.tbAVC6_purgeCfgPurgeAct.Name = "tbAVC6_purgeCfgPurgeAct"
        Me.tbAVC6_purgeCfgPurgeAct.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_purgeCfgPurgeAct.TabIndex = 9
        Me.tbAVC6_purgeCfgPurgeAct.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_purgeCfgHowPurge
        '
        Me.tbAVC6_purgeCfgHowPurge.Location = New System.Drawing.Point(169, 23)
        Me.tbAVC6_purgeCfgHowPurge.Name = "tbAVC6_purgeCfgHowPurge"
        Me.tbAVC6_purgeCfgHowPurge.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_purgeCfgHowPurge.TabIndex = 8
        Me.tbAVC6_purgeCfgHowPurge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1582
        '
        Me.Label1582.AutoSize = True
        Me.Label1582.Location = New System.Drawing.Point(93, 104)
        Me.Label1582.Name = "Label1582"
        Me.Label1582.Size = New System.Drawing.Size(71, 13)
        Me.Label1582.TabIndex = 3
        Me.Label1582.Text = "Purge Active:"
        '
        'Label1583
        '
        Me.Label1583.AutoSize = True
        Me.Label1583.Location = New System.Drawing.Point(101, 78)
        Me.Label1583.Name = "Label1583"
        Me.Label1583.Size = New System.Drawing.Size(63, 13)
        Me.Label1583.TabIndex = 2
        Me.Label1583.Text = "Purge CFM:"
        '
        'Label1584
        '
        Me.Label1584.AutoSize = True
        Me.Label1584.Location = New System.Drawing.Point(107, 52)
        Me.Label1584.Name = "Label1584"
        Me.Label1584.Size = New System.Drawing.Size(57, 13)
        Me.Label1584.TabIndex = 1
        Me.Label1584.Text = "Purge Act:"
        '
        'Label1585
        '
        Me.Label1585.AutoSize = True
        Me.Label1585.Location = New System.Drawing.Point(101, 26)
        Me.Label1585.Name = "Label1585"
        Me.Label1585.Size = New System.Drawing.Size(63, 13)
        Me.Label1585.TabIndex = 0
        Me.Label1585.Text = "How Purge:"
        '
        'tpAVC6_sashDef
        '
        Me.tpAVC6_sashDef.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_sashDef.Controls.Add(Me.lblAVC6_MaxHorzSashHeightUnits)
        Me.tpAVC6_sashDef.Controls.Add(Me.lblAVC6_MaxHorzSashWidthUnits)
        Me.tpAVC6_sashDef.Controls.Add(Me.lblAVC6_BypassSlotHeightUnits)
        Me.tpAVC6_sashDef.Controls.Add(Me.lblAVC6_AirfoilSlotHeightUnits)
        Me.tpAVC6_sashDef.Controls.Add(Me.lblAVC6_MaxVertSashHeightUnits)
        Me.tpAVC6_sashDef.Controls.Add(Me.lblAVC6_MaxVertSashWidthUnits)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1605)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_sashDefVertSashSensors)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1606)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1397)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_avSet3_oosVolCtrlStpt)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1398)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1399)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_avSet2_oosMinSashPercent)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1400)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1401)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1402)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1403)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1404)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1405)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1406)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1407)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1408)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1409)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1410)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1411)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1412)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1413)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1414)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_sashDefMinHorzOpenRaw)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_sashDefMaxHorzOpenRaw)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_sashDefMinVertOpenRaw)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_sashDefMaxVertOpenRaw)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_sashDefSashSensorFaultEnable)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_sashDefFvOpenAreaAdjust)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_sashDefSashMode)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_sashDefMaxHorzHeightFt)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_sashDefMaxHorzWidthFt)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_sashDefBypassSlotHeightFt)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_sashDefAirFoilSlotHeightFt)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_sashDefMaxVertHeightFt)
        Me.tpAVC6_sashDef.Controls.Add(Me.tbAVC6_sashDefMaxVertWidthFt)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1415)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1416)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1417)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1418)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1419)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1420)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1421)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1422)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1423)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1424)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1425)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1426)
        Me.tpAVC6_sashDef.Controls.Add(Me.Label1427)
        Me.tpAVC6_sashDef.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC6_sashDef.Name = "tpAVC6_sashDef"
        Me.tpAVC6_sashDef.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_sashDef.Size = New System.Drawing.Size(509, 613)
        Me.tpAVC6_sashDef.TabIndex = 4
        Me.tpAVC6_sashDef.Text = "Sashes"
        '
        'lblAVC6_MaxHorzSashHeightUnits
        '
        Me.lblAVC6_MaxHorzSashHeightUnits.AutoSize = True
        Me.lblAVC6_MaxHorzSashHeightUnits.Location = New System.Drawing.Point(275, 171)
        Me.lblAVC6_MaxHorzSashHeightUnits.Name = "lblAVC6_MaxHorzSashHeightUnits"
        Me.lblAVC6_MaxHorzSashHeightUnits.Size = New System.Drawing.Size(18, 13)
        Me.lblAVC6_MaxHorzSashHeightUnits.TabIndex = 68
        Me.lblAVC6_MaxHorzSashHeightUnits.Text = "in."
        '
        'lblAVC6_MaxHorzSashWidthUnits
        '
        Me.lblAVC6_MaxHorzSashWidthUnits.AutoSize = True
        Me.lblAVC6_MaxHorzSashWidthUnits.Location = New System.Drawing.Point(275, 146)
        Me.lblAVC6_MaxHorzSashWidthUnits.Name = "lblAVC6_MaxHorzSashWidthUnits"
        Me.lblAVC6_MaxHorzSashWidthUnits.Size = New System.Drawing.Size(18, 13)
        Me.lblAVC6_MaxHorzSashWidthUnits.TabIndex = 67
        Me.lblAVC6_MaxHorzSashWidthUnits.Text = "in."
        '
        'lblAVC6_BypassSlotHeightUnits
        '
        Me.lblAVC6_BypassSlotHeightUnits.AutoSize = True
        Me.lblAVC6_BypassSlotHeightUnits.Location = New System.Drawing.Point(275, 120)
        Me.lblAVC6_BypassSlotHeightUnits.Name = "lblAVC6_BypassSlotHeightUnits"
        Me.lblAVC6_BypassSlotHeightUnits.Size = New System.Drawing.Size(18, 13)
        Me.lblAVC6_BypassSlotHeightUnits.TabIndex = 66
        Me.lblAVC6_BypassSlotHeightUnits.Text = "in."
        '
        'lblAVC6_AirfoilSlotHeightUnits
        '
        Me.lblAVC6_AirfoilSlotHeightUnits.AutoSize = True
        Me.lblAVC6_AirfoilSlotHeightUnits.Location = New System.Drawing.Point(275, 95)
        Me.lblAVC6_AirfoilSlotHeightUnits.Name = "lblAVC6_AirfoilSlotHeightUnits"
        Me.lblAVC6_AirfoilSlotHeightUnits.Size = New System.Drawing.Size(18, 13)
        Me.lblAVC6_AirfoilSlotHeightUnits.TabIndex = 65
        Me.lblAVC6_AirfoilSlotHeightUnits.Text = "in."
        '
        'lblAVC6_MaxVertSashHeightUnits
        '
        Me.lblAVC6_MaxVertSashHeightUnits.AutoSize = True
        Me.lblAVC6_MaxVertSashHeightUnits.Location = New System.Drawing.Point(275, 69)
        Me.lblAVC6_MaxVertSashHeightUnits.Name = "lblAVC6_MaxVertSashHeightUnits"
        Me.lblAVC6_MaxVertSashHeightUnits.Size = New System.Drawing.Size(18, 13)
        Me.lblAVC6_MaxVertSashHeightUnits.TabIndex = 64
        Me.lblAVC6_MaxVertSashHeightUnits.Text = "in."
        '
        'lblAVC6_MaxVertSashWidthUnits
        '
        Me.lblAVC6_MaxVertSashWidthUnits.AutoSize = True
        Me.lblAVC6_MaxVertSashWidthUnits.Location = New System.Drawing.Point(275, 44)
        Me.lblAVC6_MaxVertSashWidthUnits.Name = "lblAVC6_MaxVertSashWidthUnits"
        Me.lblAVC6_MaxVertSashWidthUnits.Size = New System.Drawing.Size(18, 13)
        Me.lblAVC6_MaxVertSashWidthUnits.TabIndex = 63
        Me.lblAVC6_MaxVertSashWidthUnits.Text = "in."
        '
        'Label1605
        '
        Me.Label1605.AutoSize = True
        Me.Label1605.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1605.Location = New System.Drawing.Point(299, 377)
        Me.Label1605.Name = "Label1605"
        Me.Label1605.Size = New System.Drawing.Size(168, 13)
        Me.Label1605.TabIndex = 53
        Me.Label1605.Text = "(Number of Vertical Sash Sensors)"
        '
        'tbAVC6_sashDefVertSashSensors
        '
        Me.tbAVC6_sashDefVertSashSensors.BackColor = System.Drawing.Color.Gold
        Me.tbAVC6_sashDefVertSashSensors.Location = New System.Drawing.Point(169, 374)
        Me.tbAVC6_sashDefVertSashSensors.Name = "tbAVC6_sashDefVertSashSensors"
        Me.tbAVC6_sashDefVertSashSensors.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_sashDefVertSashSensors.TabIndex = 52
        Me.tbAVC6_sashDefVertSashSensors.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1606
        '
        Me.Label1606.AutoSize = True
        Me.Label1606.Location = New System.Drawing.Point(14, 377)
        Me.Label1606.Name = "Label1606"
        Me.Label1606.Size = New System.Drawing.Size(152, 13)
        Me.Label1606.TabIndex = 51
        Me.Label1606.Text = "Number of Vert. Sash Sensors:"
        '
        'Label1397
        '
        Me.Label1397.AutoSize = True
        Me.Label1397.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1397.Location = New System.Drawing.Point(299, 429)
        Me.Label1397.Name = "Label1397"
        Me.Label1397.Size = New System.Drawing.Size(177, 13)
        Me.Label1397.TabIndex = 50
        Me.Label1397.Text = "(Volume Setpoint in hibernate mode)"
        '
        'tbAVC6_avSet3_oosVolCtrlStpt
        '
        Me.tbAVC6_avSet3_oosVolCtrlStpt.Location = New System.Drawing.Point(169, 426)
        Me.tbAVC6_avSet3_oosVolCtrlStpt.Name = "tbAVC6_avSet3_oosVolCtrlStpt"
        Me.tbAVC6_avSet3_oosVolCtrlStpt.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_avSet3_oosVolCtrlStpt.TabIndex = 49
        Me.tbAVC6_avSet3_oosVolCtrlStpt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1398
        '
        Me.Label1398.AutoSize = True
        Me.Label1398.Location = New System.Drawing.Point(4, 429)
        Me.Label1398.Name = "Label1398"
        Me.Label1398.Size = New System.Drawing.Size(162, 13)
        Me.Label1398.TabIndex = 48
        Me.Label1398.Text = "Out of Service Vol. Ctrl. Setpoint:"
        '
        'Label1399
        '
        Me.Label1399.AutoSize = True
        Me.Label1399.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1399.Location = New System.Drawing.Point(299, 403)
        Me.Label1399.Name = "Label1399"
        Me.Label1399.Size = New System.Drawing.Size(177, 13)
        Me.Label1399.TabIndex = 47
        Me.Label1399.Text = "(Minimum sash % in hibernate mode)"
        '
        'tbAVC6_avSet2_oosMinSashPercent
        '
        Me.tbAVC6_avSet2_oosMinSashPercent.Location = New System.Drawing.Point(169, 400)
        Me.tbAVC6_avSet2_oosMinSashPercent.Name = "tbAVC6_avSet2_oosMinSashPercent"
        Me.tbAVC6_avSet2_oosMinSashPercent.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_avSet2_oosMinSashPercent.TabIndex = 46
        Me.tbAVC6_avSet2_oosMinSashPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1400
        '
        Me.Label1400.AutoSize = True
        Me.Label1400.Location = New System.Drawing.Point(30, 403)
        Me.Label1400.Name = "Label1400"
        Me.Label1400.Size = New System.Drawing.Size(136, 13)
        Me.Label1400.TabIndex = 45
        Me.Label1400.Text = "Out of Service Min Sash %:"
        '
        'Label1401
        '
        Me.Label1401.AutoSize = True
        Me.Label1401.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1401.Location = New System.Drawing.Point(102, 7)
        Me.Label1401.Name = "Label1401"
        Me.Label1401.Size = New System.Drawing.Size(279, 13)
        Me.Label1401.TabIndex = 29
        Me.Label1401.Text = "Measurements are in inches to 3 decimal places"
        '
        'Label1402
        '
        Me.Label1402.AutoSize = True
        Me.Label1402.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1402.Location = New System.Drawing.Point(299, 351)
        Me.Label1402.Name = "Label1402"
        Me.Label1402.Size = New System.Drawing.Size(152, 13)
        Me.Label1402.TabIndex = 44
        Me.Label1402.Text = "(Raw Minimum Horiz. Opening)"
        '
        'Label1403
        '
        Me.Label1403.AutoSize = True
        Me.Label1403.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1403.Location = New System.Drawing.Point(299, 325)
        Me.Label1403.Name = "Label1403"
        Me.Label1403.Size = New System.Drawing.Size(155, 13)
        Me.Label1403.TabIndex = 43
        Me.Label1403.Text = "(Raw Maximum Horiz. Opening)"
        '
        'Label1404
        '
        Me.Label1404.AutoSize = True
        Me.Label1404.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1404.Location = New System.Drawing.Point(299, 300)
        Me.Label1404.Name = "Label1404"
        Me.Label1404.Size = New System.Drawing.Size(147, 13)
        Me.Label1404.TabIndex = 42
        Me.Label1404.Text = "(Raw Minimum Vert. Opening)"
        '
        'Label1405
        '
        Me.Label1405.AutoSize = True
        Me.Label1405.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1405.Location = New System.Drawing.Point(299, 274)
        Me.Label1405.Name = "Label1405"
        Me.Label1405.Size = New System.Drawing.Size(150, 13)
        Me.Label1405.TabIndex = 41
        Me.Label1405.Text = "(Raw Maximum Vert. Opening)"
        '
        'Label1406
        '
        Me.Label1406.AutoSize = True
        Me.Label1406.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1406.Location = New System.Drawing.Point(299, 249)
        Me.Label1406.Name = "Label1406"
        Me.Label1406.Size = New System.Drawing.Size(81, 13)
        Me.Label1406.TabIndex = 40
        Me.Label1406.Text = "(0 if Off, 1 if On)"
        '
        'Label1407
        '
        Me.Label1407.AutoSize = True
        Me.Label1407.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1407.Location = New System.Drawing.Point(299, 223)
        Me.Label1407.Name = "Label1407"
        Me.Label1407.Size = New System.Drawing.Size(164, 13)
        Me.Label1407.TabIndex = 39
        Me.Label1407.Text = "(Adjustment Value for Open Area)"
        '
        'Label1408
        '
        Me.Label1408.AutoSize = True
        Me.Label1408.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1408.Location = New System.Drawing.Point(300, 194)
        Me.Label1408.Name = "Label1408"
        Me.Label1408.Size = New System.Drawing.Size(145, 26)
        Me.Label1408.TabIndex = 38
        Me.Label1408.Text = "[0 = No Sash, 1 = Vert. Only, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2 = Horiz. Only, 3 = Combo]"
        '
        'Label1409
        '
        Me.Label1409.AutoSize = True
        Me.Label1409.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1409.Location = New System.Drawing.Point(299, 171)
        Me.Label1409.Name = "Label1409"
        Me.Label1409.Size = New System.Drawing.Size(154, 13)
        Me.Label1409.TabIndex = 37
        Me.Label1409.Text = "(Maximum height of horiz. sash)"
        '
        'Label1410
        '
        Me.Label1410.AutoSize = True
        Me.Label1410.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1410.Location = New System.Drawing.Point(299, 146)
        Me.Label1410.Name = "Label1410"
        Me.Label1410.Size = New System.Drawing.Size(150, 13)
        Me.Label1410.TabIndex = 36
        Me.Label1410.Text = "(Maximum width of horiz. sash)"
        '
        'Label1411
        '
        Me.Label1411.AutoSize = True
        Me.Label1411.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1411.Location = New System.Drawing.Point(299, 120)
        Me.Label1411.Name = "Label1411"
        Me.Label1411.Size = New System.Drawing.Size(132, 13)
        Me.Label1411.TabIndex = 35
        Me.Label1411.Text = "(Height of the Bypass Slot)"
        '
        'Label1412
        '
        Me.Label1412.AutoSize = True
        Me.Label1412.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1412.Location = New System.Drawing.Point(299, 92)
        Me.Label1412.Name = "Label1412"
        Me.Label1412.Size = New System.Drawing.Size(123, 13)
        Me.Label1412.TabIndex = 34
        Me.Label1412.Text = "(Height of the Airfoil Slot)"
        '
        'Label1413
        '
        Me.Label1413.AutoSize = True
        Me.Label1413.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1413.Location = New System.Drawing.Point(299, 67)
        Me.Label1413.Name = "Label1413"
        Me.Label1413.Size = New System.Drawing.Size(150, 13)
        Me.Label1413.TabIndex = 33
        Me.Label1413.Text = "(Maximum height of vert. sash)"
        '
        'Label1414
        '
        Me.Label1414.AutoSize = True
        Me.Label1414.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1414.Location = New System.Drawing.Point(299, 44)
        Me.Label1414.Name = "Label1414"
        Me.Label1414.Size = New System.Drawing.Size(146, 13)
        Me.Label1414.TabIndex = 32
        Me.Label1414.Text = "(Maximum width of vert. sash)"
        '
        'tbAVC6_sashDefMinHorzOpenRaw
        '
        Me.tbAVC6_sashDefMinHorzOpenRaw.Location = New System.Drawing.Point(169, 348)
        Me.tbAVC6_sashDefMinHorzOpenRaw.Name = "tbAVC6_sashDefMinHorzOpenRaw"
        Me.tbAVC6_sashDefMinHorzOpenRaw.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_sashDefMinHorzOpenRaw.TabIndex = 28
        Me.tbAVC6_sashDefMinHorzOpenRaw.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefMaxHorzOpenRaw
        '
        Me.tbAVC6_sashDefMaxHorzOpenRaw.Location = New System.Drawing.Point(169, 322)
        Me.tbAVC6_sashDefMaxHorzOpenRaw.Name = "tbAVC6_sashDefMaxHorzOpenRaw"
        Me.tbAVC6_sashDefMaxHorzOpenRaw.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_sashDefMaxHorzOpenRaw.TabIndex = 27
        Me.tbAVC6_sashDefMaxHorzOpenRaw.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefMinVertOpenRaw
        '
        Me.tbAVC6_sashDefMinVertOpenRaw.Location = New System.Drawing.Point(169, 297)
        Me.tbAVC6_sashDefMinVertOpenRaw.Name = "tbAVC6_sashDefMinVertOpenRaw"
        Me.tbAVC6_sashDefMinVertOpenRaw.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_sashDefMinVertOpenRaw.TabIndex = 26
        Me.tbAVC6_sashDefMinVertOpenRaw.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefMaxVertOpenRaw
        '
        Me.tbAVC6_sashDefMaxVertOpenRaw.Location = New System.Drawing.Point(169, 271)
        Me.tbAVC6_sashDefMaxVertOpenRaw.Name = "tbAVC6_sashDefMaxVertOpenRaw"
        Me.tbAVC6_sashDefMaxVertOpenRaw.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_sashDefMaxVertOpenRaw.TabIndex = 25
        Me.tbAVC6_sashDefMaxVertOpenRaw.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefSashSensorFaultEnable
        '
        Me.tbAVC6_sashDefSashSensorFaultEnable.Location = New System.Drawing.Point(169, 246)
        Me.tbAVC6_sashDefSashSensorFaultEnable.Name = "tbAVC6_sashDefSashSensorFaultEnable"
        Me.tbAVC6_sashDefSashSensorFaultEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_sashDefSashSensorFaultEnable.TabIndex = 24
        Me.tbAVC6_sashDefSashSensorFaultEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefFvOpenAreaAdjust
        '
        Me.tbAVC6_sashDefFvOpenAreaAdjust.Location = New System.Drawing.Point(169, 220)
        Me.tbAVC6_sashDefFvOpenAreaAdjust.Name = "tbAVC6_sashDefFvOpenAreaAdjust"
        Me.tbAVC6_sashDefFvOpenAreaAdjust.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_sashDefFvOpenAreaAdjust.TabIndex = 23
        Me.tbAVC6_sashDefFvOpenAreaAdjust.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefSashMode
        '
        Me.tbAVC6_sashDefSashMode.Location = New System.Drawing.Point(169, 194)
        Me.tbAVC6_sashDefSashMode.Name = "tbAVC6_sashDefSashMode"
        Me.tbAVC6_sashDefSashMode.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_sashDefSashMode.TabIndex = 22
        Me.tbAVC6_sashDefSashMode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefMaxHorzHeightFt
        '
        Me.tbAVC6_sashDefMaxHorzHeightFt.Location = New System.Drawing.Point(169, 168)
        Me.tbAVC6_sashDefMaxHorzHeightFt.Name = "tbAVC6_sashDefMaxHorzHeightFt"
        Me.tbAVC6_sashDefMaxHorzHeightFt.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_sashDefMaxHorzHeightFt.TabIndex = 21
        Me.tbAVC6_sashDefMaxHorzHeightFt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefMaxHorzWidthFt
        '
        Me.tbAVC6_sashDefMaxHorzWidthFt.Location = New System.Drawing.Point(169, 143)
        Me.tbAVC6_sashDefMaxHorzWidthFt.Name = "tbAVC6_sashDefMaxHorzWidthFt"
        Me.tbAVC6_sashDefMaxHorzWidthFt.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_sashDefMaxHorzWidthFt.TabIndex = 20
        Me.tbAVC6_sashDefMaxHorzWidthFt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefBypassSlotHeightFt
        '
        Me.tbAVC6_sashDefBypassSlotHeightFt.Location = New System.Drawing.Point(169, 117)
        Me.tbAVC6_sashDefBypassSlotHeightFt.Name = "tbAVC6_sashDefBypassSlotHeightFt"
        Me.tbAVC6_sashDefBypassSlotHeightFt.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_sashDefBypassSlotHeightFt.TabIndex = 19
        Me.tbAVC6_sashDefBypassSlotHeightFt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefAirFoilSlotHeightFt
        '
        Me.tbAVC6_sashDefAirFoilSlotHeightFt.Location = New System.Drawing.Point(169, 92)
        Me.tbAVC6_sashDefAirFoilSlotHeightFt.Name = "tbAVC6_sashDefAirFoilSlotHeightFt"
        Me.tbAVC6_sashDefAirFoilSlotHeightFt.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_sashDefAirFoilSlotHeightFt.TabIndex = 18
        Me.tbAVC6_sashDefAirFoilSlotHeightFt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefMaxVertHeightFt
        '
        Me.tbAVC6_sashDefMaxVertHeightFt.Location = New System.Drawing.Point(169, 66)
        Me.tbAVC6_sashDefMaxVertHeightFt.Name = "tbAVC6_sashDefMaxVertHeightFt"
        Me.tbAVC6_sashDefMaxVertHeightFt.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_sashDefMaxVertHeightFt.TabIndex = 17
        Me.tbAVC6_sashDefMaxVertHeightFt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefMaxVertWidthFt
        '
        Me.tbAVC6_sashDefMaxVertWidthFt.Location = New System.Drawing.Point(169, 41)
        Me.tbAVC6_sashDefMaxVertWidthFt.Name = "tbAVC6_sashDefMaxVertWidthFt"
        Me.tbAVC6_sashDefMaxVertWidthFt.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_sashDefMaxVertWidthFt.TabIndex = 16
        Me.tbAVC6_sashDefMaxVertWidthFt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1415
        '
        Me.Label1415.AutoSize = True
        Me.Label1415.Location = New System.Drawing.Point(17, 351)
        Me.Label1415.Name = "Label1415"
        Me.Label1415.Size = New System.Drawing.Size(149, 13)
        Me.Label1415.TabIndex = 12
        Me.Label1415.Text = "Minimum Horiz. Opening Raw:"
        '
        'Label1416
        '
        Me.Label1416.AutoSize = True
        Me.Label1416.Location = New System.Drawing.Point(14, 325)
        Me.Label1416.Name = "Label1416"
        Me.Label1416.Size = New System.Drawing.Size(152, 13)
        Me.Label1416.TabIndex = 11
        Me.Label1416.Text = "Maximum Horiz. Opening Raw:"
        '
        'Label1417
        '
        Me.Label1417.AutoSize = True
        Me.Label1417.Location = New System.Drawing.Point(22, 300)
        Me.Label1417.Name = "Label1417"
        Me.Label1417.Size = New System.Drawing.Size(144, 13)
        Me.Label1417.TabIndex = 10
        Me.Label1417.Text = "Minimum Vert. Opening Raw:"
        '
        'Label1418
        '
        Me.Label1418.AutoSize = True
        Me.Label1418.Location = New System.Drawing.Point(19, 274)
        Me.Label1418.Name = "Label1418"
        Me.Label1418.Size = New System.Drawing.Size(147, 13)
        Me.Label1418.TabIndex = 9
        Me.Label1418.Text = "Maximum Vert. Opening Raw:"
        '
        'Label1419
        '
        Me.Label1419.AutoSize = True
        Me.Label1419.Location = New System.Drawing.Point(55, 249)
        Me.Label1419.Name = "Label1419"
        Me.Label1419.Size = New System.Drawing.Size(111, 13)
        Me.Label1419.TabIndex = 8
        Me.Label1419.Text = "Sensor Fault Enabled:"
        '
        'Label1420
        '
        Me.Label1420.AutoSize = True
        Me.Label1420.Location = New System.Drawing.Point(34, 223)
        Me.Label1420.Name = "Label1420"
        Me.Label1420.Size = New System.Drawing.Size(132, 13)
        Me.Label1420.TabIndex = 7
        Me.Label1420.Text = "FV Open Area Adjustment:"
        '
        'Label1421
        '
        Me.Label1421.AutoSize = True
        Me.Label1421.Location = New System.Drawing.Point(102, 197)
        Me.Label1421.Name = "Label1421"
        Me.Label1421.Size = New System.Drawing.Size(64, 13)
        Me.Label1421.TabIndex = 6
        Me.Label1421.Text = "Sash Mode:"
        '
        'Label1422
        '
        Me.Label1422.AutoSize = True
        Me.Label1422.Location = New System.Drawing.Point(21, 171)
        Me.Label1422.Name = "Label1422"
        Me.Label1422.Size = New System.Drawing.Size(145, 13)
        Me.Label1422.TabIndex = 5
        Me.Label1422.Text = "Maximum Horiz. Sash Height:"
        '
        'Label1423
        '
        Me.Label1423.AutoSize = True
        Me.Label1423.Location = New System.Drawing.Point(24, 146)
        Me.Label1423.Name = "Label1423"
        Me.Label1423.Size = New System.Drawing.Size(142, 13)
        Me.Label1423.TabIndex = 4
        Me.Label1423.Text = "Maximum Horiz. Sash Width:"
        '
        'Label1424
        '
        Me.Label1424.AutoSize = True
        Me.Label1424.Location = New System.Drawing.Point(67, 120)
        Me.Label1424.Name = "Label1424"
        Me.Label1424.Size = New System.Drawing.Size(99, 13)
        Me.Label1424.TabIndex = 3
        Me.Label1424.Text = "Bypass Slot Height:"
        '
        'Label1425
        '
        Me.Label1425.AutoSize = True
        Me.Label1425.Location = New System.Drawing.Point(76, 95)
        Me.Label1425.Name = "Label1425"
        Me.Label1425.Size = New System.Drawing.Size(90, 13)
        Me.Label1425.TabIndex = 2
        Me.Label1425.Text = "Airfoil Slot Height:"
        '
        'Label1426
        '
        Me.Label1426.AutoSize = True
        Me.Label1426.Location = New System.Drawing.Point(26, 69)
        Me.Label1426.Name = "Label1426"
        Me.Label1426.Size = New System.Drawing.Size(140, 13)
        Me.Label1426.TabIndex = 1
        Me.Label1426.Text = "Maximum Vert. Sash Height:"
        '
        'Label1427
        '
        Me.Label1427.AutoSize = True
        Me.Label1427.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1427.Location = New System.Drawing.Point(29, 44)
        Me.Label1427.Name = "Label1427"
        Me.Label1427.Size = New System.Drawing.Size(137, 13)
    End Sub
End Class
