Partial Class frmAVCConverter
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()
        Me.tpAVC6_sashDef.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC6_sashDef.Name = "tpAVC6_sashDef"
        Me.tpAVC6_sashDef.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_sashDef.Size = New System.Drawing.Size(509, 607)
        Me.tpAVC6_sashDef.TabIndex = 4
        Me.tpAVC6_sashDef.Text = "Sashes"
        '
        'lblAVC6_MaxHorzSashHeightUnits
        '
        Me.lblAVC6_MaxHorzSashHeightUnits.AutoSize = True
        Me.lblAVC6_MaxHorzSashHeightUnits.Location = New System.Drawing.Point(275, 171)
        Me.lblAVC6_MaxHorzSashHeightUnits.Name = "lblAVC6_MaxHorzSashHeightUnits"
        Me.lblAVC6_MaxHorzSashHeightUnits.Size = New System.Drawing.Size(18, 13)
        Me.lblAVC6_MaxHorzSashHeightUnits.TabIndex = 62
        Me.lblAVC6_MaxHorzSashHeightUnits.Text = "in."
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
        'lblAVC6_MaxHorzSashWidthUnits
        '
        Me.lblAVC6_MaxHorzSashWidthUnits.AutoSize = True
        Me.lblAVC6_MaxHorzSashWidthUnits.Location = New System.Drawing.Point(275, 146)
        Me.lblAVC6_MaxHorzSashWidthUnits.Name = "lblAVC6_MaxHorzSashWidthUnits"
        Me.lblAVC6_MaxHorzSashWidthUnits.Size = New System.Drawing.Size(18, 13)
        Me.lblAVC6_MaxHorzSashWidthUnits.TabIndex = 61
        Me.lblAVC6_MaxHorzSashWidthUnits.Text = "in."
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
        'lblAVC6_BypassSlotHeightUnits
        '
        Me.lblAVC6_BypassSlotHeightUnits.AutoSize = True
        Me.lblAVC6_BypassSlotHeightUnits.Location = New System.Drawing.Point(275, 120)
        Me.lblAVC6_BypassSlotHeightUnits.Name = "lblAVC6_BypassSlotHeightUnits"
        Me.lblAVC6_BypassSlotHeightUnits.Size = New System.Drawing.Size(18, 13)
        Me.lblAVC6_BypassSlotHeightUnits.TabIndex = 60
        Me.lblAVC6_BypassSlotHeightUnits.Text = "in."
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
        'lblAVC6_AirfoilSlotHeightUnits
        '
        Me.lblAVC6_AirfoilSlotHeightUnits.AutoSize = True
        Me.lblAVC6_AirfoilSlotHeightUnits.Location = New System.Drawing.Point(275, 95)
        Me.lblAVC6_AirfoilSlotHeightUnits.Name = "lblAVC6_AirfoilSlotHeightUnits"
        Me.lblAVC6_AirfoilSlotHeightUnits.Size = New System.Drawing.Size(18, 13)
        Me.lblAVC6_AirfoilSlotHeightUnits.TabIndex = 59
        Me.lblAVC6_AirfoilSlotHeightUnits.Text = "in."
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
        'lblAVC6_MaxVertSashHeightUnits
        '
        Me.lblAVC6_MaxVertSashHeightUnits.AutoSize = True
        Me.lblAVC6_MaxVertSashHeightUnits.Location = New System.Drawing.Point(275, 69)
        Me.lblAVC6_MaxVertSashHeightUnits.Name = "lblAVC6_MaxVertSashHeightUnits"
        Me.lblAVC6_MaxVertSashHeightUnits.Size = New System.Drawing.Size(18, 13)
        Me.lblAVC6_MaxVertSashHeightUnits.TabIndex = 58
        Me.lblAVC6_MaxVertSashHeightUnits.Text = "in."
        '
        'tbAVC6_avSet3_oosVolCtrlStpt
        '
        Me.tbAVC6_avSet3_oosVolCtrlStpt.Location = New System.Drawing.Point(169, 426)
        Me.tbAVC6_avSet3_oosVolCtrlStpt.Name = "tbAVC6_avSet3_oosVolCtrlStpt"
        Me.tbAVC6_avSet3_oosVolCtrlStpt.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_avSet3_oosVolCtrlStpt.TabIndex = 49
        Me.tbAVC6_avSet3_oosVolCtrlStpt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAVC6_MaxVertSashWidthUnits
        '
        Me.lblAVC6_MaxVertSashWidthUnits.AutoSize = True
        Me.lblAVC6_MaxVertSashWidthUnits.Location = New System.Drawing.Point(275, 44)
        Me.lblAVC6_MaxVertSashWidthUnits.Name = "lblAVC6_MaxVertSashWidthUnits"
        Me.lblAVC6_MaxVertSashWidthUnits.Size = New System.Drawing.Size(18, 13)
        Me.lblAVC6_MaxVertSashWidthUnits.TabIndex = 57
        Me.lblAVC6_MaxVertSashWidthUnits.Text = "in."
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
        Me.Label1401.Size = New System.Drawing.Size(264, 13)
        Me.Label1401.TabIndex = 29
        Me.Label1401.Text = "Measurements are in feet to 3 decimal places"
        Me.Label1401.Visible = False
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
        Me.Label1408.Text = "[0 = No Sash, 1 = Vert. Only, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2 = Horiz" & _
    ". Only, 3 = Combo]"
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
        Me.Label1427.TabIndex = 0
        Me.Label1427.Text = "Maximum Vert. Sash Width:"
        '
        'tpAVC6_HoodStateTable
        '
        Me.tpAVC6_HoodStateTable.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_HoodStateTable.Controls.Add(Me.tcAVC6_HoodStateTable)
        Me.tpAVC6_HoodStateTable.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC6_HoodStateTable.Name = "tpAVC6_HoodStateTable"
        Me.tpAVC6_HoodStateTable.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_HoodStateTable.Size = New System.Drawing.Size(509, 607)
        Me.tpAVC6_HoodStateTable.TabIndex = 15
        Me.tpAVC6_HoodStateTable.Text = "Hood State Table"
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
        Me.tcAVC6_HoodStateTable.Size = New System.Drawing.Size(509, 600)
        Me.tcAVC6_HoodStateTable.TabIndex = 0
        '
        'tpAVC6_RelayOutput
        '
        Me.tpAVC6_RelayOutput.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1087)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.tbAVC6_doSetValue)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1095)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1088)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1094)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1096)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1089)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1093)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1097)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1090)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1098)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.tbAVC6_doSetMinVolHighFvDevPercent)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1091)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.tbAVC6_doSetMinVolHighFvTimeout)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.tbAVC6_doSetReBeepIntervalMins)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.Label1092)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.tbAVC6_doSetReBeepExpMins)
        Me.tpAVC6_RelayOutput.Controls.Add(Me.tbAVC6_doSetSashClosedLedColor)
        Me.tpAVC6_RelayOutput.Location = New System.Drawing.Point(4, 25)
        Me.tpAVC6_RelayOutput.Name = "tpAVC6_RelayOutput"
        Me.tpAVC6_RelayOutput.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_RelayOutput.Size = New System.Drawing.Size(501, 571)
        Me.tpAVC6_RelayOutput.TabIndex = 0
        Me.tpAVC6_RelayOutput.Text = "Relay Output"
        '
        'Label1087
        '
        Me.Label1087.AutoSize = True
        Me.Label1087.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1087.Location = New System.Drawing.Point(271, 149)
        Me.Label1087.Name = "Label1087"
        Me.Label1087.Size = New System.Drawing.Size(123, 13)
        Me.Label1087.TabIndex = 81
        Me.Label1087.Text = "(Sash Closed LED Color)"
        '
        'tbAVC6_doSetValue
        '
        Me.tbAVC6_doSetValue.Location = New System.Drawing.Point(165, 16)
        Me.tbAVC6_doSetValue.Name = "tbAVC6_doSetValue"
        Me.tbAVC6_doSetValue.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_doSetValue.TabIndex = 70
        Me.tbAVC6_doSetValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1095
        '
        Me.Label1095.AutoSize = True
        Me.Label1095.Location = New System.Drawing.Point(32, 97)
        Me.Label1095.Name = "Label1095"
        Me.Label1095.Size = New System.Drawing.Size(127, 13)
        Me.Label1095.TabIndex = 67
        Me.Label1095.Text = "ReBeep Interval Minutes:"
        '
        'Label1088
        '
        Me.Label1088.AutoSize = True
        Me.Label1088.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1088.Location = New System.Drawing.Point(271, 123)
        Me.Label1088.Name = "Label1088"
        Me.Label1088.Size = New System.Drawing.Size(141, 13)
        Me.Label1088.TabIndex = 80
        Me.Label1088.Text = "(ReBeep Expiration Minutes)"
        '
        'Label1094
        '
        Me.Label1094.AutoSize = True
        Me.Label1094.Location = New System.Drawing.Point(21, 123)
        Me.Label1094.Name = "Label1094"
        Me.Label1094.Size = New System.Drawing.Size(138, 13)
        Me.Label1094.TabIndex = 68
        Me.Label1094.Text = "ReBeep Expiration Minutes:"
        '
        'Label1096
        '
        Me.Label1096.AutoSize = True
        Me.Label1096.Location = New System.Drawing.Point(26, 71)
        Me.Label1096.Name = "Label1096"
        Me.Label1096.Size = New System.Drawing.Size(133, 13)
        Me.Label1096.TabIndex = 66
        Me.Label1096.Text = "Min. Vol. High FV Timeout:"
        '
        'Label1089
        '
        Me.Label1089.AutoSize = True
        Me.Label1089.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1089.Location = New System.Drawing.Point(271, 97)
        Me.Label1089.Name = "Label1089"
        Me.Label1089.Size = New System.Drawing.Size(130, 13)
        Me.Label1089.TabIndex = 79
        Me.Label1089.Text = "(ReBeep Interval Minutes)"
        '
        'Label1093
        '
        Me.Label1093.AutoSize = True
        Me.Label1093.Location = New System.Drawing.Point(39, 149)
        Me.Label1093.Name = "Label1093"
        Me.Label1093.Size = New System.Drawing.Size(120, 13)
        Me.Label1093.TabIndex = 69
        Me.Label1093.Text = "Sash Closed LED Color:"
        '
        'Label1097
        '
        Me.Label1097.AutoSize = True
        Me.Label1097.Location = New System.Drawing.Point(8, 45)
        Me.Label1097.Name = "Label1097"
        Me.Label1097.Size = New System.Drawing.Size(151, 13)
        Me.Label1097.TabIndex = 65
        Me.Label1097.Text = "Min. Vol. High FV Deviation %:"
        '
        'Label1090
        '
        Me.Label1090.AutoSize = True
        Me.Label1090.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1090.Location = New System.Drawing.Point(271, 71)
        Me.Label1090.Name = "Label1090"
        Me.Label1090.Size = New System.Drawing.Size(132, 13)
        Me.Label1090.TabIndex = 78
        Me.Label1090.Text = "(Min. Vol. High FV timeout)"
        '
        'Label1098
        '
        Me.Label1098.AutoSize = True
        Me.Label1098.Location = New System.Drawing.Point(94, 19)
        Me.Label1098.Name = "Label1098"
        Me.Label1098.Size = New System.Drawing.Size(65, 13)
        Me.Label1098.TabIndex = 64
        Me.Label1098.Text = "Relay State:"
        '
        'tbAVC6_doSetMinVolHighFvDevPercent
        '
        Me.tbAVC6_doSetMinVolHighFvDevPercent.Location = New System.Drawing.Point(165, 42)
        Me.tbAVC6_doSetMinVolHighFvDevPercent.Name = "tbAVC6_doSetMinVolHighFvDevPercent"
        Me.tbAVC6_doSetMinVolHighFvDevPercent.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_doSetMinVolHighFvDevPercent.TabIndex = 71
        Me.tbAVC6_doSetMinVolHighFvDevPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1091
        '
        Me.Label1091.AutoSize = True
        Me.Label1091.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1091.Location = New System.Drawing.Point(271, 45)
        Me.Label1091.Name = "Label1091"
        Me.Label1091.Size = New System.Drawing.Size(154, 13)
        Me.Label1091.TabIndex = 77
        Me.Label1091.Text = "(Min. Vol. High FV Deviation %)"
        '
        'tbAVC6_doSetMinVolHighFvTimeout
        '
        Me.tbAVC6_doSetMinVolHighFvTimeout.Location = New System.Drawing.Point(165, 68)
        Me.tbAVC6_doSetMinVolHighFvTimeout.Name = "tbAVC6_doSetMinVolHighFvTimeout"
        Me.tbAVC6_doSetMinVolHighFvTimeout.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_doSetMinVolHighFvTimeout.TabIndex = 72
        Me.tbAVC6_doSetMinVolHighFvTimeout.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_doSetReBeepIntervalMins
        '
        Me.tbAVC6_doSetReBeepIntervalMins.Location = New System.Drawing.Point(165, 94)
        Me.tbAVC6_doSetReBeepIntervalMins.Name = "tbAVC6_doSetReBeepIntervalMins"
        Me.tbAVC6_doSetReBeepIntervalMins.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_doSetReBeepIntervalMins.TabIndex = 73
        Me.tbAVC6_doSetReBeepIntervalMins.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1092
        '
        Me.Label1092.AutoSize = True
        Me.Label1092.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1092.Location = New System.Drawing.Point(271, 19)
        Me.Label1092.Name = "Label1092"
        Me.Label1092.Size = New System.Drawing.Size(123, 13)
        Me.Label1092.TabIndex = 76
        Me.Label1092.Text = "(0 = Inactive, 1 = Active)"
        '
        'tbAVC6_doSetReBeepExpMins
        '
        Me.tbAVC6_doSetReBeepExpMins.Location = New System.Drawing.Point(165, 120)
        Me.tbAVC6_doSetReBeepExpMins.Name = "tbAVC6_doSetReBeepExpMins"
        Me.tbAVC6_doSetReBeepExpMins.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_doSetReBeepExpMins.TabIndex = 74
        Me.tbAVC6_doSetReBeepExpMins.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_doSetSashClosedLedColor
        '
        Me.tbAVC6_doSetSashClosedLedColor.Location = New System.Drawing.Point(165, 146)
        Me.tbAVC6_doSetSashClosedLedColor.Name = "tbAVC6_doSetSashClosedLedColor"
        Me.tbAVC6_doSetSashClosedLedColor.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_doSetSashClosedLedColor.TabIndex = 75
        Me.tbAVC6_doSetSashClosedLedColor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tpAVC6_vavCfg0
        '
        Me.tpAVC6_vavCfg0.AutoScroll = True
        Me.tpAVC6_vavCfg0.AutoScrollMargin = New System.Drawing.Size(0, 20)
        Me.tpAVC6_vavCfg0.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1119)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1120)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0RelayInverted)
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
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0SashPositionAlarmEnable)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1137)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0SashPositionAlarmUpperLimit)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmDevAlarmUpperLimit)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1138)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1139)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1140)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1141)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmMaxVol)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1142)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1143)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1144)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1145)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1146)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0Setpoint)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1147)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmMinVol)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1148)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmAlarmInDelay)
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
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmAlarmOutDelay)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1166)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmAlarmLowerLimit)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1167)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmAlarmUpperLimit)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1168)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmAlarmEnable)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1169)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmDevAlarmInDelay)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1170)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmDevAlarmOutDelay)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1171)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmDevAlarmLowerLimit)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1172)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0CfmDevAlarmEnable)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1173)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0FvAlarmInDelay)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1174)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0FvAlarmOutDelay)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1175)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.tbAVC6_vavCfg0FvAlarmLowerLimit)
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1176)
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
        Me.tpAVC6_vavCfg0.Controls.Add(Me.Label1177)
        Me.tpAVC6_vavCfg0.Location = New System.Drawing.Point(4, 25)
        Me.tpAVC6_vavCfg0.Name = "tpAVC6_vavCfg0"
        Me.tpAVC6_vavCfg0.Size = New System.Drawing.Size(501, 571)
        Me.tpAVC6_vavCfg0.TabIndex = 6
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
    End Sub

End Class
