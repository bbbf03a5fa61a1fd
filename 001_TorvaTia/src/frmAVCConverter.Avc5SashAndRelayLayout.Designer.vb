Partial Class frmAVCConverter
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        '
        'lblAVC5_AirfoilSlotHeightUnits
        '
        Me.lblAVC5_AirfoilSlotHeightUnits.AutoSize = True
        Me.lblAVC5_AirfoilSlotHeightUnits.Location = New System.Drawing.Point(275, 95)
        Me.lblAVC5_AirfoilSlotHeightUnits.Name = "lblAVC5_AirfoilSlotHeightUnits"
        Me.lblAVC5_AirfoilSlotHeightUnits.Size = New System.Drawing.Size(18, 13)
        Me.lblAVC5_AirfoilSlotHeightUnits.TabIndex = 53
        Me.lblAVC5_AirfoilSlotHeightUnits.Text = "in."
        '
        'lblAVC5_MaxVertSashHeightUnits
        '
        Me.lblAVC5_MaxVertSashHeightUnits.AutoSize = True
        Me.lblAVC5_MaxVertSashHeightUnits.Location = New System.Drawing.Point(275, 69)
        Me.lblAVC5_MaxVertSashHeightUnits.Name = "lblAVC5_MaxVertSashHeightUnits"
        Me.lblAVC5_MaxVertSashHeightUnits.Size = New System.Drawing.Size(18, 13)
        Me.lblAVC5_MaxVertSashHeightUnits.TabIndex = 52
        Me.lblAVC5_MaxVertSashHeightUnits.Text = "in."
        '
        'lblAVC5_MaxVertSashWidthUnits
        '
        Me.lblAVC5_MaxVertSashWidthUnits.AutoSize = True
        Me.lblAVC5_MaxVertSashWidthUnits.Location = New System.Drawing.Point(275, 44)
        Me.lblAVC5_MaxVertSashWidthUnits.Name = "lblAVC5_MaxVertSashWidthUnits"
        Me.lblAVC5_MaxVertSashWidthUnits.Size = New System.Drawing.Size(18, 13)
        Me.lblAVC5_MaxVertSashWidthUnits.TabIndex = 51
        Me.lblAVC5_MaxVertSashWidthUnits.Text = "in."
        '
        'Label795
        '
        Me.Label795.AutoSize = True
        Me.Label795.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label795.Location = New System.Drawing.Point(299, 403)
        Me.Label795.Name = "Label795"
        Me.Label795.Size = New System.Drawing.Size(177, 13)
        Me.Label795.TabIndex = 50
        Me.Label795.Text = "(Volume Setpoint in hibernate mode)"
        '
        'tbAVC5_avSet3_oosVolCtrlStpt
        '
        Me.tbAVC5_avSet3_oosVolCtrlStpt.Location = New System.Drawing.Point(169, 400)
        Me.tbAVC5_avSet3_oosVolCtrlStpt.Name = "tbAVC5_avSet3_oosVolCtrlStpt"
        Me.tbAVC5_avSet3_oosVolCtrlStpt.ReadOnly = True
        Me.tbAVC5_avSet3_oosVolCtrlStpt.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_avSet3_oosVolCtrlStpt.TabIndex = 49
        Me.tbAVC5_avSet3_oosVolCtrlStpt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label796
        '
        Me.Label796.AutoSize = True
        Me.Label796.Location = New System.Drawing.Point(4, 403)
        Me.Label796.Name = "Label796"
        Me.Label796.Size = New System.Drawing.Size(162, 13)
        Me.Label796.TabIndex = 48
        Me.Label796.Text = "Out of Service Vol. Ctrl. Setpoint:"
        '
        'Label793
        '
        Me.Label793.AutoSize = True
        Me.Label793.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label793.Location = New System.Drawing.Point(299, 377)
        Me.Label793.Name = "Label793"
        Me.Label793.Size = New System.Drawing.Size(177, 13)
        Me.Label793.TabIndex = 47
        Me.Label793.Text = "(Minimum sash % in hibernate mode)"
        '
        'tbAVC5_avSet2_oosMinSashPercent
        '
        Me.tbAVC5_avSet2_oosMinSashPercent.Location = New System.Drawing.Point(169, 374)
        Me.tbAVC5_avSet2_oosMinSashPercent.Name = "tbAVC5_avSet2_oosMinSashPercent"
        Me.tbAVC5_avSet2_oosMinSashPercent.ReadOnly = True
        Me.tbAVC5_avSet2_oosMinSashPercent.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_avSet2_oosMinSashPercent.TabIndex = 46
        Me.tbAVC5_avSet2_oosMinSashPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label794
        '
        Me.Label794.AutoSize = True
        Me.Label794.Location = New System.Drawing.Point(30, 377)
        Me.Label794.Name = "Label794"
        Me.Label794.Size = New System.Drawing.Size(136, 13)
        Me.Label794.TabIndex = 45
        Me.Label794.Text = "Out of Service Min Sash %:"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(102, 7)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(264, 13)
        Me.Label51.TabIndex = 29
        Me.Label51.Text = "Measurements are in feet to 3 decimal places"
        Me.Label51.Visible = False
        '
        'Label496
        '
        Me.Label496.AutoSize = True
        Me.Label496.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label496.Location = New System.Drawing.Point(299, 351)
        Me.Label496.Name = "Label496"
        Me.Label496.Size = New System.Drawing.Size(152, 13)
        Me.Label496.TabIndex = 44
        Me.Label496.Text = "(Raw Minimum Horiz. Opening)"
        '
        'Label497
        '
        Me.Label497.AutoSize = True
        Me.Label497.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label497.Location = New System.Drawing.Point(299, 325)
        Me.Label497.Name = "Label497"
        Me.Label497.Size = New System.Drawing.Size(155, 13)
        Me.Label497.TabIndex = 43
        Me.Label497.Text = "(Raw Maximum Horiz. Opening)"
        '
        'Label498
        '
        Me.Label498.AutoSize = True
        Me.Label498.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label498.Location = New System.Drawing.Point(299, 300)
        Me.Label498.Name = "Label498"
        Me.Label498.Size = New System.Drawing.Size(147, 13)
        Me.Label498.TabIndex = 42
        Me.Label498.Text = "(Raw Minimum Vert. Opening)"
        '
        'Label499
        '
        Me.Label499.AutoSize = True
        Me.Label499.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label499.Location = New System.Drawing.Point(299, 274)
        Me.Label499.Name = "Label499"
        Me.Label499.Size = New System.Drawing.Size(150, 13)
        Me.Label499.TabIndex = 41
        Me.Label499.Text = "(Raw Maximum Vert. Opening)"
        '
        'Label500
        '
        Me.Label500.AutoSize = True
        Me.Label500.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label500.Location = New System.Drawing.Point(299, 249)
        Me.Label500.Name = "Label500"
        Me.Label500.Size = New System.Drawing.Size(81, 13)
        Me.Label500.TabIndex = 40
        Me.Label500.Text = "(0 if Off, 1 if On)"
        '
        'Label501
        '
        Me.Label501.AutoSize = True
        Me.Label501.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label501.Location = New System.Drawing.Point(299, 223)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(164, 13)
        Me.Label501.TabIndex = 39
        Me.Label501.Text = "(Adjustment Value for Open Area)"
        '
        'Label502
        '
        Me.Label502.AutoSize = True
        Me.Label502.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label502.Location = New System.Drawing.Point(300, 194)
        Me.Label502.Name = "Label502"
        Me.Label502.Size = New System.Drawing.Size(145, 26)
        Me.Label502.TabIndex = 38
        Me.Label502.Text = "[0 = No Sash, 1 = Vert. Only, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2 = Horiz. Only, 3 = Combo]"
        '
        'Label503
        '
        Me.Label503.AutoSize = True
        Me.Label503.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label503.Location = New System.Drawing.Point(299, 171)
        Me.Label503.Name = "Label503"
        Me.Label503.Size = New System.Drawing.Size(154, 13)
        Me.Label503.TabIndex = 37
        Me.Label503.Text = "(Maximum height of horiz. sash)"
        '
        'Label504
        '
        Me.Label504.AutoSize = True
        Me.Label504.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label504.Location = New System.Drawing.Point(299, 146)
        Me.Label504.Name = "Label504"
        Me.Label504.Size = New System.Drawing.Size(150, 13)
        Me.Label504.TabIndex = 36
        Me.Label504.Text = "(Maximum width of horiz. sash)"
        '
        'Label505
        '
        Me.Label505.AutoSize = True
        Me.Label505.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label505.Location = New System.Drawing.Point(299, 120)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(132, 13)
        Me.Label505.TabIndex = 35
        Me.Label505.Text = "(Height of the Bypass Slot)"
        '
        'Label506
        '
        Me.Label506.AutoSize = True
        Me.Label506.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label506.Location = New System.Drawing.Point(299, 92)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(123, 13)
        Me.Label506.TabIndex = 34
        Me.Label506.Text = "(Height of the Airfoil Slot)"
        '
        'Label507
        '
        Me.Label507.AutoSize = True
        Me.Label507.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label507.Location = New System.Drawing.Point(299, 67)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(150, 13)
        Me.Label507.TabIndex = 33
        Me.Label507.Text = "(Maximum height of vert. sash)"
        '
        'Label508
        '
        Me.Label508.AutoSize = True
        Me.Label508.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label508.Location = New System.Drawing.Point(299, 44)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(146, 13)
        Me.Label508.TabIndex = 32
        Me.Label508.Text = "(Maximum width of vert. sash)"
        '
        'tbAVC5_sashDefMinHorzOpenRaw
        '
        Me.tbAVC5_sashDefMinHorzOpenRaw.Location = New System.Drawing.Point(169, 348)
        Me.tbAVC5_sashDefMinHorzOpenRaw.Name = "tbAVC5_sashDefMinHorzOpenRaw"
        Me.tbAVC5_sashDefMinHorzOpenRaw.ReadOnly = True
        Me.tbAVC5_sashDefMinHorzOpenRaw.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_sashDefMinHorzOpenRaw.TabIndex = 28
        Me.tbAVC5_sashDefMinHorzOpenRaw.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_sashDefMaxHorzOpenRaw
        '
        Me.tbAVC5_sashDefMaxHorzOpenRaw.Location = New System.Drawing.Point(169, 322)
        Me.tbAVC5_sashDefMaxHorzOpenRaw.Name = "tbAVC5_sashDefMaxHorzOpenRaw"
        Me.tbAVC5_sashDefMaxHorzOpenRaw.ReadOnly = True
        Me.tbAVC5_sashDefMaxHorzOpenRaw.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_sashDefMaxHorzOpenRaw.TabIndex = 27
        Me.tbAVC5_sashDefMaxHorzOpenRaw.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_sashDefMinVertOpenRaw
        '
        Me.tbAVC5_sashDefMinVertOpenRaw.Location = New System.Drawing.Point(169, 297)
        Me.tbAVC5_sashDefMinVertOpenRaw.Name = "tbAVC5_sashDefMinVertOpenRaw"
        Me.tbAVC5_sashDefMinVertOpenRaw.ReadOnly = True
        Me.tbAVC5_sashDefMinVertOpenRaw.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_sashDefMinVertOpenRaw.TabIndex = 26
        Me.tbAVC5_sashDefMinVertOpenRaw.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_sashDefMaxVertOpenRaw
        '
        Me.tbAVC5_sashDefMaxVertOpenRaw.Location = New System.Drawing.Point(169, 271)
        Me.tbAVC5_sashDefMaxVertOpenRaw.Name = "tbAVC5_sashDefMaxVertOpenRaw"
        Me.tbAVC5_sashDefMaxVertOpenRaw.ReadOnly = True
        Me.tbAVC5_sashDefMaxVertOpenRaw.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_sashDefMaxVertOpenRaw.TabIndex = 25
        Me.tbAVC5_sashDefMaxVertOpenRaw.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_sashDefSashSensorFaultEnable
        '
        Me.tbAVC5_sashDefSashSensorFaultEnable.Location = New System.Drawing.Point(169, 246)
        Me.tbAVC5_sashDefSashSensorFaultEnable.Name = "tbAVC5_sashDefSashSensorFaultEnable"
        Me.tbAVC5_sashDefSashSensorFaultEnable.ReadOnly = True
        Me.tbAVC5_sashDefSashSensorFaultEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_sashDefSashSensorFaultEnable.TabIndex = 24
        Me.tbAVC5_sashDefSashSensorFaultEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_sashDefFvOpenAreaAdjust
        '
        Me.tbAVC5_sashDefFvOpenAreaAdjust.Location = New System.Drawing.Point(169, 220)
        Me.tbAVC5_sashDefFvOpenAreaAdjust.Name = "tbAVC5_sashDefFvOpenAreaAdjust"
        Me.tbAVC5_sashDefFvOpenAreaAdjust.ReadOnly = True
        Me.tbAVC5_sashDefFvOpenAreaAdjust.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_sashDefFvOpenAreaAdjust.TabIndex = 23
        Me.tbAVC5_sashDefFvOpenAreaAdjust.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_sashDefSashMode
        '
        Me.tbAVC5_sashDefSashMode.Location = New System.Drawing.Point(169, 194)
        Me.tbAVC5_sashDefSashMode.Name = "tbAVC5_sashDefSashMode"
        Me.tbAVC5_sashDefSashMode.ReadOnly = True
        Me.tbAVC5_sashDefSashMode.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_sashDefSashMode.TabIndex = 22
        Me.tbAVC5_sashDefSashMode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_sashDefMaxHorzHeightFt
        '
        Me.tbAVC5_sashDefMaxHorzHeightFt.Location = New System.Drawing.Point(169, 168)
        Me.tbAVC5_sashDefMaxHorzHeightFt.Name = "tbAVC5_sashDefMaxHorzHeightFt"
        Me.tbAVC5_sashDefMaxHorzHeightFt.ReadOnly = True
        Me.tbAVC5_sashDefMaxHorzHeightFt.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_sashDefMaxHorzHeightFt.TabIndex = 21
        Me.tbAVC5_sashDefMaxHorzHeightFt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_sashDefMaxHorzWidthFt
        '
        Me.tbAVC5_sashDefMaxHorzWidthFt.Location = New System.Drawing.Point(169, 143)
        Me.tbAVC5_sashDefMaxHorzWidthFt.Name = "tbAVC5_sashDefMaxHorzWidthFt"
        Me.tbAVC5_sashDefMaxHorzWidthFt.ReadOnly = True
        Me.tbAVC5_sashDefMaxHorzWidthFt.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_sashDefMaxHorzWidthFt.TabIndex = 20
        Me.tbAVC5_sashDefMaxHorzWidthFt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_sashDefBypassSlotHeightFt
        '
        Me.tbAVC5_sashDefBypassSlotHeightFt.Location = New System.Drawing.Point(169, 117)
        Me.tbAVC5_sashDefBypassSlotHeightFt.Name = "tbAVC5_sashDefBypassSlotHeightFt"
        Me.tbAVC5_sashDefBypassSlotHeightFt.ReadOnly = True
        Me.tbAVC5_sashDefBypassSlotHeightFt.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_sashDefBypassSlotHeightFt.TabIndex = 19
        Me.tbAVC5_sashDefBypassSlotHeightFt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_sashDefAirFoilSlotHeightFt
        '
        Me.tbAVC5_sashDefAirFoilSlotHeightFt.Location = New System.Drawing.Point(169, 92)
        Me.tbAVC5_sashDefAirFoilSlotHeightFt.Name = "tbAVC5_sashDefAirFoilSlotHeightFt"
        Me.tbAVC5_sashDefAirFoilSlotHeightFt.ReadOnly = True
        Me.tbAVC5_sashDefAirFoilSlotHeightFt.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_sashDefAirFoilSlotHeightFt.TabIndex = 18
        Me.tbAVC5_sashDefAirFoilSlotHeightFt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_sashDefMaxVertHeightFt
        '
        Me.tbAVC5_sashDefMaxVertHeightFt.Location = New System.Drawing.Point(169, 66)
        Me.tbAVC5_sashDefMaxVertHeightFt.Name = "tbAVC5_sashDefMaxVertHeightFt"
        Me.tbAVC5_sashDefMaxVertHeightFt.ReadOnly = True
        Me.tbAVC5_sashDefMaxVertHeightFt.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_sashDefMaxVertHeightFt.TabIndex = 17
        Me.tbAVC5_sashDefMaxVertHeightFt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_sashDefMaxVertWidthFt
        '
        Me.tbAVC5_sashDefMaxVertWidthFt.Location = New System.Drawing.Point(169, 41)
        Me.tbAVC5_sashDefMaxVertWidthFt.Name = "tbAVC5_sashDefMaxVertWidthFt"
        Me.tbAVC5_sashDefMaxVertWidthFt.ReadOnly = True
        Me.tbAVC5_sashDefMaxVertWidthFt.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_sashDefMaxVertWidthFt.TabIndex = 16
        Me.tbAVC5_sashDefMaxVertWidthFt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label488
        '
        Me.Label488.AutoSize = True
        Me.Label488.Location = New System.Drawing.Point(17, 351)
        Me.Label488.Name = "Label488"
        Me.Label488.Size = New System.Drawing.Size(149, 13)
        Me.Label488.TabIndex = 12
        Me.Label488.Text = "Minimum Horiz. Opening Raw:"
        '
        'Label489
        '
        Me.Label489.AutoSize = True
        Me.Label489.Location = New System.Drawing.Point(14, 325)
        Me.Label489.Name = "Label489"
        Me.Label489.Size = New System.Drawing.Size(152, 13)
        Me.Label489.TabIndex = 11
        Me.Label489.Text = "Maximum Horiz. Opening Raw:"
        '
        'Label490
        '
        Me.Label490.AutoSize = True
        Me.Label490.Location = New System.Drawing.Point(22, 300)
        Me.Label490.Name = "Label490"
        Me.Label490.Size = New System.Drawing.Size(144, 13)
        Me.Label490.TabIndex = 10
        Me.Label490.Text = "Minimum Vert. Opening Raw:"
        '
        'Label491
        '
        Me.Label491.AutoSize = True
        Me.Label491.Location = New System.Drawing.Point(19, 274)
        Me.Label491.Name = "Label491"
        Me.Label491.Size = New System.Drawing.Size(147, 13)
        Me.Label491.TabIndex = 9
        Me.Label491.Text = "Maximum Vert. Opening Raw:"
        '
        'Label492
        '
        Me.Label492.AutoSize = True
        Me.Label492.Location = New System.Drawing.Point(55, 249)
        Me.Label492.Name = "Label492"
        Me.Label492.Size = New System.Drawing.Size(111, 13)
        Me.Label492.TabIndex = 8
        Me.Label492.Text = "Sensor Fault Enabled:"
        '
        'Label481
        '
        Me.Label481.AutoSize = True
        Me.Label481.Location = New System.Drawing.Point(34, 223)
        Me.Label481.Name = "Label481"
        Me.Label481.Size = New System.Drawing.Size(132, 13)
        Me.Label481.TabIndex = 7
        Me.Label481.Text = "FV Open Area Adjustment:"
        '
        'Label482
        '
        Me.Label482.AutoSize = True
        Me.Label482.Location = New System.Drawing.Point(102, 197)
        Me.Label482.Name = "Label482"
        Me.Label482.Size = New System.Drawing.Size(64, 13)
        Me.Label482.TabIndex = 6
        Me.Label482.Text = "Sash Mode:"
        '
        'Label483
        '
        Me.Label483.AutoSize = True
        Me.Label483.Location = New System.Drawing.Point(21, 171)
        Me.Label483.Name = "Label483"
        Me.Label483.Size = New System.Drawing.Size(145, 13)
        Me.Label483.TabIndex = 5
        Me.Label483.Text = "Maximum Horiz. Sash Height:"
        '
        'Label484
        '
        Me.Label484.AutoSize = True
        Me.Label484.Location = New System.Drawing.Point(24, 146)
        Me.Label484.Name = "Label484"
        Me.Label484.Size = New System.Drawing.Size(142, 13)
        Me.Label484.TabIndex = 4
        Me.Label484.Text = "Maximum Horiz. Sash Width:"
        '
        'Label479
        '
        Me.Label479.AutoSize = True
        Me.Label479.Location = New System.Drawing.Point(67, 120)
        Me.Label479.Name = "Label479"
        Me.Label479.Size = New System.Drawing.Size(99, 13)
        Me.Label479.TabIndex = 3
        Me.Label479.Text = "Bypass Slot Height:"
        '
        'Label480
        '
        Me.Label480.AutoSize = True
        Me.Label480.Location = New System.Drawing.Point(76, 95)
        Me.Label480.Name = "Label480"
        Me.Label480.Size = New System.Drawing.Size(90, 13)
        Me.Label480.TabIndex = 2
        Me.Label480.Text = "Airfoil Slot Height:"
        '
        'Label478
        '
        Me.Label478.AutoSize = True
        Me.Label478.Location = New System.Drawing.Point(26, 69)
        Me.Label478.Name = "Label478"
        Me.Label478.Size = New System.Drawing.Size(140, 13)
        Me.Label478.TabIndex = 1
        Me.Label478.Text = "Maximum Vert. Sash Height:"
        '
        'Label477
        '
        Me.Label477.AutoSize = True
        Me.Label477.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label477.Location = New System.Drawing.Point(29, 44)
        Me.Label477.Name = "Label477"
        Me.Label477.Size = New System.Drawing.Size(137, 13)
        Me.Label477.TabIndex = 0
        Me.Label477.Text = "Maximum Vert. Sash Width:"
        '
        'tpAVC5_HoodStateTable
        '
        Me.tpAVC5_HoodStateTable.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC5_HoodStateTable.Controls.Add(Me.tcAVC5_HoodStateTable)
        Me.tpAVC5_HoodStateTable.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC5_HoodStateTable.Name = "tpAVC5_HoodStateTable"
        Me.tpAVC5_HoodStateTable.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC5_HoodStateTable.Size = New System.Drawing.Size(509, 600)
        Me.tpAVC5_HoodStateTable.TabIndex = 15
        Me.tpAVC5_HoodStateTable.Text = "Hood State Table"
        '
        'tcAVC5_HoodStateTable
        '
        Me.tcAVC5_HoodStateTable.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.tcAVC5_HoodStateTable.Controls.Add(Me.tpAVC5_RelayOutput)
        Me.tcAVC5_HoodStateTable.Controls.Add(Me.tpAVC5_vavCfg0)
        Me.tcAVC5_HoodStateTable.Controls.Add(Me.tpAVC5_vavCfg1)
        Me.tcAVC5_HoodStateTable.Controls.Add(Me.tpAVC5_vavCfg2)
        Me.tcAVC5_HoodStateTable.Controls.Add(Me.tpAVC5_vavCfg3)
        Me.tcAVC5_HoodStateTable.Controls.Add(Me.tpAVC5_AlarmNRGCons)
        Me.tcAVC5_HoodStateTable.Location = New System.Drawing.Point(0, 0)
        Me.tcAVC5_HoodStateTable.Name = "tcAVC5_HoodStateTable"
        Me.tcAVC5_HoodStateTable.SelectedIndex = 0
        Me.tcAVC5_HoodStateTable.Size = New System.Drawing.Size(509, 600)
        Me.tcAVC5_HoodStateTable.TabIndex = 0
        '
        'tpAVC5_RelayOutput
        '
        Me.tpAVC5_RelayOutput.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC5_RelayOutput.Controls.Add(Me.tbAVC5_doSetSashClosedLedColor)
        Me.tpAVC5_RelayOutput.Controls.Add(Me.tbAVC5_doSetValue)
        Me.tpAVC5_RelayOutput.Controls.Add(Me.tbAVC5_doSetReBeepExpMins)
        Me.tpAVC5_RelayOutput.Controls.Add(Me.Label784)
        Me.tpAVC5_RelayOutput.Controls.Add(Me.tbAVC5_doSetReBeepIntervalMins)
        Me.tpAVC5_RelayOutput.Controls.Add(Me.Label783)
        Me.tpAVC5_RelayOutput.Controls.Add(Me.tbAVC5_doSetMinVolHighFvTimeout)
        Me.tpAVC5_RelayOutput.Controls.Add(Me.Label782)
        Me.tpAVC5_RelayOutput.Controls.Add(Me.tbAVC5_doSetMinVolHighFvDevPercent)
        Me.tpAVC5_RelayOutput.Controls.Add(Me.Label781)
        Me.tpAVC5_RelayOutput.Controls.Add(Me.Label780)
        Me.tpAVC5_RelayOutput.Controls.Add(Me.Label773)
        Me.tpAVC5_RelayOutput.Controls.Add(Me.Label779)
        Me.tpAVC5_RelayOutput.Controls.Add(Me.Label774)
        Me.tpAVC5_RelayOutput.Controls.Add(Me.Label778)
        Me.tpAVC5_RelayOutput.Controls.Add(Me.Label775)
        Me.tpAVC5_RelayOutput.Controls.Add(Me.Label777)
        Me.tpAVC5_RelayOutput.Controls.Add(Me.Label776)
        Me.tpAVC5_RelayOutput.Location = New System.Drawing.Point(4, 25)
        Me.tpAVC5_RelayOutput.Name = "tpAVC5_RelayOutput"
        Me.tpAVC5_RelayOutput.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC5_RelayOutput.Size = New System.Drawing.Size(501, 571)
        Me.tpAVC5_RelayOutput.TabIndex = 0
        Me.tpAVC5_RelayOutput.Text = "Relay Output"
        '
        'tbAVC5_doSetSashClosedLedColor
        '
        Me.tbAVC5_doSetSashClosedLedColor.Location = New System.Drawing.Point(165, 146)
        Me.tbAVC5_doSetSashClosedLedColor.Name = "tbAVC5_doSetSashClosedLedColor"
        Me.tbAVC5_doSetSashClosedLedColor.ReadOnly = True
        Me.tbAVC5_doSetSashClosedLedColor.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_doSetSashClosedLedColor.TabIndex = 83
        Me.tbAVC5_doSetSashClosedLedColor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_doSetValue
        '
        Me.tbAVC5_doSetValue.Location = New System.Drawing.Point(165, 16)
        Me.tbAVC5_doSetValue.Name = "tbAVC5_doSetValue"
        Me.tbAVC5_doSetValue.ReadOnly = True
        Me.tbAVC5_doSetValue.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_doSetValue.TabIndex = 78
        Me.tbAVC5_doSetValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_doSetReBeepExpMins
        '
        Me.tbAVC5_doSetReBeepExpMins.Location = New System.Drawing.Point(165, 120)
        Me.tbAVC5_doSetReBeepExpMins.Name = "tbAVC5_doSetReBeepExpMins"
        Me.tbAVC5_doSetReBeepExpMins.ReadOnly = True
        Me.tbAVC5_doSetReBeepExpMins.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_doSetReBeepExpMins.TabIndex = 82
        Me.tbAVC5_doSetReBeepExpMins.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label784
        '
        Me.Label784.AutoSize = True
        Me.Label784.Location = New System.Drawing.Point(94, 19)
        Me.Label784.Name = "Label784"
        Me.Label784.Size = New System.Drawing.Size(65, 13)
        Me.Label784.TabIndex = 66
        Me.Label784.Text = "Relay State:"
        '
        'tbAVC5_doSetReBeepIntervalMins
        '
        Me.tbAVC5_doSetReBeepIntervalMins.Location = New System.Drawing.Point(165, 94)
        Me.tbAVC5_doSetReBeepIntervalMins.Name = "tbAVC5_doSetReBeepIntervalMins"
        Me.tbAVC5_doSetReBeepIntervalMins.ReadOnly = True
        Me.tbAVC5_doSetReBeepIntervalMins.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_doSetReBeepIntervalMins.TabIndex = 81
        Me.tbAVC5_doSetReBeepIntervalMins.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label783
        '
        Me.Label783.AutoSize = True
        Me.Label783.Location = New System.Drawing.Point(8, 45)
        Me.Label783.Name = "Label783"
        Me.Label783.Size = New System.Drawing.Size(151, 13)
        Me.Label783.TabIndex = 67
        Me.Label783.Text = "Min. Vol. High FV Deviation %:"
        '
        'tbAVC5_doSetMinVolHighFvTimeout
        '
        Me.tbAVC5_doSetMinVolHighFvTimeout.Location = New System.Drawing.Point(165, 68)
        Me.tbAVC5_doSetMinVolHighFvTimeout.Name = "tbAVC5_doSetMinVolHighFvTimeout"
        Me.tbAVC5_doSetMinVolHighFvTimeout.ReadOnly = True
        Me.tbAVC5_doSetMinVolHighFvTimeout.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_doSetMinVolHighFvTimeout.TabIndex = 80
        Me.tbAVC5_doSetMinVolHighFvTimeout.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label782
        '
        Me.Label782.AutoSize = True
        Me.Label782.Location = New System.Drawing.Point(26, 71)
        Me.Label782.Name = "Label782"
        Me.Label782.Size = New System.Drawing.Size(133, 13)
        Me.Label782.TabIndex = 68
        Me.Label782.Text = "Min. Vol. High FV Timeout:"
        '
        'tbAVC5_doSetMinVolHighFvDevPercent
        '
        Me.tbAVC5_doSetMinVolHighFvDevPercent.Location = New System.Drawing.Point(165, 42)
        Me.tbAVC5_doSetMinVolHighFvDevPercent.Name = "tbAVC5_doSetMinVolHighFvDevPercent"
        Me.tbAVC5_doSetMinVolHighFvDevPercent.ReadOnly = True
        Me.tbAVC5_doSetMinVolHighFvDevPercent.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_doSetMinVolHighFvDevPercent.TabIndex = 79
        Me.tbAVC5_doSetMinVolHighFvDevPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label781
        '
        Me.Label781.AutoSize = True
        Me.Label781.Location = New System.Drawing.Point(32, 97)
        Me.Label781.Name = "Label781"
        Me.Label781.Size = New System.Drawing.Size(127, 13)
        Me.Label781.TabIndex = 69
        Me.Label781.Text = "ReBeep Interval Minutes:"
        '
        'Label780
        '
        Me.Label780.AutoSize = True
        Me.Label780.Location = New System.Drawing.Point(21, 123)
        Me.Label780.Name = "Label780"
        Me.Label780.Size = New System.Drawing.Size(138, 13)
        Me.Label780.TabIndex = 70
        Me.Label780.Text = "ReBeep Expiration Minutes:"
        '
        'Label773
        '
        Me.Label773.AutoSize = True
        Me.Label773.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label773.Location = New System.Drawing.Point(271, 149)
        Me.Label773.Name = "Label773"
        Me.Label773.Size = New System.Drawing.Size(123, 13)
        Me.Label773.TabIndex = 77
        Me.Label773.Text = "(Sash Closed LED Color)"
        '
        'Label779
        '
        Me.Label779.AutoSize = True
        Me.Label779.Location = New System.Drawing.Point(39, 149)
        Me.Label779.Name = "Label779"
        Me.Label779.Size = New System.Drawing.Size(120, 13)
        Me.Label779.TabIndex = 71
        Me.Label779.Text = "Sash Closed LED Color:"
        '
        'Label774
        '
        Me.Label774.AutoSize = True
        Me.Label774.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label774.Location = New System.Drawing.Point(271, 123)
        Me.Label774.Name = "Label774"
        Me.Label774.Size = New System.Drawing.Size(141, 13)
        Me.Label774.TabIndex = 76
        Me.Label774.Text = "(ReBeep Expiration Minutes)"
        '
        'Label778
        '
        Me.Label778.AutoSize = True
        Me.Label778.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label778.Location = New System.Drawing.Point(271, 19)
        Me.Label778.Name = "Label778"
        Me.Label778.Size = New System.Drawing.Size(123, 13)
        Me.Label778.TabIndex = 72
        Me.Label778.Text = "(0 = Inactive, 1 = Active)"
        '
        'Label775
        '
        Me.Label775.AutoSize = True
        Me.Label775.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label775.Location = New System.Drawing.Point(271, 97)
        Me.Label775.Name = "Label775"
        Me.Label775.Size = New System.Drawing.Size(130, 13)
        Me.Label775.TabIndex = 75
        Me.Label775.Text = "(ReBeep Interval Minutes)"
        '
        'Label777
        '
        Me.Label777.AutoSize = True
        Me.Label777.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label777.Location = New System.Drawing.Point(271, 45)
        Me.Label777.Name = "Label777"
        Me.Label777.Size = New System.Drawing.Size(154, 13)
        Me.Label777.TabIndex = 73
        Me.Label777.Text = "(Min. Vol. High FV Deviation %)"
        '
        'Label776
        '
        Me.Label776.AutoSize = True
        Me.Label776.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label776.Location = New System.Drawing.Point(271, 71)
        Me.Label776.Name = "Label776"
        Me.Label776.Size = New System.Drawing.Size(132, 13)
        Me.Label776.TabIndex = 74
        Me.Label776.Text = "(Min. Vol. High FV timeout)"
        '
        'tpAVC5_vavCfg0
        '
        Me.tpAVC5_vavCfg0.AutoScroll = True
        Me.tpAVC5_vavCfg0.AutoScrollMargin = New System.Drawing.Size(0, 20)
        Me.tpAVC5_vavCfg0.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label797)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label798)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.tbAVC5_vavCfg0RelayInverted)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label353)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label351)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label352)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label346)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label347)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label348)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label349)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label350)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label299)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label300)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label343)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label344)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label345)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label314)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label315)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label296)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.tbAVC5_vavCfg0SashPositionAlarmEnabled)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label310)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.tbAVC5_vavCfg0SashPositionAlarmUpperLimit)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.tbAVC5_vavCfg0CfmDevAlarmUpperLimit)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label311)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label297)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label312)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label298)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.tbAVC5_vavCfg0CfmMaxVol)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label340)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label339)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label301)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label338)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label302)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.tbAVC5_vavCfg0Setpoint)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label303)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.tbAVC5_vavCfg0CfmMinVol)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label304)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.tbAVC5_vavCfg0CfmAlarmInDelay)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label305)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label337)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label306)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label336)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label307)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label335)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label308)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label334)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label309)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label333)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label313)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label332)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label331)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label330)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label329)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label328)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label316)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.tbAVC5_vavCfg0CfmAlarmOutDelay)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label317)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.tbAVC5_vavCfg0CfmAlarmLowerLimit)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label318)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.tbAVC5_vavCfg0CfmAlarmUpperLimit)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label319)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.tbAVC5_vavCfg0CfmAlarmEnable)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label320)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.tbAVC5_vavCfg0CfmDevAlarmInDelay)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label321)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.tbAVC5_vavCfg0CfmDevAlarmOutDelay)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label322)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.tbAVC5_vavCfg0CfmDevAlarmLowerLimit)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label323)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.tbAVC5_vavCfg0CfmDevAlarmEnabled)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label324)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.tbAVC5_vavCfg0FvAlarmInDelay)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label325)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.tbAVC5_vavCfg0FvAlarmOutDelay)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label326)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.tbAVC5_vavCfg0FvAlarmLowerLimit)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label327)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.tbAVC5_vavCfg0FvAlarmUpperLimit)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.tbAVC5_vavCfg0SashPositionAlarmLowerLimit)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.tbAVC5_vavCfg0FvAlarmEnabled)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.tbAVC5_vavCfg0SashPositionAlarmOutDelay)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.tbAVC5_vavCfg0FvDevAlarmInDelay)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.tbAVC5_vavCfg0SashPositionAlarmInDelay)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.tbAVC5_vavCfg0FvDevAlarmOutDelay)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.tbAVC5_vavCfg0FvDevAlarmEnabled)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.tbAVC5_vavCfg0FvDevAlarmLowerLimit)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.tbAVC5_vavCfg0FvDevAlarmUpperLimit)
        Me.tpAVC5_vavCfg0.Controls.Add(Me.Label342)
        Me.tpAVC5_vavCfg0.Location = New System.Drawing.Point(4, 25)
        Me.tpAVC5_vavCfg0.Name = "tpAVC5_vavCfg0"
        Me.tpAVC5_vavCfg0.Size = New System.Drawing.Size(501, 571)
        Me.tpAVC5_vavCfg0.TabIndex = 4
        Me.tpAVC5_vavCfg0.Text = "State 1"
        '
        'Label797
        '
        Me.Label797.AutoSize = True
        Me.Label797.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label797.Location = New System.Drawing.Point(268, 746)
        Me.Label797.Name = "Label797"
        Me.Label797.Size = New System.Drawing.Size(107, 13)
        Me.Label797.TabIndex = 401
        Me.Label797.Text = "(Inverts Alarm States)"
        '
        'Label798
        '
        Me.Label798.AutoSize = True
        Me.Label798.Location = New System.Drawing.Point(80, 746)
        Me.Label798.Name = "Label798"
        Me.Label798.Size = New System.Drawing.Size(79, 13)
        Me.Label798.TabIndex = 400
        Me.Label798.Text = "Relay Inverted:"
        Me.Label798.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAVC5_vavCfg0RelayInverted
        '
        Me.tbAVC5_vavCfg0RelayInverted.Location = New System.Drawing.Point(162, 743)
        Me.tbAVC5_vavCfg0RelayInverted.Name = "tbAVC5_vavCfg0RelayInverted"
        Me.tbAVC5_vavCfg0RelayInverted.ReadOnly = True
        Me.tbAVC5_vavCfg0RelayInverted.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_vavCfg0RelayInverted.TabIndex = 399
        Me.tbAVC5_vavCfg0RelayInverted.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label353
        '
        Me.Label353.AutoSize = True
        Me.Label353.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label353.Location = New System.Drawing.Point(268, 720)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(106, 13)
        Me.Label353.TabIndex = 191
        Me.Label353.Text = "(1 if enabled, 0 if not)"
        '
        'Label351
        '
        Me.Label351.AutoSize = True
        Me.Label351.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label351.Location = New System.Drawing.Point(268, 694)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(193, 13)
        Me.Label351.TabIndex = 190
        Me.Label351.Text = "(Alarm Triggers if Sash Deviates above)"
        '
        'Label352
        '
        Me.Label352.AutoSize = True
        Me.Label352.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label352.Location = New System.Drawing.Point(268, 668)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(191, 13)
        Me.Label352.TabIndex = 189
        Me.Label352.Text = "(Alarm Triggers if Sash Deviates below)"
        '
        'Label346
        '
        Me.Label346.AutoSize = True
        Me.Label346.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label346.Location = New System.Drawing.Point(268, 564)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(182, 13)
        Me.Label346.TabIndex = 188
        Me.Label346.Text = "(Alarm Triggers if FV Deviates above)"
        '
        'Label347
        '
        Me.Label347.AutoSize = True
        Me.Label347.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label347.Location = New System.Drawing.Point(268, 642)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(160, 13)
        Me.Label347.TabIndex = 187
        Me.Label347.Text = "(Delay before exiting alarm state)"
        '
        'Label348
        '
        Me.Label348.AutoSize = True
        Me.Label348.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label348.Location = New System.Drawing.Point(268, 616)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(168, 13)
        Me.Label348.TabIndex = 186
        Me.Label348.Text = "(Delay before entering alarm state)"
        '
        'Label349
        '
        Me.Label349.AutoSize = True
        Me.Label349.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label349.Location = New System.Drawing.Point(268, 590)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(106, 13)
        Me.Label349.TabIndex = 185
        Me.Label349.Text = "(1 if enabled, 0 if not)"
        '
        'Label350
        '
        Me.Label350.AutoSize = True
        Me.Label350.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label350.Location = New System.Drawing.Point(268, 538)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(180, 13)
        Me.Label350.TabIndex = 184
        Me.Label350.Text = "(Alarm Triggers if FV Deviates below)"
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label299.Location = New System.Drawing.Point(268, 434)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(182, 13)
        Me.Label299.TabIndex = 183
        Me.Label299.Text = "(Alarm Triggers if FV Deviates above)"
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label300.Location = New System.Drawing.Point(268, 512)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(160, 13)
        Me.Label300.TabIndex = 182
        Me.Label300.Text = "(Delay before exiting alarm state)"
        '
        'Label343
        '
        Me.Label343.AutoSize = True
        Me.Label343.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label343.Location = New System.Drawing.Point(268, 486)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(168, 13)
        Me.Label343.TabIndex = 181
        Me.Label343.Text = "(Delay before entering alarm state)"
        '
        'Label344
        '
        Me.Label344.AutoSize = True
        Me.Label344.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label344.Location = New System.Drawing.Point(268, 460)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(106, 13)
        Me.Label344.TabIndex = 180
        Me.Label344.Text = "(1 if enabled, 0 if not)"
        '
        'Label345
        '
        Me.Label345.AutoSize = True
        Me.Label345.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label345.Location = New System.Drawing.Point(268, 408)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(180, 13)
        Me.Label345.TabIndex = 179
        Me.Label345.Text = "(Alarm Triggers if FV Deviates below)"
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.Label314.Location = New System.Drawing.Point(14, 720)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(145, 13)
        Me.Label314.TabIndex = 158
        Me.Label314.Text = "Sash Position Alarm Enabled:"
        Me.Label314.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.Location = New System.Drawing.Point(0, 694)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(159, 13)
        Me.Label315.TabIndex = 157
        Me.Label315.Text = "Sash Position Alarm Upper Limit:"
        Me.Label315.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label296.Location = New System.Drawing.Point(268, 307)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(191, 13)
        Me.Label296.TabIndex = 177
        Me.Label296.Text = "(Alarm Triggers if CFM Deviates above)"
    End Sub

End Class
