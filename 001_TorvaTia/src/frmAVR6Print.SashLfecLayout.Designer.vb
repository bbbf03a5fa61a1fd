Partial Class frmAVR6Print
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Define the view of the print form
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()

        Label1406.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1406.Location = New System.Drawing.Point(330, 261)
        Label1406.Name = "Label1406"
        Label1406.Size = New System.Drawing.Size(81, 13)
        Label1406.TabIndex = 89
        Label1406.Text = "(0 if Off, 1 if On)"
        '
        'Label1407
        '
        Label1407.AutoSize = True
        Label1407.BackColor = System.Drawing.SystemColors.Window
        Label1407.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1407.Location = New System.Drawing.Point(330, 235)
        Label1407.Name = "Label1407"
        Label1407.Size = New System.Drawing.Size(164, 13)
        Label1407.TabIndex = 88
        Label1407.Text = "(Adjustment Value for Open Area)"
        '
        'Label1408
        '
        Label1408.AutoSize = True
        Label1408.BackColor = System.Drawing.SystemColors.Window
        Label1408.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1408.Location = New System.Drawing.Point(331, 206)
        Label1408.Name = "Label1408"
        Label1408.Size = New System.Drawing.Size(145, 26)
        Label1408.TabIndex = 87
        Label1408.Text = "[0 = No Sash, 1 = Vert. Only, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2 = Horiz. Only, 3 = Combo]"
        '
        'Label1409
        '
        Label1409.AutoSize = True
        Label1409.BackColor = System.Drawing.SystemColors.Window
        Label1409.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1409.Location = New System.Drawing.Point(330, 183)
        Label1409.Name = "Label1409"
        Label1409.Size = New System.Drawing.Size(154, 13)
        Label1409.TabIndex = 86
        Label1409.Text = "(Maximum height of horiz. sash)"
        '
        'Label1410
        '
        Label1410.AutoSize = True
        Label1410.BackColor = System.Drawing.SystemColors.Window
        Label1410.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1410.Location = New System.Drawing.Point(330, 158)
        Label1410.Name = "Label1410"
        Label1410.Size = New System.Drawing.Size(150, 13)
        Label1410.TabIndex = 85
        Label1410.Text = "(Maximum width of horiz. sash)"
        '
        'Label1411
        '
        Label1411.AutoSize = True
        Label1411.BackColor = System.Drawing.SystemColors.Window
        Label1411.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1411.Location = New System.Drawing.Point(330, 132)
        Label1411.Name = "Label1411"
        Label1411.Size = New System.Drawing.Size(132, 13)
        Label1411.TabIndex = 84
        Label1411.Text = "(Height of the Bypass Slot)"
        '
        'Label1412
        '
        Label1412.AutoSize = True
        Label1412.BackColor = System.Drawing.SystemColors.Window
        Label1412.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1412.Location = New System.Drawing.Point(330, 104)
        Label1412.Name = "Label1412"
        Label1412.Size = New System.Drawing.Size(123, 13)
        Label1412.TabIndex = 83
        Label1412.Text = "(Height of the Airfoil Slot)"
        '
        'Label1413
        '
        Label1413.AutoSize = True
        Label1413.BackColor = System.Drawing.SystemColors.Window
        Label1413.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1413.Location = New System.Drawing.Point(330, 79)
        Label1413.Name = "Label1413"
        Label1413.Size = New System.Drawing.Size(150, 13)
        Label1413.TabIndex = 82
        Label1413.Text = "(Maximum height of vert. sash)"
        '
        'Label1414
        '
        Label1414.AutoSize = True
        Label1414.BackColor = System.Drawing.SystemColors.Window
        Label1414.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1414.Location = New System.Drawing.Point(330, 56)
        Label1414.Name = "Label1414"
        Label1414.Size = New System.Drawing.Size(146, 13)
        Label1414.TabIndex = 81
        Label1414.Text = "(Maximum width of vert. sash)"
        '
        'tbAVC6_sashDefMinHorzOpenRaw
        '
        tbAVC6_sashDefMinHorzOpenRaw.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_sashDefMinHorzOpenRaw.Location = New System.Drawing.Point(199, 360)
        tbAVC6_sashDefMinHorzOpenRaw.Name = "tbAVC6_sashDefMinHorzOpenRaw"
        tbAVC6_sashDefMinHorzOpenRaw.Size = New System.Drawing.Size(100, 20)
        tbAVC6_sashDefMinHorzOpenRaw.TabIndex = 79
        tbAVC6_sashDefMinHorzOpenRaw.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefMaxHorzOpenRaw
        '
        tbAVC6_sashDefMaxHorzOpenRaw.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_sashDefMaxHorzOpenRaw.Location = New System.Drawing.Point(199, 334)
        tbAVC6_sashDefMaxHorzOpenRaw.Name = "tbAVC6_sashDefMaxHorzOpenRaw"
        tbAVC6_sashDefMaxHorzOpenRaw.Size = New System.Drawing.Size(100, 20)
        tbAVC6_sashDefMaxHorzOpenRaw.TabIndex = 78
        tbAVC6_sashDefMaxHorzOpenRaw.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefMinVertOpenRaw
        '
        tbAVC6_sashDefMinVertOpenRaw.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_sashDefMinVertOpenRaw.Location = New System.Drawing.Point(199, 309)
        tbAVC6_sashDefMinVertOpenRaw.Name = "tbAVC6_sashDefMinVertOpenRaw"
        tbAVC6_sashDefMinVertOpenRaw.Size = New System.Drawing.Size(100, 20)
        tbAVC6_sashDefMinVertOpenRaw.TabIndex = 77
        tbAVC6_sashDefMinVertOpenRaw.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefMaxVertOpenRaw
        '
        tbAVC6_sashDefMaxVertOpenRaw.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_sashDefMaxVertOpenRaw.Location = New System.Drawing.Point(199, 283)
        tbAVC6_sashDefMaxVertOpenRaw.Name = "tbAVC6_sashDefMaxVertOpenRaw"
        tbAVC6_sashDefMaxVertOpenRaw.Size = New System.Drawing.Size(100, 20)
        tbAVC6_sashDefMaxVertOpenRaw.TabIndex = 76
        tbAVC6_sashDefMaxVertOpenRaw.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefSashSensorFaultEnable
        '
        tbAVC6_sashDefSashSensorFaultEnable.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_sashDefSashSensorFaultEnable.Location = New System.Drawing.Point(199, 258)
        tbAVC6_sashDefSashSensorFaultEnable.Name = "tbAVC6_sashDefSashSensorFaultEnable"
        tbAVC6_sashDefSashSensorFaultEnable.Size = New System.Drawing.Size(100, 20)
        tbAVC6_sashDefSashSensorFaultEnable.TabIndex = 75
        tbAVC6_sashDefSashSensorFaultEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefFvOpenAreaAdjust
        '
        tbAVC6_sashDefFvOpenAreaAdjust.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_sashDefFvOpenAreaAdjust.Location = New System.Drawing.Point(199, 232)
        tbAVC6_sashDefFvOpenAreaAdjust.Name = "tbAVC6_sashDefFvOpenAreaAdjust"
        tbAVC6_sashDefFvOpenAreaAdjust.Size = New System.Drawing.Size(100, 20)
        tbAVC6_sashDefFvOpenAreaAdjust.TabIndex = 74
        tbAVC6_sashDefFvOpenAreaAdjust.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefSashMode
        '
        tbAVC6_sashDefSashMode.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_sashDefSashMode.Location = New System.Drawing.Point(199, 206)
        tbAVC6_sashDefSashMode.Name = "tbAVC6_sashDefSashMode"
        tbAVC6_sashDefSashMode.Size = New System.Drawing.Size(100, 20)
        tbAVC6_sashDefSashMode.TabIndex = 73
        tbAVC6_sashDefSashMode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefMaxHorzHeightFt
        '
        tbAVC6_sashDefMaxHorzHeightFt.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_sashDefMaxHorzHeightFt.Location = New System.Drawing.Point(199, 180)
        tbAVC6_sashDefMaxHorzHeightFt.Name = "tbAVC6_sashDefMaxHorzHeightFt"
        tbAVC6_sashDefMaxHorzHeightFt.Size = New System.Drawing.Size(100, 20)
        tbAVC6_sashDefMaxHorzHeightFt.TabIndex = 72
        tbAVC6_sashDefMaxHorzHeightFt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefMaxHorzWidthFt
        '
        tbAVC6_sashDefMaxHorzWidthFt.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_sashDefMaxHorzWidthFt.Location = New System.Drawing.Point(199, 155)
        tbAVC6_sashDefMaxHorzWidthFt.Name = "tbAVC6_sashDefMaxHorzWidthFt"
        tbAVC6_sashDefMaxHorzWidthFt.Size = New System.Drawing.Size(100, 20)
        tbAVC6_sashDefMaxHorzWidthFt.TabIndex = 71
        tbAVC6_sashDefMaxHorzWidthFt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefBypassSlotHeightFt
        '
        tbAVC6_sashDefBypassSlotHeightFt.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_sashDefBypassSlotHeightFt.Location = New System.Drawing.Point(199, 129)
        tbAVC6_sashDefBypassSlotHeightFt.Name = "tbAVC6_sashDefBypassSlotHeightFt"
        tbAVC6_sashDefBypassSlotHeightFt.Size = New System.Drawing.Size(100, 20)
        tbAVC6_sashDefBypassSlotHeightFt.TabIndex = 70
        tbAVC6_sashDefBypassSlotHeightFt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefAirFoilSlotHeightFt
        '
        tbAVC6_sashDefAirFoilSlotHeightFt.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_sashDefAirFoilSlotHeightFt.Location = New System.Drawing.Point(199, 104)
        tbAVC6_sashDefAirFoilSlotHeightFt.Name = "tbAVC6_sashDefAirFoilSlotHeightFt"
        tbAVC6_sashDefAirFoilSlotHeightFt.Size = New System.Drawing.Size(100, 20)
        tbAVC6_sashDefAirFoilSlotHeightFt.TabIndex = 69
        tbAVC6_sashDefAirFoilSlotHeightFt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefMaxVertHeightFt
        '
        tbAVC6_sashDefMaxVertHeightFt.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_sashDefMaxVertHeightFt.Location = New System.Drawing.Point(199, 78)
        tbAVC6_sashDefMaxVertHeightFt.Name = "tbAVC6_sashDefMaxVertHeightFt"
        tbAVC6_sashDefMaxVertHeightFt.Size = New System.Drawing.Size(100, 20)
        tbAVC6_sashDefMaxVertHeightFt.TabIndex = 68
        tbAVC6_sashDefMaxVertHeightFt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefMaxVertWidthFt
        '
        tbAVC6_sashDefMaxVertWidthFt.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_sashDefMaxVertWidthFt.Location = New System.Drawing.Point(199, 53)
        tbAVC6_sashDefMaxVertWidthFt.Name = "tbAVC6_sashDefMaxVertWidthFt"
        tbAVC6_sashDefMaxVertWidthFt.Size = New System.Drawing.Size(100, 20)
        tbAVC6_sashDefMaxVertWidthFt.TabIndex = 67
        tbAVC6_sashDefMaxVertWidthFt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1415
        '
        Label1415.AutoSize = True
        Label1415.BackColor = System.Drawing.SystemColors.Window
        Label1415.Location = New System.Drawing.Point(47, 363)
        Label1415.Name = "Label1415"
        Label1415.Size = New System.Drawing.Size(149, 13)
        Label1415.TabIndex = 66
        Label1415.Text = "Minimum Horiz. Opening Raw:"
        '
        'Label1416
        '
        Label1416.AutoSize = True
        Label1416.BackColor = System.Drawing.SystemColors.Window
        Label1416.Location = New System.Drawing.Point(44, 337)
        Label1416.Name = "Label1416"
        Label1416.Size = New System.Drawing.Size(152, 13)
        Label1416.TabIndex = 65
        Label1416.Text = "Maximum Horiz. Opening Raw:"
        '
        'Label1417
        '
        Label1417.AutoSize = True
        Label1417.BackColor = System.Drawing.SystemColors.Window
        Label1417.Location = New System.Drawing.Point(52, 312)
        Label1417.Name = "Label1417"
        Label1417.Size = New System.Drawing.Size(144, 13)
        Label1417.TabIndex = 64
        Label1417.Text = "Minimum Vert. Opening Raw:"
        '
        'Label1418
        '
        Label1418.AutoSize = True
        Label1418.BackColor = System.Drawing.SystemColors.Window
        Label1418.Location = New System.Drawing.Point(49, 286)
        Label1418.Name = "Label1418"
        Label1418.Size = New System.Drawing.Size(147, 13)
        Label1418.TabIndex = 63
        Label1418.Text = "Maximum Vert. Opening Raw:"
        '
        'Label1419
        '
        Label1419.AutoSize = True
        Label1419.BackColor = System.Drawing.SystemColors.Window
        Label1419.Location = New System.Drawing.Point(85, 261)
        Label1419.Name = "Label1419"
        Label1419.Size = New System.Drawing.Size(111, 13)
        Label1419.TabIndex = 62
        Label1419.Text = "Sensor Fault Enabled:"
        '
        'Label1420
        '
        Label1420.AutoSize = True
        Label1420.BackColor = System.Drawing.SystemColors.Window
        Label1420.Location = New System.Drawing.Point(64, 235)
        Label1420.Name = "Label1420"
        Label1420.Size = New System.Drawing.Size(132, 13)
        Label1420.TabIndex = 61
        Label1420.Text = "FV Open Area Adjustment:"
        '
        'Label1421
        '
        Label1421.AutoSize = True
        Label1421.BackColor = System.Drawing.SystemColors.Window
        Label1421.Location = New System.Drawing.Point(132, 209)
        Label1421.Name = "Label1421"
        Label1421.Size = New System.Drawing.Size(64, 13)
        Label1421.TabIndex = 60
        Label1421.Text = "Sash Mode:"
        '
        'Label1422
        '
        Label1422.AutoSize = True
        Label1422.BackColor = System.Drawing.SystemColors.Window
        Label1422.Location = New System.Drawing.Point(51, 183)
        Label1422.Name = "Label1422"
        Label1422.Size = New System.Drawing.Size(145, 13)
        Label1422.TabIndex = 59
        Label1422.Text = "Maximum Horiz. Sash Height:"
        '
        'Label1423
        '
        Label1423.AutoSize = True
        Label1423.BackColor = System.Drawing.SystemColors.Window
        Label1423.Location = New System.Drawing.Point(54, 158)
        Label1423.Name = "Label1423"
        Label1423.Size = New System.Drawing.Size(142, 13)
        Label1423.TabIndex = 58
        Label1423.Text = "Maximum Horiz. Sash Width:"
        '
        'Label1424
        '
        Label1424.AutoSize = True
        Label1424.BackColor = System.Drawing.SystemColors.Window
        Label1424.Location = New System.Drawing.Point(97, 132)
        Label1424.Name = "Label1424"
        Label1424.Size = New System.Drawing.Size(99, 13)
        Label1424.TabIndex = 57
        Label1424.Text = "Bypass Slot Height:"
        '
        'Label1425
        '
        Label1425.AutoSize = True
        Label1425.BackColor = System.Drawing.SystemColors.Window
        Label1425.Location = New System.Drawing.Point(106, 107)
        Label1425.Name = "Label1425"
        Label1425.Size = New System.Drawing.Size(90, 13)
        Label1425.TabIndex = 56
        Label1425.Text = "Airfoil Slot Height:"
        '
        'Label1426
        '
        Label1426.AutoSize = True
        Label1426.BackColor = System.Drawing.SystemColors.Window
        Label1426.Location = New System.Drawing.Point(56, 81)
        Label1426.Name = "Label1426"
        Label1426.Size = New System.Drawing.Size(140, 13)
        Label1426.TabIndex = 55
        Label1426.Text = "Maximum Vert. Sash Height:"
        '
        'Label1427
        '
        Label1427.AutoSize = True
        Label1427.BackColor = System.Drawing.SystemColors.Window
        Label1427.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1427.Location = New System.Drawing.Point(59, 56)
        Label1427.Name = "Label1427"
        Label1427.Size = New System.Drawing.Size(137, 13)
        Label1427.TabIndex = 54
        Label1427.Text = "Maximum Vert. Sash Width:"
        '
        'gbLFEC
        '
        gbLFEC.BackColor = System.Drawing.SystemColors.Window
        gbLFEC.Controls.Add(Label1428)
        gbLFEC.Controls.Add(Label1429)
        gbLFEC.Controls.Add(Label1430)
        gbLFEC.Controls.Add(Label1431)
        gbLFEC.Controls.Add(Label1432)
        gbLFEC.Controls.Add(Label1433)
        gbLFEC.Controls.Add(Label1434)
        gbLFEC.Controls.Add(Label1435)
        gbLFEC.Controls.Add(Label1436)
        gbLFEC.Controls.Add(Label1438)
        gbLFEC.Controls.Add(Label1439)
        gbLFEC.Controls.Add(Label1440)
        gbLFEC.Controls.Add(Label1441)
        gbLFEC.Controls.Add(Label1442)
        gbLFEC.Controls.Add(tbAVC6_lfecOff2)
        gbLFEC.Controls.Add(tbAVC6_lfecOff1)
        gbLFEC.Controls.Add(tbAVC6_ValvePercentToDisableLFEC1SideFlow)
        gbLFEC.Controls.Add(tbAVC6_HzToDisableLFEC1SideFlow)
        gbLFEC.Controls.Add(tbAVC6_LFECCutEnable_3_4)
        gbLFEC.Controls.Add(tbAVC6_LFECCutDisable_3_4)
        gbLFEC.Controls.Add(tbAVC6_LFECCutEnable_1_2)
        gbLFEC.Controls.Add(tbAVC6_LFECCutDisable_1_2)
        gbLFEC.Controls.Add(tbAVC6_lfecOn4)
        gbLFEC.Controls.Add(tbAVC6_lfecOn3)
        gbLFEC.Controls.Add(tbAVC6_lfecOn2)
        gbLFEC.Controls.Add(tbAVC6_lfecOn1)
        gbLFEC.Controls.Add(tbAVC6_lfecOff4)
        gbLFEC.Controls.Add(tbAVC6_lfecOff3)
        gbLFEC.Controls.Add(Label1443)
        gbLFEC.Controls.Add(Label1526)
        gbLFEC.Controls.Add(Label1444)
        gbLFEC.Controls.Add(Label1445)
        gbLFEC.Controls.Add(Label1446)
        gbLFEC.Controls.Add(Label1527)
        gbLFEC.Controls.Add(Label1447)
        gbLFEC.Controls.Add(Label1448)
        gbLFEC.Controls.Add(Label1449)
        gbLFEC.Controls.Add(Label1528)
        gbLFEC.Controls.Add(Label1450)
        gbLFEC.Controls.Add(Label1451)
        gbLFEC.Controls.Add(Label1556)
        gbLFEC.Controls.Add(Label1452)
        gbLFEC.Controls.Add(tbAVC6_Hi_LoCutoffRatio1_2)
        gbLFEC.Controls.Add(Label1529)
        gbLFEC.Controls.Add(Label1453)
        gbLFEC.Controls.Add(tbAVC6_Hi_LoCutoffRatio3_4)
        gbLFEC.Controls.Add(Label1454)
        gbLFEC.Controls.Add(Label1555)
        gbLFEC.Controls.Add(Label1455)
        gbLFEC.Controls.Add(tbAVC6_MinFreq1_2)
        gbLFEC.Controls.Add(Label1437)
        gbLFEC.Controls.Add(tbAVC6_MinFreq3_4)
        gbLFEC.Controls.Add(Label1553)
        gbLFEC.Controls.Add(Label1554)
        gbLFEC.Location = New System.Drawing.Point(125, 96)
        gbLFEC.Name = "gbLFEC"
        gbLFEC.Size = New System.Drawing.Size(543, 503)
        gbLFEC.TabIndex = 8
        gbLFEC.TabStop = False
        gbLFEC.Text = "LFEC"
        gbLFEC.Visible = False
        '
        'Label1428
        '
        Label1428.AutoSize = True
        Label1428.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1428.Location = New System.Drawing.Point(293, 357)
        Label1428.Name = "Label1428"
        Label1428.Size = New System.Drawing.Size(146, 26)
        Label1428.TabIndex = 104
        Label1428.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz rises above this)"
        '
        'Label1429
        '
        Label1429.AutoSize = True
        Label1429.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1429.Location = New System.Drawing.Point(293, 331)
        Label1429.Name = "Label1429"
        Label1429.Size = New System.Drawing.Size(146, 26)
        Label1429.TabIndex = 103
        Label1429.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz rises above this)"
        '
        'Label1430
        '
        Label1430.AutoSize = True
        Label1430.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1430.Location = New System.Drawing.Point(293, 305)
        Label1430.Name = "Label1430"
        Label1430.Size = New System.Drawing.Size(146, 26)
        Label1430.TabIndex = 102
        Label1430.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz rises above this)"
        '
        'Label1431
        '
        Label1431.AutoSize = True
        Label1431.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1431.Location = New System.Drawing.Point(293, 279)
        Label1431.Name = "Label1431"
        Label1431.Size = New System.Drawing.Size(146, 26)
        Label1431.TabIndex = 101
        Label1431.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz rises above this)"
        '
        'Label1432
        '
        Label1432.AutoSize = True
        Label1432.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1432.Location = New System.Drawing.Point(293, 201)
        Label1432.Name = "Label1432"
        Label1432.Size = New System.Drawing.Size(142, 26)
        Label1432.TabIndex = 100
        Label1432.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz falls below this)"
        '
        'Label1433
        '
        Label1433.AutoSize = True
        Label1433.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1433.Location = New System.Drawing.Point(293, 227)
        Label1433.Name = "Label1433"
        Label1433.Size = New System.Drawing.Size(142, 26)
        Label1433.TabIndex = 99
        Label1433.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz falls below this)"
        '
        'Label1434
        '
        Label1434.AutoSize = True
        Label1434.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1434.Location = New System.Drawing.Point(293, 253)
        Label1434.Name = "Label1434"
        Label1434.Size = New System.Drawing.Size(142, 26)
        Label1434.TabIndex = 98
        Label1434.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz falls below this)"
        '
        'Label1435
        '
        Label1435.AutoSize = True
        Label1435.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1435.Location = New System.Drawing.Point(293, 100)
        Label1435.Name = "Label1435"
        Label1435.Size = New System.Drawing.Size(184, 13)
        Label1435.TabIndex = 97
        Label1435.Text = "(Turns on LFEC if Hz rises above this)"
        '
        'Label1436
        '
        Label1436.AutoSize = True
        Label1436.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1436.Location = New System.Drawing.Point(293, 74)
        Label1436.Name = "Label1436"
        Label1436.Size = New System.Drawing.Size(179, 13)
        Label1436.TabIndex = 96
        Label1436.Text = "(Turns off LFEC if Hz falls below this)"
        '
        'Label1438
        '
        Label1438.AutoSize = True
        Label1438.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1438.Location = New System.Drawing.Point(293, 175)
        Label1438.Name = "Label1438"
        Label1438.Size = New System.Drawing.Size(142, 26)
        Label1438.TabIndex = 95
        Label1438.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz falls below this)"
        '
        'Label1439
        '
        Label1439.AutoSize = True
        Label1439.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1439.Location = New System.Drawing.Point(293, 149)
        Label1439.Name = "Label1439"
        Label1439.Size = New System.Drawing.Size(196, 26)
        Label1439.TabIndex = 94
        Label1439.Text = "(Will disable LFEC if valve % is over this " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[combined with total Hz])"
        '
        'Label1440
        '
        Label1440.AutoSize = True
        Label1440.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1440.Location = New System.Drawing.Point(293, 123)
        Label1440.Name = "Label1440"
        Label1440.Size = New System.Drawing.Size(201, 26)
        Label1440.TabIndex = 93
        Label1440.Text = "(Will disable LFEC if total Hz exceeds this" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[combined with valve %])"
        '
        'Label1441
        '
        Label1441.AutoSize = True
        Label1441.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1441.Location = New System.Drawing.Point(293, 48)
        Label1441.Name = "Label1441"
        Label1441.Size = New System.Drawing.Size(184, 13)
        Label1441.TabIndex = 92
        Label1441.Text = "(Turns on LFEC if Hz rises above this)"
        '
        'Label1442
        '
        Label1442.AutoSize = True
        Label1442.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1442.Location = New System.Drawing.Point(293, 22)
        Label1442.Name = "Label1442"
        Label1442.Size = New System.Drawing.Size(179, 13)
        Label1442.TabIndex = 91
        Label1442.Text = "(Turns off LFEC if Hz falls below this)"
        '
        'tbAVC6_lfecOff2
        '
        tbAVC6_lfecOff2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_lfecOff2.Location = New System.Drawing.Point(199, 201)
        tbAVC6_lfecOff2.Name = "tbAVC6_lfecOff2"
        tbAVC6_lfecOff2.Size = New System.Drawing.Size(88, 20)
        tbAVC6_lfecOff2.TabIndex = 90
        tbAVC6_lfecOff2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOff1
        '
        tbAVC6_lfecOff1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_lfecOff1.Location = New System.Drawing.Point(199, 175)
        tbAVC6_lfecOff1.Name = "tbAVC6_lfecOff1"
        tbAVC6_lfecOff1.Size = New System.Drawing.Size(88, 20)
        tbAVC6_lfecOff1.TabIndex = 89
        tbAVC6_lfecOff1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_ValvePercentToDisableLFEC1SideFlow
        '
        tbAVC6_ValvePercentToDisableLFEC1SideFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_ValvePercentToDisableLFEC1SideFlow.Location = New System.Drawing.Point(199, 149)
        tbAVC6_ValvePercentToDisableLFEC1SideFlow.Name = "tbAVC6_ValvePercentToDisableLFEC1SideFlow"
        tbAVC6_ValvePercentToDisableLFEC1SideFlow.Size = New System.Drawing.Size(88, 20)
        tbAVC6_ValvePercentToDisableLFEC1SideFlow.TabIndex = 88
        tbAVC6_ValvePercentToDisableLFEC1SideFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_HzToDisableLFEC1SideFlow
        '
        tbAVC6_HzToDisableLFEC1SideFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_HzToDisableLFEC1SideFlow.Location = New System.Drawing.Point(199, 123)
        tbAVC6_HzToDisableLFEC1SideFlow.Name = "tbAVC6_HzToDisableLFEC1SideFlow"
        tbAVC6_HzToDisableLFEC1SideFlow.Size = New System.Drawing.Size(88, 20)
        tbAVC6_HzToDisableLFEC1SideFlow.TabIndex = 87
        tbAVC6_HzToDisableLFEC1SideFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_LFECCutEnable_3_4
        '
        tbAVC6_LFECCutEnable_3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_LFECCutEnable_3_4.Location = New System.Drawing.Point(199, 97)
        tbAVC6_LFECCutEnable_3_4.Name = "tbAVC6_LFECCutEnable_3_4"
        tbAVC6_LFECCutEnable_3_4.Size = New System.Drawing.Size(88, 20)
        tbAVC6_LFECCutEnable_3_4.TabIndex = 86
        tbAVC6_LFECCutEnable_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_LFECCutDisable_3_4
        '
        tbAVC6_LFECCutDisable_3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_LFECCutDisable_3_4.Location = New System.Drawing.Point(199, 71)
        tbAVC6_LFECCutDisable_3_4.Name = "tbAVC6_LFECCutDisable_3_4"
        tbAVC6_LFECCutDisable_3_4.Size = New System.Drawing.Size(88, 20)
        tbAVC6_LFECCutDisable_3_4.TabIndex = 85
        tbAVC6_LFECCutDisable_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_LFECCutEnable_1_2
        '
        tbAVC6_LFECCutEnable_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_LFECCutEnable_1_2.Location = New System.Drawing.Point(199, 45)
        tbAVC6_LFECCutEnable_1_2.Name = "tbAVC6_LFECCutEnable_1_2"
        tbAVC6_LFECCutEnable_1_2.Size = New System.Drawing.Size(88, 20)
        tbAVC6_LFECCutEnable_1_2.TabIndex = 84
        tbAVC6_LFECCutEnable_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_LFECCutDisable_1_2
        '
        tbAVC6_LFECCutDisable_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_LFECCutDisable_1_2.Location = New System.Drawing.Point(199, 19)
        tbAVC6_LFECCutDisable_1_2.Name = "tbAVC6_LFECCutDisable_1_2"
        tbAVC6_LFECCutDisable_1_2.Size = New System.Drawing.Size(88, 20)
        tbAVC6_LFECCutDisable_1_2.TabIndex = 83
        tbAVC6_LFECCutDisable_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOn4
        '
        tbAVC6_lfecOn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_lfecOn4.Location = New System.Drawing.Point(199, 357)
        tbAVC6_lfecOn4.Name = "tbAVC6_lfecOn4"
        tbAVC6_lfecOn4.Size = New System.Drawing.Size(88, 20)
        tbAVC6_lfecOn4.TabIndex = 82
        tbAVC6_lfecOn4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOn3
        '
        tbAVC6_lfecOn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_lfecOn3.Location = New System.Drawing.Point(199, 331)
        tbAVC6_lfecOn3.Name = "tbAVC6_lfecOn3"
        tbAVC6_lfecOn3.Size = New System.Drawing.Size(88, 20)
        tbAVC6_lfecOn3.TabIndex = 81
        tbAVC6_lfecOn3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOn2
        '
        tbAVC6_lfecOn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_lfecOn2.Location = New System.Drawing.Point(199, 305)
        tbAVC6_lfecOn2.Name = "tbAVC6_lfecOn2"
        tbAVC6_lfecOn2.Size = New System.Drawing.Size(88, 20)
        tbAVC6_lfecOn2.TabIndex = 80
        tbAVC6_lfecOn2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOn1
        '
        tbAVC6_lfecOn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_lfecOn1.Location = New System.Drawing.Point(199, 279)
        tbAVC6_lfecOn1.Name = "tbAVC6_lfecOn1"
        tbAVC6_lfecOn1.Size = New System.Drawing.Size(88, 20)
        tbAVC6_lfecOn1.TabIndex = 79
        tbAVC6_lfecOn1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOff4
        '
        tbAVC6_lfecOff4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_lfecOff4.Location = New System.Drawing.Point(199, 253)
        tbAVC6_lfecOff4.Name = "tbAVC6_lfecOff4"
        tbAVC6_lfecOff4.Size = New System.Drawing.Size(88, 20)
        tbAVC6_lfecOff4.TabIndex = 78
        tbAVC6_lfecOff4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOff3
        '
        tbAVC6_lfecOff3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_lfecOff3.Location = New System.Drawing.Point(199, 227)
        tbAVC6_lfecOff3.Name = "tbAVC6_lfecOff3"
        tbAVC6_lfecOff3.Size = New System.Drawing.Size(88, 20)
        tbAVC6_lfecOff3.TabIndex = 77
        tbAVC6_lfecOff3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1443
        '
        Label1443.AutoSize = True
        Label1443.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1443.Location = New System.Drawing.Point(101, 360)
        Label1443.Name = "Label1443"
        Label1443.Size = New System.Drawing.Size(99, 13)
        Label1443.TabIndex = 76
        Label1443.Text = "Sensor 4 On Value:"
        '
        'Label1526
        '
        Label1526.AutoSize = True
        Label1526.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1526.Location = New System.Drawing.Point(293, 467)
        Label1526.Name = "Label1526"
        Label1526.Size = New System.Drawing.Size(169, 13)
        Label1526.TabIndex = 129
        Label1526.Text = "(Minimum frequency for channel 2)"
        '
        'Label1444
        '
        Label1444.AutoSize = True
        Label1444.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1444.Location = New System.Drawing.Point(101, 334)
        Label1444.Name = "Label1444"
        Label1444.Size = New System.Drawing.Size(99, 13)
        Label1444.TabIndex = 75
        Label1444.Text = "Sensor 3 On Value:"
        '
        'Label1445
        '
        Label1445.AutoSize = True
        Label1445.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1445.Location = New System.Drawing.Point(101, 308)
        Label1445.Name = "Label1445"
        Label1445.Size = New System.Drawing.Size(99, 13)
        Label1445.TabIndex = 74
        Label1445.Text = "Sensor 2 On Value:"
        '
        'Label1446
        '
        Label1446.AutoSize = True
        Label1446.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1446.Location = New System.Drawing.Point(101, 282)
        Label1446.Name = "Label1446"
        Label1446.Size = New System.Drawing.Size(99, 13)
        Label1446.TabIndex = 73
        Label1446.Text = "Sensor 1 On Value:"
        '
        'Label1527
        '
        Label1527.AutoSize = True
        Label1527.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1527.Location = New System.Drawing.Point(293, 441)
        Label1527.Name = "Label1527"
        Label1527.Size = New System.Drawing.Size(169, 13)
        Label1527.TabIndex = 128
        Label1527.Text = "(Minimum frequency for channel 1)"
        '
        'Label1447
        '
        Label1447.AutoSize = True
        Label1447.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1447.Location = New System.Drawing.Point(101, 256)
        Label1447.Name = "Label1447"
        Label1447.Size = New System.Drawing.Size(99, 13)
        Label1447.TabIndex = 72
        Label1447.Text = "Sensor 4 Off Value:"
        '
        'Label1448
        '
        Label1448.AutoSize = True
        Label1448.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1448.Location = New System.Drawing.Point(101, 230)
        Label1448.Name = "Label1448"
        Label1448.Size = New System.Drawing.Size(99, 13)
        Label1448.TabIndex = 71
        Label1448.Text = "Sensor 3 Off Value:"
        '
        'Label1449
        '
        Label1449.AutoSize = True
        Label1449.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1449.Location = New System.Drawing.Point(101, 204)
        Label1449.Name = "Label1449"
        Label1449.Size = New System.Drawing.Size(99, 13)
        Label1449.TabIndex = 70
        Label1449.Text = "Sensor 2 Off Value:"
        '
        'Label1528
        '
        Label1528.AutoSize = True
        Label1528.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1528.Location = New System.Drawing.Point(293, 415)
        Label1528.Name = "Label1528"
        Label1528.Size = New System.Drawing.Size(129, 13)
        Label1528.TabIndex = 127
        Label1528.Text = "(Cutoff ratio for channel 2)"
        '
        'Label1450
        '
        Label1450.AutoSize = True
        Label1450.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1450.Location = New System.Drawing.Point(101, 178)
        Label1450.Name = "Label1450"
        Label1450.Size = New System.Drawing.Size(99, 13)
        Label1450.TabIndex = 69
        Label1450.Text = "Sensor 1 Off Value:"
        '
        'Label1451
        '
        Label1451.AutoSize = True
        Label1451.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1451.Location = New System.Drawing.Point(74, 126)
        Label1451.Name = "Label1451"
        Label1451.Size = New System.Drawing.Size(126, 13)
        Label1451.TabIndex = 67
        Label1451.Text = "Hz To Disable Side Flow:"
        '
        'Label1556
        '
        Label1556.AutoSize = True
        Label1556.Location = New System.Drawing.Point(80, 389)
        Label1556.Name = "Label1556"
        Label1556.Size = New System.Drawing.Size(118, 13)
        Label1556.TabIndex = 85
        Label1556.Text = "Hi_Lo Cutoff Ratio 1_2:"
        '
        'Label1452
        '
        Label1452.AutoSize = True
        Label1452.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1452.Location = New System.Drawing.Point(35, 100)
        Label1452.Name = "Label1452"
        Label1452.Size = New System.Drawing.Size(165, 13)
        Label1452.TabIndex = 66
        Label1452.Text = "Channel 3/4 LFEC Cutoff Enable:"
        '
        'tbAVC6_Hi_LoCutoffRatio1_2
        '
        tbAVC6_Hi_LoCutoffRatio1_2.Location = New System.Drawing.Point(198, 386)
        tbAVC6_Hi_LoCutoffRatio1_2.Name = "tbAVC6_Hi_LoCutoffRatio1_2"
        tbAVC6_Hi_LoCutoffRatio1_2.Size = New System.Drawing.Size(89, 20)
        tbAVC6_Hi_LoCutoffRatio1_2.TabIndex = 106
        tbAVC6_Hi_LoCutoffRatio1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1529
        '
        Label1529.AutoSize = True
        Label1529.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1529.Location = New System.Drawing.Point(293, 389)
        Label1529.Name = "Label1529"
        Label1529.Size = New System.Drawing.Size(129, 13)
        Label1529.TabIndex = 126
        Label1529.Text = "(Cutoff ratio for channel 1)"
        '
        'Label1453
        '
        Label1453.AutoSize = True
        Label1453.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1453.Location = New System.Drawing.Point(33, 74)
        Label1453.Name = "Label1453"
        Label1453.Size = New System.Drawing.Size(167, 13)
        Label1453.TabIndex = 65
        Label1453.Text = "Channel 3/4 LFEC Cutoff Disable:"
        '
        'tbAVC6_Hi_LoCutoffRatio3_4
        '
        tbAVC6_Hi_LoCutoffRatio3_4.Location = New System.Drawing.Point(198, 412)
        tbAVC6_Hi_LoCutoffRatio3_4.Name = "tbAVC6_Hi_LoCutoffRatio3_4"
        tbAVC6_Hi_LoCutoffRatio3_4.Size = New System.Drawing.Size(89, 20)
        tbAVC6_Hi_LoCutoffRatio3_4.TabIndex = 107
        tbAVC6_Hi_LoCutoffRatio3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1454
        '
        Label1454.AutoSize = True
        Label1454.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1454.Location = New System.Drawing.Point(32, 48)
        Label1454.Name = "Label1454"
        Label1454.Size = New System.Drawing.Size(168, 13)
        Label1454.TabIndex = 64
        Label1454.Text = "Channel 1/2 LFEC Cutoff Enable :"
        '
        'Label1555
        '
        Label1555.AutoSize = True
        Label1555.Location = New System.Drawing.Point(80, 415)
        Label1555.Name = "Label1555"
        Label1555.Size = New System.Drawing.Size(118, 13)
        Label1555.TabIndex = 86
        Label1555.Text = "Hi_Lo Cutoff Ratio 3_4:"
        '
        'Label1455
        '
        Label1455.AutoSize = True
        Label1455.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1455.Location = New System.Drawing.Point(33, 22)
        Label1455.Name = "Label1455"
        Label1455.Size = New System.Drawing.Size(167, 13)
        Label1455.TabIndex = 63
        Label1455.Text = "Channel 1/2 LFEC Cutoff Disable:"
        '
        'tbAVC6_MinFreq1_2
        '
        tbAVC6_MinFreq1_2.Location = New System.Drawing.Point(198, 438)
        tbAVC6_MinFreq1_2.Name = "tbAVC6_MinFreq1_2"
        tbAVC6_MinFreq1_2.Size = New System.Drawing.Size(89, 20)
        tbAVC6_MinFreq1_2.TabIndex = 108
        tbAVC6_MinFreq1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1437
        '
        Label1437.AutoSize = True
        Label1437.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1437.Location = New System.Drawing.Point(49, 152)
        Label1437.Name = "Label1437"
        Label1437.Size = New System.Drawing.Size(151, 13)
        Label1437.TabIndex = 68
        Label1437.Text = "Valve % To Disable Side Flow:"
        '
        'tbAVC6_MinFreq3_4
        '
        tbAVC6_MinFreq3_4.Location = New System.Drawing.Point(198, 464)
        tbAVC6_MinFreq3_4.Name = "tbAVC6_MinFreq3_4"
        tbAVC6_MinFreq3_4.Size = New System.Drawing.Size(89, 20)
        tbAVC6_MinFreq3_4.TabIndex = 109
        tbAVC6_MinFreq3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1553
        '
        Label1553.AutoSize = True
        Label1553.Location = New System.Drawing.Point(126, 467)
        Label1553.Name = "Label1553"
        Label1553.Size = New System.Drawing.Size(72, 13)
        Label1553.TabIndex = 88
        Label1553.Text = "Min Freq 3_4:"
        '
        'Label1554
        '
        Label1554.AutoSize = True
        Label1554.Location = New System.Drawing.Point(126, 441)
        Label1554.Name = "Label1554"
        Label1554.Size = New System.Drawing.Size(72, 13)
        Label1554.TabIndex = 87
        Label1554.Text = "Min Freq 1_2:"
        '
        'gbAct
        '
        gbAct.BackColor = System.Drawing.SystemColors.Window
        gbAct.Controls.Add(Label1456)
        gbAct.Controls.Add(Label1457)
        gbAct.Controls.Add(Label1458)
        gbAct.Controls.Add(Label1459)
        gbAct.Controls.Add(Label1460)
        gbAct.Controls.Add(Label1461)
        gbAct.Controls.Add(Label1462)
        gbAct.Controls.Add(tbAVC6_actOvr_Position)
        gbAct.Controls.Add(Label1463)
        gbAct.Controls.Add(tbAVC6_actOvr_Enabled)
        gbAct.Controls.Add(Label1464)
        gbAct.Controls.Add(tbAVC6_actLimit_ActuatorFaultInDelay)
        gbAct.Controls.Add(Label1465)
        gbAct.Controls.Add(tbAVC6_actLimit_ActuatorDeviationFaultPercent)
        gbAct.Controls.Add(Label1466)
        gbAct.Controls.Add(tbAVC6_actLimit_hi)
        gbAct.Controls.Add(Label1467)
        gbAct.Controls.Add(tbAVC6_actLimit_lo)
        gbAct.Location = New System.Drawing.Point(0, 0)
        gbAct.Name = "gbAct"
        gbAct.Size = New System.Drawing.Size(543, 194)
        gbAct.TabIndex = 8
        gbAct.TabStop = False
        gbAct.Text = "Actuator"
        gbAct.Visible = False
        '
        'Label1456
        '
        Label1456.AutoSize = True
        Label1456.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1456.Location = New System.Drawing.Point(305, 152)
        Label1456.Name = "Label1456"
        Label1456.Size = New System.Drawing.Size(169, 13)
        Label1456.TabIndex = 35
        Label1456.Text = "(Overridden Actuator position in %)"
        '
        'Label1457
        '
        Label1457.AutoSize = True
        Label1457.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1457.Location = New System.Drawing.Point(305, 126)
        Label1457.Name = "Label1457"
    End Sub

End Class
