Partial Class frmAVCConverter
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'Label620
        '
        Me.Label620.Size = New System.Drawing.Size(46, 13)
        Me.Label620.TabIndex = 17
        Me.Label620.Text = "Low Hz:"
        '
        'tbAVC5_CfmCal0Ch1_2LowHz
        '
        Me.tbAVC5_CfmCal0Ch1_2LowHz.Location = New System.Drawing.Point(165, 120)
        Me.tbAVC5_CfmCal0Ch1_2LowHz.Name = "tbAVC5_CfmCal0Ch1_2LowHz"
        Me.tbAVC5_CfmCal0Ch1_2LowHz.ReadOnly = True
        Me.tbAVC5_CfmCal0Ch1_2LowHz.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_CfmCal0Ch1_2LowHz.TabIndex = 16
        Me.tbAVC5_CfmCal0Ch1_2LowHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label621
        '
        Me.Label621.AutoSize = True
        Me.Label621.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label621.Location = New System.Drawing.Point(271, 123)
        Me.Label621.Name = "Label621"
        Me.Label621.Size = New System.Drawing.Size(96, 13)
        Me.Label621.TabIndex = 15
        Me.Label621.Text = "(Channel 1 low Hz)"
        '
        'Label619
        '
        Me.Label619.AutoSize = True
        Me.Label619.Location = New System.Drawing.Point(106, 97)
        Me.Label619.Name = "Label619"
        Me.Label619.Size = New System.Drawing.Size(53, 13)
        Me.Label619.TabIndex = 14
        Me.Label619.Text = "CFMCal0:"
        '
        'Label618
        '
        Me.Label618.AutoSize = True
        Me.Label618.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label618.Location = New System.Drawing.Point(271, 19)
        Me.Label618.Name = "Label618"
        Me.Label618.Size = New System.Drawing.Size(63, 13)
        Me.Label618.TabIndex = 2
        Me.Label618.Text = "(Valve 1 ID)"
        '
        'tbAVC5_adjCfm0
        '
        Me.tbAVC5_adjCfm0.Location = New System.Drawing.Point(165, 42)
        Me.tbAVC5_adjCfm0.Name = "tbAVC5_adjCfm0"
        Me.tbAVC5_adjCfm0.ReadOnly = True
        Me.tbAVC5_adjCfm0.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_adjCfm0.TabIndex = 10
        Me.tbAVC5_adjCfm0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label617
        '
        Me.Label617.AutoSize = True
        Me.Label617.Location = New System.Drawing.Point(108, 19)
        Me.Label617.Name = "Label617"
        Me.Label617.Size = New System.Drawing.Size(51, 13)
        Me.Label617.TabIndex = 1
        Me.Label617.Text = "Valve ID:"
        '
        'Label681
        '
        Me.Label681.AutoSize = True
        Me.Label681.Location = New System.Drawing.Point(72, 45)
        Me.Label681.Name = "Label681"
        Me.Label681.Size = New System.Drawing.Size(87, 13)
        Me.Label681.TabIndex = 0
        Me.Label681.Text = "CFM Adjustment:"
        '
        'tbAVC5_vlvId1
        '
        Me.tbAVC5_vlvId1.Location = New System.Drawing.Point(165, 16)
        Me.tbAVC5_vlvId1.Name = "tbAVC5_vlvId1"
        Me.tbAVC5_vlvId1.ReadOnly = True
        Me.tbAVC5_vlvId1.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vlvId1.TabIndex = 0
        Me.tbAVC5_vlvId1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label683
        '
        Me.Label683.AutoSize = True
        Me.Label683.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label683.Location = New System.Drawing.Point(32, 71)
        Me.Label683.Name = "Label683"
        Me.Label683.Size = New System.Drawing.Size(127, 13)
        Me.Label683.TabIndex = 2
        Me.Label683.Text = "CFM Bias Setpoint Value:"
        '
        'Label690
        '
        Me.Label690.AutoSize = True
        Me.Label690.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label690.Location = New System.Drawing.Point(271, 45)
        Me.Label690.Name = "Label690"
        Me.Label690.Size = New System.Drawing.Size(119, 13)
        Me.Label690.TabIndex = 5
        Me.Label690.Text = "(CFM Adjustment value)"
        '
        'tbAVC5_cfmBiasSetValue
        '
        Me.tbAVC5_cfmBiasSetValue.Location = New System.Drawing.Point(165, 68)
        Me.tbAVC5_cfmBiasSetValue.Name = "tbAVC5_cfmBiasSetValue"
        Me.tbAVC5_cfmBiasSetValue.ReadOnly = True
        Me.tbAVC5_cfmBiasSetValue.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_cfmBiasSetValue.TabIndex = 12
        Me.tbAVC5_cfmBiasSetValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label688
        '
        Me.Label688.AutoSize = True
        Me.Label688.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label688.Location = New System.Drawing.Point(271, 71)
        Me.Label688.Name = "Label688"
        Me.Label688.Size = New System.Drawing.Size(130, 13)
        Me.Label688.TabIndex = 7
        Me.Label688.Text = "(CFM Bias Setpoint Value)"
        '
        'tbAVC5_CfmCal0
        '
        Me.tbAVC5_CfmCal0.Location = New System.Drawing.Point(165, 94)
        Me.tbAVC5_CfmCal0.Name = "tbAVC5_CfmCal0"
        Me.tbAVC5_CfmCal0.ReadOnly = True
        Me.tbAVC5_CfmCal0.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_CfmCal0.TabIndex = 13
        Me.tbAVC5_CfmCal0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label687
        '
        Me.Label687.AutoSize = True
        Me.Label687.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label687.Location = New System.Drawing.Point(271, 97)
        Me.Label687.Name = "Label687"
        Me.Label687.Size = New System.Drawing.Size(96, 13)
        Me.Label687.TabIndex = 8
        Me.Label687.Text = "(CFM Calibration 0)"
        '
        'tpAVC5_CFMCh2
        '
        Me.tpAVC5_CFMCh2.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC5_CFMCh2.Controls.Add(Me.Label805)
        Me.tpAVC5_CFMCh2.Controls.Add(Me.Label806)
        Me.tpAVC5_CFMCh2.Controls.Add(Me.Label807)
        Me.tpAVC5_CFMCh2.Controls.Add(Me.Label808)
        Me.tpAVC5_CFMCh2.Controls.Add(Me.Label809)
        Me.tpAVC5_CFMCh2.Controls.Add(Me.Label810)
        Me.tpAVC5_CFMCh2.Controls.Add(Me.Label811)
        Me.tpAVC5_CFMCh2.Controls.Add(Me.Label813)
        Me.tpAVC5_CFMCh2.Controls.Add(Me.Label743)
        Me.tpAVC5_CFMCh2.Controls.Add(Me.tbAVC5_maxCfm3_4)
        Me.tpAVC5_CFMCh2.Controls.Add(Me.Label52)
        Me.tpAVC5_CFMCh2.Controls.Add(Me.tbAVC5_CfmCal1Ch3_4HighCfm)
        Me.tpAVC5_CFMCh2.Controls.Add(Me.Label54)
        Me.tpAVC5_CFMCh2.Controls.Add(Me.tbAVC5_CfmCal1Ch3_4HighHz)
        Me.tpAVC5_CFMCh2.Controls.Add(Me.Label56)
        Me.tpAVC5_CFMCh2.Controls.Add(Me.tbAVC5_CfmCal1Ch3_4LowCfm)
        Me.tpAVC5_CFMCh2.Controls.Add(Me.Label58)
        Me.tpAVC5_CFMCh2.Controls.Add(Me.tbAVC5_CfmCal1Ch3_4LowHz)
        Me.tpAVC5_CFMCh2.Controls.Add(Me.Label60)
        Me.tpAVC5_CFMCh2.Controls.Add(Me.tbAVC5_adjCfm1)
        Me.tpAVC5_CFMCh2.Controls.Add(Me.Label64)
        Me.tpAVC5_CFMCh2.Controls.Add(Me.Label628)
        Me.tpAVC5_CFMCh2.Controls.Add(Me.tbAVC5_vlvId2)
        Me.tpAVC5_CFMCh2.Controls.Add(Me.tbAVC5_CfmCal1)
        Me.tpAVC5_CFMCh2.Location = New System.Drawing.Point(4, 25)
        Me.tpAVC5_CFMCh2.Name = "tpAVC5_CFMCh2"
        Me.tpAVC5_CFMCh2.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC5_CFMCh2.Size = New System.Drawing.Size(501, 604)
        Me.tpAVC5_CFMCh2.TabIndex = 1
        Me.tpAVC5_CFMCh2.Text = "Airflow Calibration Channel 2"
        Me.tpAVC5_CFMCh2.ToolTipText = "Sensors 3 and 4"
        '
        'Label805
        '
        Me.Label805.AutoSize = True
        Me.Label805.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label805.Location = New System.Drawing.Point(271, 201)
        Me.Label805.Name = "Label805"
        Me.Label805.Size = New System.Drawing.Size(133, 13)
        Me.Label805.TabIndex = 62
        Me.Label805.Text = "(Channel 2 Maximum CFM)"
        '
        'Label806
        '
        Me.Label806.AutoSize = True
        Me.Label806.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label806.Location = New System.Drawing.Point(271, 175)
        Me.Label806.Name = "Label806"
        Me.Label806.Size = New System.Drawing.Size(109, 13)
        Me.Label806.TabIndex = 61
        Me.Label806.Text = "(Channel 2 high CFM)"
        '
        'Label807
        '
        Me.Label807.AutoSize = True
        Me.Label807.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label807.Location = New System.Drawing.Point(271, 149)
        Me.Label807.Name = "Label807"
        Me.Label807.Size = New System.Drawing.Size(100, 13)
        Me.Label807.TabIndex = 60
        Me.Label807.Text = "(Channel 2 high Hz)"
        '
        'Label808
        '
        Me.Label808.AutoSize = True
        Me.Label808.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label808.Location = New System.Drawing.Point(273, 123)
        Me.Label808.Name = "Label808"
        Me.Label808.Size = New System.Drawing.Size(105, 13)
        Me.Label808.TabIndex = 59
        Me.Label808.Text = "(Channel 2 low CFM)"
        '
        'Label809
        '
        Me.Label809.AutoSize = True
        Me.Label809.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label809.Location = New System.Drawing.Point(271, 97)
        Me.Label809.Name = "Label809"
        Me.Label809.Size = New System.Drawing.Size(96, 13)
        Me.Label809.TabIndex = 58
        Me.Label809.Text = "(Channel 2 low Hz)"
        '
        'Label810
        '
        Me.Label810.AutoSize = True
        Me.Label810.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label810.Location = New System.Drawing.Point(271, 19)
        Me.Label810.Name = "Label810"
        Me.Label810.Size = New System.Drawing.Size(63, 13)
        Me.Label810.TabIndex = 54
        Me.Label810.Text = "(Valve 2 ID)"
        '
        'Label811
        '
        Me.Label811.AutoSize = True
        Me.Label811.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label811.Location = New System.Drawing.Point(271, 45)
        Me.Label811.Name = "Label811"
        Me.Label811.Size = New System.Drawing.Size(119, 13)
        Me.Label811.TabIndex = 55
        Me.Label811.Text = "(CFM Adjustment value)"
        '
        'Label813
        '
        Me.Label813.AutoSize = True
        Me.Label813.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label813.Location = New System.Drawing.Point(271, 71)
        Me.Label813.Name = "Label813"
        Me.Label813.Size = New System.Drawing.Size(96, 13)
        Me.Label813.TabIndex = 57
        Me.Label813.Text = "(CFM Calibration 1)"
        '
        'Label743
        '
        Me.Label743.AutoSize = True
        Me.Label743.Location = New System.Drawing.Point(104, 201)
        Me.Label743.Name = "Label743"
        Me.Label743.Size = New System.Drawing.Size(55, 13)
        Me.Label743.TabIndex = 53
        Me.Label743.Text = "Max CFM:"
        '
        'tbAVC5_maxCfm3_4
        '
        Me.tbAVC5_maxCfm3_4.Location = New System.Drawing.Point(165, 198)
        Me.tbAVC5_maxCfm3_4.Name = "tbAVC5_maxCfm3_4"
        Me.tbAVC5_maxCfm3_4.ReadOnly = True
        Me.tbAVC5_maxCfm3_4.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_maxCfm3_4.TabIndex = 52
        Me.tbAVC5_maxCfm3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(102, 175)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(57, 13)
        Me.Label52.TabIndex = 50
        Me.Label52.Text = "High CFM:"
        '
        'tbAVC5_CfmCal1Ch3_4HighCfm
        '
        Me.tbAVC5_CfmCal1Ch3_4HighCfm.Location = New System.Drawing.Point(165, 172)
        Me.tbAVC5_CfmCal1Ch3_4HighCfm.Name = "tbAVC5_CfmCal1Ch3_4HighCfm"
        Me.tbAVC5_CfmCal1Ch3_4HighCfm.ReadOnly = True
        Me.tbAVC5_CfmCal1Ch3_4HighCfm.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_CfmCal1Ch3_4HighCfm.TabIndex = 49
        Me.tbAVC5_CfmCal1Ch3_4HighCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(111, 149)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(48, 13)
        Me.Label54.TabIndex = 47
        Me.Label54.Text = "High Hz:"
        '
        'tbAVC5_CfmCal1Ch3_4HighHz
        '
        Me.tbAVC5_CfmCal1Ch3_4HighHz.Location = New System.Drawing.Point(165, 146)
        Me.tbAVC5_CfmCal1Ch3_4HighHz.Name = "tbAVC5_CfmCal1Ch3_4HighHz"
        Me.tbAVC5_CfmCal1Ch3_4HighHz.ReadOnly = True
        Me.tbAVC5_CfmCal1Ch3_4HighHz.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_CfmCal1Ch3_4HighHz.TabIndex = 46
        Me.tbAVC5_CfmCal1Ch3_4HighHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(104, 123)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(55, 13)
        Me.Label56.TabIndex = 44
        Me.Label56.Text = "Low CFM:"
        '
        'tbAVC5_CfmCal1Ch3_4LowCfm
        '
        Me.tbAVC5_CfmCal1Ch3_4LowCfm.Location = New System.Drawing.Point(165, 120)
        Me.tbAVC5_CfmCal1Ch3_4LowCfm.Name = "tbAVC5_CfmCal1Ch3_4LowCfm"
        Me.tbAVC5_CfmCal1Ch3_4LowCfm.ReadOnly = True
        Me.tbAVC5_CfmCal1Ch3_4LowCfm.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_CfmCal1Ch3_4LowCfm.TabIndex = 43
        Me.tbAVC5_CfmCal1Ch3_4LowCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(113, 97)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(46, 13)
        Me.Label58.TabIndex = 41
        Me.Label58.Text = "Low Hz:"
        '
        'tbAVC5_CfmCal1Ch3_4LowHz
        '
        Me.tbAVC5_CfmCal1Ch3_4LowHz.Location = New System.Drawing.Point(165, 94)
        Me.tbAVC5_CfmCal1Ch3_4LowHz.Name = "tbAVC5_CfmCal1Ch3_4LowHz"
        Me.tbAVC5_CfmCal1Ch3_4LowHz.ReadOnly = True
        Me.tbAVC5_CfmCal1Ch3_4LowHz.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_CfmCal1Ch3_4LowHz.TabIndex = 40
        Me.tbAVC5_CfmCal1Ch3_4LowHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(106, 71)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(53, 13)
        Me.Label60.TabIndex = 38
        Me.Label60.Text = "CFMCal1:"
        '
        'tbAVC5_adjCfm1
        '
        Me.tbAVC5_adjCfm1.Location = New System.Drawing.Point(165, 42)
        Me.tbAVC5_adjCfm1.Name = "tbAVC5_adjCfm1"
        Me.tbAVC5_adjCfm1.ReadOnly = True
        Me.tbAVC5_adjCfm1.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_adjCfm1.TabIndex = 35
        Me.tbAVC5_adjCfm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(108, 19)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(51, 13)
        Me.Label64.TabIndex = 29
        Me.Label64.Text = "Valve ID:"
        '
        'Label628
        '
        Me.Label628.AutoSize = True
        Me.Label628.Location = New System.Drawing.Point(72, 45)
        Me.Label628.Name = "Label628"
        Me.Label628.Size = New System.Drawing.Size(87, 13)
        Me.Label628.TabIndex = 28
        Me.Label628.Text = "CFM Adjustment:"
        '
        'tbAVC5_vlvId2
        '
        Me.tbAVC5_vlvId2.Location = New System.Drawing.Point(165, 16)
        Me.tbAVC5_vlvId2.Name = "tbAVC5_vlvId2"
        Me.tbAVC5_vlvId2.ReadOnly = True
        Me.tbAVC5_vlvId2.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vlvId2.TabIndex = 27
        Me.tbAVC5_vlvId2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_CfmCal1
        '
        Me.tbAVC5_CfmCal1.Location = New System.Drawing.Point(165, 68)
        Me.tbAVC5_CfmCal1.Name = "tbAVC5_CfmCal1"
        Me.tbAVC5_CfmCal1.ReadOnly = True
        Me.tbAVC5_CfmCal1.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_CfmCal1.TabIndex = 37
        Me.tbAVC5_CfmCal1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tpAVC5_DisplayUnits
        '
        Me.tpAVC5_DisplayUnits.AutoScroll = True
        Me.tpAVC5_DisplayUnits.AutoScrollMargin = New System.Drawing.Size(0, 20)
        Me.tpAVC5_DisplayUnits.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC5_DisplayUnits.Controls.Add(Me.Label746)
        Me.tpAVC5_DisplayUnits.Controls.Add(Me.Label747)
        Me.tpAVC5_DisplayUnits.Controls.Add(Me.tbAVC5_DisplayVelUnits)
        Me.tpAVC5_DisplayUnits.Controls.Add(Me.tbAVC5_DisplayVolUnits)
        Me.tpAVC5_DisplayUnits.Controls.Add(Me.Label707)
        Me.tpAVC5_DisplayUnits.Controls.Add(Me.Label708)
        Me.tpAVC5_DisplayUnits.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC5_DisplayUnits.Name = "tpAVC5_DisplayUnits"
        Me.tpAVC5_DisplayUnits.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC5_DisplayUnits.Size = New System.Drawing.Size(509, 600)
        Me.tpAVC5_DisplayUnits.TabIndex = 10
        Me.tpAVC5_DisplayUnits.Text = "Display Units"
        Me.tpAVC5_DisplayUnits.ToolTipText = "Flow Relevant Settings"
        '
        'Label746
        '
        Me.Label746.AutoSize = True
        Me.Label746.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label746.Location = New System.Drawing.Point(275, 51)
        Me.Label746.Name = "Label746"
        Me.Label746.Size = New System.Drawing.Size(170, 13)
        Me.Label746.TabIndex = 84
        Me.Label746.Text = "(Velocity units for attached display)"
        '
        'Label747
        '
        Me.Label747.AutoSize = True
        Me.Label747.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label747.Location = New System.Drawing.Point(275, 25)
        Me.Label747.Name = "Label747"
        Me.Label747.Size = New System.Drawing.Size(168, 13)
        Me.Label747.TabIndex = 83
        Me.Label747.Text = "(Volume units for attached display)"
        '
        'tbAVC5_DisplayVelUnits
        '
        Me.tbAVC5_DisplayVelUnits.Location = New System.Drawing.Point(169, 48)
        Me.tbAVC5_DisplayVelUnits.Name = "tbAVC5_DisplayVelUnits"
        Me.tbAVC5_DisplayVelUnits.ReadOnly = True
        Me.tbAVC5_DisplayVelUnits.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_DisplayVelUnits.TabIndex = 77
        Me.tbAVC5_DisplayVelUnits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_DisplayVolUnits
        '
        Me.tbAVC5_DisplayVolUnits.Location = New System.Drawing.Point(169, 22)
        Me.tbAVC5_DisplayVolUnits.Name = "tbAVC5_DisplayVolUnits"
        Me.tbAVC5_DisplayVolUnits.ReadOnly = True
        Me.tbAVC5_DisplayVolUnits.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_DisplayVolUnits.TabIndex = 76
        Me.tbAVC5_DisplayVolUnits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label707
        '
        Me.Label707.AutoSize = True
        Me.Label707.Location = New System.Drawing.Point(56, 51)
        Me.Label707.Name = "Label707"
        Me.Label707.Size = New System.Drawing.Size(111, 13)
        Me.Label707.TabIndex = 28
        Me.Label707.Text = "Display Velocity Units:"
        '
        'Label708
        '
        Me.Label708.AutoSize = True
        Me.Label708.Location = New System.Drawing.Point(54, 25)
        Me.Label708.Name = "Label708"
        Me.Label708.Size = New System.Drawing.Size(109, 13)
        Me.Label708.TabIndex = 27
        Me.Label708.Text = "Display Volume Units:"
        '
        'tpAVC5_BACnet
        '
        Me.tpAVC5_BACnet.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC5_BACnet.Controls.Add(Me.Label722)
        Me.tpAVC5_BACnet.Controls.Add(Me.tbAVC5_flPid_BacPrioLvl)
        Me.tpAVC5_BACnet.Controls.Add(Me.Label715)
        Me.tpAVC5_BACnet.Controls.Add(Me.Label748)
        Me.tpAVC5_BACnet.Controls.Add(Me.Label749)
        Me.tpAVC5_BACnet.Controls.Add(Me.tbAVC5_BacNetVelUnits)
        Me.tpAVC5_BACnet.Controls.Add(Me.tbAVC5_BacNetVolUnits)
        Me.tpAVC5_BACnet.Controls.Add(Me.Label717)
        Me.tpAVC5_BACnet.Controls.Add(Me.Label709)
        Me.tpAVC5_BACnet.Controls.Add(Me.Label758)
        Me.tpAVC5_BACnet.Controls.Add(Me.Label757)
        Me.tpAVC5_BACnet.Controls.Add(Me.Label744)
        Me.tpAVC5_BACnet.Controls.Add(Me.Label760)
        Me.tpAVC5_BACnet.Controls.Add(Me.tbAVC5_flSafeSet_bacNETDefaultStpt)
        Me.tpAVC5_BACnet.Controls.Add(Me.Label761)
        Me.tpAVC5_BACnet.Controls.Add(Me.Label754)
        Me.tpAVC5_BACnet.Controls.Add(Me.Label755)
        Me.tpAVC5_BACnet.Controls.Add(Me.Label756)
        Me.tpAVC5_BACnet.Controls.Add(Me.tbAVC5_BACnetFHSetpointDi2State)
        Me.tpAVC5_BACnet.Controls.Add(Me.tbAVC5_BACnetFHSetpointDi1State)
        Me.tpAVC5_BACnet.Controls.Add(Me.tbAVC5_BACnetFHSetpointDi2Enabled)
        Me.tpAVC5_BACnet.Controls.Add(Me.tbAVC5_BACnetFHSetpointDi1Enabled)
        Me.tpAVC5_BACnet.Controls.Add(Me.tbAVC5_BACnetFHSetpointText)
        Me.tpAVC5_BACnet.Controls.Add(Me.tbAVC5_BACnetFHSetpointValue)
        Me.tpAVC5_BACnet.Controls.Add(Me.tbAVC5_BACnetDeviceObjectDescription)
        Me.tpAVC5_BACnet.Controls.Add(Me.tbAVC5_BACnetDeviceObjectName)
        Me.tpAVC5_BACnet.Controls.Add(Me.tbAVC5_BACnetSpeed)
        Me.tpAVC5_BACnet.Controls.Add(Me.Label706)
        Me.tpAVC5_BACnet.Controls.Add(Me.Label710)
        Me.tpAVC5_BACnet.Controls.Add(Me.Label719)
        Me.tpAVC5_BACnet.Controls.Add(Me.Label720)
        Me.tpAVC5_BACnet.Controls.Add(Me.Label752)
        Me.tpAVC5_BACnet.Controls.Add(Me.Label753)
        Me.tpAVC5_BACnet.Controls.Add(Me.Label703)
        Me.tpAVC5_BACnet.Controls.Add(Me.Label704)
        Me.tpAVC5_BACnet.Controls.Add(Me.Label705)
        Me.tpAVC5_BACnet.Controls.Add(Me.Label689)
        Me.tpAVC5_BACnet.Controls.Add(Me.Label686)
        Me.tpAVC5_BACnet.Controls.Add(Me.Label682)
        Me.tpAVC5_BACnet.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC5_BACnet.Name = "tpAVC5_BACnet"
        Me.tpAVC5_BACnet.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC5_BACnet.Size = New System.Drawing.Size(509, 600)
        Me.tpAVC5_BACnet.TabIndex = 11
        Me.tpAVC5_BACnet.Text = "BACnet"
        Me.tpAVC5_BACnet.ToolTipText = "BACnet Relevant Settings"
        '
        'Label722
        '
        Me.Label722.AutoSize = True
        Me.Label722.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label722.Location = New System.Drawing.Point(275, 338)
        Me.Label722.Name = "Label722"
        Me.Label722.Size = New System.Drawing.Size(145, 13)
        Me.Label722.TabIndex = 91
        Me.Label722.Text = "(FL Pid BACnet Priority Level)"
        '
        'tbAVC5_flPid_BacPrioLvl
        '
        Me.tbAVC5_flPid_BacPrioLvl.Location = New System.Drawing.Point(169, 335)
        Me.tbAVC5_flPid_BacPrioLvl.Name = "tbAVC5_flPid_BacPrioLvl"
        Me.tbAVC5_flPid_BacPrioLvl.ReadOnly = True
        Me.tbAVC5_flPid_BacPrioLvl.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_flPid_BacPrioLvl.TabIndex = 90
        Me.tbAVC5_flPid_BacPrioLvl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label715
        '
        Me.Label715.AutoSize = True
        Me.Label715.Location = New System.Drawing.Point(24, 338)
        Me.Label715.Name = "Label715"
        Me.Label715.Size = New System.Drawing.Size(139, 13)
        Me.Label715.TabIndex = 89
        Me.Label715.Text = "FLPid BACnet Priority Level:"
        '
        'Label748
        '
        Me.Label748.AutoSize = True
        Me.Label748.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label748.Location = New System.Drawing.Point(275, 312)
        Me.Label748.Name = "Label748"
        Me.Label748.Size = New System.Drawing.Size(131, 13)
        Me.Label748.TabIndex = 88
        Me.Label748.Text = "(Velocity Units for BACnet)"
        '
        'Label749
        '
        Me.Label749.AutoSize = True
        Me.Label749.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label749.Location = New System.Drawing.Point(275, 286)
        Me.Label749.Name = "Label749"
        Me.Label749.Size = New System.Drawing.Size(127, 13)
        Me.Label749.TabIndex = 87
        Me.Label749.Text = "(Volume units for BACnet)"
        '
        'tbAVC5_BacNetVelUnits
        '
        Me.tbAVC5_BacNetVelUnits.Location = New System.Drawing.Point(169, 309)
        Me.tbAVC5_BacNetVelUnits.Name = "tbAVC5_BacNetVelUnits"
        Me.tbAVC5_BacNetVelUnits.ReadOnly = True
        Me.tbAVC5_BacNetVelUnits.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_BacNetVelUnits.TabIndex = 86
        Me.tbAVC5_BacNetVelUnits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_BacNetVolUnits
        '
        Me.tbAVC5_BacNetVolUnits.Location = New System.Drawing.Point(169, 283)
        Me.tbAVC5_BacNetVolUnits.Name = "tbAVC5_BacNetVolUnits"
        Me.tbAVC5_BacNetVolUnits.ReadOnly = True
        Me.tbAVC5_BacNetVolUnits.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_BacNetVolUnits.TabIndex = 85
        Me.tbAVC5_BacNetVolUnits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label717
        '
        Me.Label717.AutoSize = True
        Me.Label717.Location = New System.Drawing.Point(52, 286)
        Me.Label717.Name = "Label717"
        Me.Label717.Size = New System.Drawing.Size(111, 13)
        Me.Label717.TabIndex = 83
        Me.Label717.Text = "BACnet Volume Units:"
        '
        'Label709
        '
        Me.Label709.AutoSize = True
        Me.Label709.Location = New System.Drawing.Point(50, 312)
        Me.Label709.Name = "Label709"
        Me.Label709.Size = New System.Drawing.Size(113, 13)
        Me.Label709.TabIndex = 84
        Me.Label709.Text = "BACnet Velocity Units:"
        '
        'Label758
        '
        Me.Label758.AutoSize = True
        Me.Label758.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label758.Location = New System.Drawing.Point(275, 234)
        Me.Label758.Name = "Label758"
        Me.Label758.Size = New System.Drawing.Size(157, 13)
        Me.Label758.TabIndex = 32
        Me.Label758.Text = "(Fume hood digital input 2 state)"
        '
        'Label757
        '
        Me.Label757.AutoSize = True
        Me.Label757.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label757.Location = New System.Drawing.Point(275, 208)
        Me.Label757.Name = "Label757"
        Me.Label757.Size = New System.Drawing.Size(157, 13)
        Me.Label757.TabIndex = 31
        Me.Label757.Text = "(Fume hood digital input 1 state)"
        '
        'Label744
        '
        Me.Label744.AutoSize = True
        Me.Label744.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label744.Location = New System.Drawing.Point(275, 182)
        Me.Label744.Name = "Label744"
        Me.Label744.Size = New System.Drawing.Size(172, 13)
        Me.Label744.TabIndex = 30
        Me.Label744.Text = "(Fume hood digital input 2 enabled)"
        '
        'Label760
        '
        Me.Label760.AutoSize = True
        Me.Label760.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label760.Location = New System.Drawing.Point(275, 260)
        Me.Label760.Name = "Label760"
        Me.Label760.Size = New System.Drawing.Size(153, 13)
        Me.Label760.TabIndex = 29
        Me.Label760.Text = "(BACnet Default Flow Setpoint)"
        '
        'tbAVC5_flSafeSet_bacNETDefaultStpt
        '
        Me.tbAVC5_flSafeSet_bacNETDefaultStpt.Location = New System.Drawing.Point(169, 257)
        Me.tbAVC5_flSafeSet_bacNETDefaultStpt.Name = "tbAVC5_flSafeSet_bacNETDefaultStpt"
        Me.tbAVC5_flSafeSet_bacNETDefaultStpt.ReadOnly = True
        Me.tbAVC5_flSafeSet_bacNETDefaultStpt.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_flSafeSet_bacNETDefaultStpt.TabIndex = 28
        Me.tbAVC5_flSafeSet_bacNETDefaultStpt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label761
        '
        Me.Label761.AutoSize = True
        Me.Label761.Location = New System.Drawing.Point(77, 260)
        Me.Label761.Name = "Label761"
        Me.Label761.Size = New System.Drawing.Size(86, 13)
        Me.Label761.TabIndex = 27
        Me.Label761.Text = "Default Setpoint:"
        '
        'Label754
        '
        Me.Label754.AutoSize = True
        Me.Label754.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label754.Location = New System.Drawing.Point(275, 156)
        Me.Label754.Name = "Label754"
        Me.Label754.Size = New System.Drawing.Size(172, 13)
        Me.Label754.TabIndex = 23
        Me.Label754.Text = "(Fume hood digital input 1 enabled)"
        '
        'Label755
        '
        Me.Label755.AutoSize = True
        Me.Label755.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label755.Location = New System.Drawing.Point(275, 130)
        Me.Label755.Name = "Label755"
        Me.Label755.Size = New System.Drawing.Size(126, 13)
        Me.Label755.TabIndex = 22
        Me.Label755.Text = "(Fume hood setpoint text)"
        '
        'Label756
        '
        Me.Label756.AutoSize = True
        Me.Label756.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label756.Location = New System.Drawing.Point(275, 104)
        Me.Label756.Name = "Label756"
        Me.Label756.Size = New System.Drawing.Size(106, 13)
        Me.Label756.TabIndex = 21
        Me.Label756.Text = "(Fume hood setpoint)"
        '
        'tbAVC5_BACnetFHSetpointDi2State
        '
        Me.tbAVC5_BACnetFHSetpointDi2State.Location = New System.Drawing.Point(169, 231)
        Me.tbAVC5_BACnetFHSetpointDi2State.Name = "tbAVC5_BACnetFHSetpointDi2State"
        Me.tbAVC5_BACnetFHSetpointDi2State.ReadOnly = True
        Me.tbAVC5_BACnetFHSetpointDi2State.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_BACnetFHSetpointDi2State.TabIndex = 20
        Me.tbAVC5_BACnetFHSetpointDi2State.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_BACnetFHSetpointDi1State
        '
        Me.tbAVC5_BACnetFHSetpointDi1State.Location = New System.Drawing.Point(169, 205)
        Me.tbAVC5_BACnetFHSetpointDi1State.Name = "tbAVC5_BACnetFHSetpointDi1State"
        Me.tbAVC5_BACnetFHSetpointDi1State.ReadOnly = True
        Me.tbAVC5_BACnetFHSetpointDi1State.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_BACnetFHSetpointDi1State.TabIndex = 19
        Me.tbAVC5_BACnetFHSetpointDi1State.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_BACnetFHSetpointDi2Enabled
        '
        Me.tbAVC5_BACnetFHSetpointDi2Enabled.Location = New System.Drawing.Point(169, 179)
        Me.tbAVC5_BACnetFHSetpointDi2Enabled.Name = "tbAVC5_BACnetFHSetpointDi2Enabled"
        Me.tbAVC5_BACnetFHSetpointDi2Enabled.ReadOnly = True
        Me.tbAVC5_BACnetFHSetpointDi2Enabled.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_BACnetFHSetpointDi2Enabled.TabIndex = 18
        Me.tbAVC5_BACnetFHSetpointDi2Enabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_BACnetFHSetpointDi1Enabled
        '
        Me.tbAVC5_BACnetFHSetpointDi1Enabled.Location = New System.Drawing.Point(169, 153)
        Me.tbAVC5_BACnetFHSetpointDi1Enabled.Name = "tbAVC5_BACnetFHSetpointDi1Enabled"
        Me.tbAVC5_BACnetFHSetpointDi1Enabled.ReadOnly = True
        Me.tbAVC5_BACnetFHSetpointDi1Enabled.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_BACnetFHSetpointDi1Enabled.TabIndex = 17
        Me.tbAVC5_BACnetFHSetpointDi1Enabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_BACnetFHSetpointText
        '
        Me.tbAVC5_BACnetFHSetpointText.Location = New System.Drawing.Point(169, 127)
        Me.tbAVC5_BACnetFHSetpointText.Name = "tbAVC5_BACnetFHSetpointText"
        Me.tbAVC5_BACnetFHSetpointText.ReadOnly = True
        Me.tbAVC5_BACnetFHSetpointText.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_BACnetFHSetpointText.TabIndex = 16
        Me.tbAVC5_BACnetFHSetpointText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_BACnetFHSetpointValue
        '
        Me.tbAVC5_BACnetFHSetpointValue.Location = New System.Drawing.Point(169, 101)
        Me.tbAVC5_BACnetFHSetpointValue.Name = "tbAVC5_BACnetFHSetpointValue"
        Me.tbAVC5_BACnetFHSetpointValue.ReadOnly = True
        Me.tbAVC5_BACnetFHSetpointValue.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_BACnetFHSetpointValue.TabIndex = 15
        Me.tbAVC5_BACnetFHSetpointValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_BACnetDeviceObjectDescription
        '
        Me.tbAVC5_BACnetDeviceObjectDescription.Location = New System.Drawing.Point(169, 75)
        Me.tbAVC5_BACnetDeviceObjectDescription.Name = "tbAVC5_BACnetDeviceObjectDescription"
        Me.tbAVC5_BACnetDeviceObjectDescription.ReadOnly = True
        Me.tbAVC5_BACnetDeviceObjectDescription.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_BACnetDeviceObjectDescription.TabIndex = 14
        Me.tbAVC5_BACnetDeviceObjectDescription.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_BACnetDeviceObjectName
        '
        Me.tbAVC5_BACnetDeviceObjectName.Location = New System.Drawing.Point(169, 49)
        Me.tbAVC5_BACnetDeviceObjectName.Name = "tbAVC5_BACnetDeviceObjectName"
        Me.tbAVC5_BACnetDeviceObjectName.ReadOnly = True
        Me.tbAVC5_BACnetDeviceObjectName.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_BACnetDeviceObjectName.TabIndex = 13
        Me.tbAVC5_BACnetDeviceObjectName.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_BACnetSpeed
        '
        Me.tbAVC5_BACnetSpeed.Location = New System.Drawing.Point(169, 23)
        Me.tbAVC5_BACnetSpeed.Name = "tbAVC5_BACnetSpeed"
        Me.tbAVC5_BACnetSpeed.ReadOnly = True
        Me.tbAVC5_BACnetSpeed.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_BACnetSpeed.TabIndex = 12
        Me.tbAVC5_BACnetSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label706
        '
        Me.Label706.AutoSize = True
        Me.Label706.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label706.Location = New System.Drawing.Point(275, 78)
        Me.Label706.Name = "Label706"
        Me.Label706.Size = New System.Drawing.Size(142, 13)
        Me.Label706.TabIndex = 11
        Me.Label706.Text = "(BACnet Device Description)"
        '
        'Label710
        '
        Me.Label710.AutoSize = True
        Me.Label710.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label710.Location = New System.Drawing.Point(275, 52)
        Me.Label710.Name = "Label710"
        Me.Label710.Size = New System.Drawing.Size(115, 13)
        Me.Label710.TabIndex = 10
        Me.Label710.Text = "(BACnet Device name)"
        '
        'Label719
        '
        Me.Label719.AutoSize = True
        Me.Label719.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label719.Location = New System.Drawing.Point(275, 26)
        Me.Label719.Name = "Label719"
        Me.Label719.Size = New System.Drawing.Size(103, 13)
        Me.Label719.TabIndex = 9
        Me.Label719.Text = "(BACnet Baud Rate)"
        '
        'Label720
        '
        Me.Label720.AutoSize = True
        Me.Label720.Location = New System.Drawing.Point(46, 234)
        Me.Label720.Name = "Label720"
        Me.Label720.Size = New System.Drawing.Size(117, 13)
        Me.Label720.TabIndex = 8
        Me.Label720.Text = "FH Setpoint DI-2 State:"
        '
        'Label752
        '
        Me.Label752.AutoSize = True
        Me.Label752.Location = New System.Drawing.Point(46, 208)
        Me.Label752.Name = "Label752"
        Me.Label752.Size = New System.Drawing.Size(117, 13)
        Me.Label752.TabIndex = 7
        Me.Label752.Text = "FH Setpoint DI-1 State:"
        '
        'Label753
        '
        Me.Label753.AutoSize = True
        Me.Label753.Location = New System.Drawing.Point(32, 182)
        Me.Label753.Name = "Label753"
        Me.Label753.Size = New System.Drawing.Size(131, 13)
        Me.Label753.TabIndex = 6
        Me.Label753.Text = "FH Setpoint DI-2 Enabled:"
        '
        'Label703
        '
        Me.Label703.AutoSize = True
        Me.Label703.Location = New System.Drawing.Point(32, 156)
        Me.Label703.Name = "Label703"
        Me.Label703.Size = New System.Drawing.Size(131, 13)
        Me.Label703.TabIndex = 5
        Me.Label703.Text = "FH Setpoint DI-1 Enabled:"
        '
        'Label704
        '
        Me.Label704.AutoSize = True
        Me.Label704.Location = New System.Drawing.Point(73, 130)
        Me.Label704.Name = "Label704"
        Me.Label704.Size = New System.Drawing.Size(90, 13)
        Me.Label704.TabIndex = 4
        Me.Label704.Text = "FH Setpoint Text:"
        '
        'Label705
        '
        Me.Label705.AutoSize = True
        Me.Label705.Location = New System.Drawing.Point(67, 104)
        Me.Label705.Name = "Label705"
        Me.Label705.Size = New System.Drawing.Size(96, 13)
        Me.Label705.TabIndex = 3
        Me.Label705.Text = "FH Setpoint Value:"
        '
        'Label689
        '
        Me.Label689.AutoSize = True
        Me.Label689.Location = New System.Drawing.Point(41, 78)
        Me.Label689.Name = "Label689"
        Me.Label689.Size = New System.Drawing.Size(122, 13)
        Me.Label689.TabIndex = 2
        Me.Label689.Text = "Device Obj. Description:"
        '
        'Label686
        '
        Me.Label686.AutoSize = True
        Me.Label686.Location = New System.Drawing.Point(54, 52)
        Me.Label686.Name = "Label686"
        Me.Label686.Size = New System.Drawing.Size(109, 13)
        Me.Label686.TabIndex = 1
        Me.Label686.Text = "Device Object Name:"
        '
        'Label682
        '
        Me.Label682.AutoSize = True
        Me.Label682.Location = New System.Drawing.Point(122, 26)
        Me.Label682.Name = "Label682"
        Me.Label682.Size = New System.Drawing.Size(41, 13)
        Me.Label682.TabIndex = 0
        Me.Label682.Text = "Speed:"
        '
        'tpAVC5_ControlSettings
        '
        Me.tpAVC5_ControlSettings.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label750)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label751)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.tbAVC5_FtunefAtFilterMax)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.tbAVC5_FtuneFilterMax)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label711)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label712)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label740)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.tbAVC5_DuctArea)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label633)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label728)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label729)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label730)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label731)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label732)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label733)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label734)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label735)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.tbAVC5_DisplayedFvSecondFilter)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.tbAVC5_AoFaceOpenAreaFilter)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.tbAVC5_DisplayedFaceOpenAreaFilter)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.tbAVC5_AOFvFilter)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.tbAVC5_DisplayedFvFilter)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.tbAVC5_AoCfmFilter)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.tbAVC5_DisplayedCfmFilter)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.tbAVC5_flFactor)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label698)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label699)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label700)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label701)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label702)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label691)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label692)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label693)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label721)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.tbAVC5_flPid_MinFlow)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label714)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label723)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label724)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label725)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label726)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label727)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.tbAVC5_flPid_DeadBand)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.tbAVC5_flPid_Action)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.tbAVC5_flPid_D)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.tbAVC5_flPid_I)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.tbAVC5_flPid_P)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label716)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label718)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label695)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label696)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label697)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label1493)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.tbAVC5_FlashCount)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label1503)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label764)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.tbAVC5_avSet1_Mode)
        Me.tpAVC5_ControlSettings.Controls.Add(Me.Label763)
        Me.tpAVC5_ControlSettings.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC5_ControlSettings.Name = "tpAVC5_ControlSettings"
        Me.tpAVC5_ControlSettings.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC5_ControlSettings.Size = New System.Drawing.Size(509, 600)
        Me.tpAVC5_ControlSettings.TabIndex = 13
        Me.tpAVC5_ControlSettings.Text = "Control Settings"
        '
        'Label750
        '
        Me.Label750.AutoSize = True
        Me.Label750.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label750.Location = New System.Drawing.Point(275, 538)
        Me.Label750.Name = "Label750"
        Me.Label750.Size = New System.Drawing.Size(109, 13)
        Me.Label750.TabIndex = 124
        Me.Label750.Text = "(Ftune F at Filter Max)"
        '
        'Label751
        '
        Me.Label751.AutoSize = True
        Me.Label751.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label751.Location = New System.Drawing.Point(275, 512)
        Me.Label751.Name = "Label751"
        Me.Label751.Size = New System.Drawing.Size(88, 13)
        Me.Label751.TabIndex = 123
        Me.Label751.Text = "(Ftune Filter Max)"
        '
        'tbAVC5_FtunefAtFilterMax
        '
        Me.tbAVC5_FtunefAtFilterMax.Location = New System.Drawing.Point(169, 535)
        Me.tbAVC5_FtunefAtFilterMax.Name = "tbAVC5_FtunefAtFilterMax"
        Me.tbAVC5_FtunefAtFilterMax.ReadOnly = True
        Me.tbAVC5_FtunefAtFilterMax.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_FtunefAtFilterMax.TabIndex = 122
        Me.tbAVC5_FtunefAtFilterMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_FtuneFilterMax
        '
        Me.tbAVC5_FtuneFilterMax.Location = New System.Drawing.Point(169, 509)
        Me.tbAVC5_FtuneFilterMax.Name = "tbAVC5_FtuneFilterMax"
        Me.tbAVC5_FtuneFilterMax.ReadOnly = True
        Me.tbAVC5_FtuneFilterMax.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_FtuneFilterMax.TabIndex = 121
        Me.tbAVC5_FtuneFilterMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label711
        '
        Me.Label711.AutoSize = True
    End Sub

End Class
