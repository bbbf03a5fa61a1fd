Partial Class frmAVCPrint
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        '
        'Label1406
        '
        Me.Label1406.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1406.Location = New System.Drawing.Point(330, 261)
        Me.Label1406.Name = "Label1406"
        Me.Label1406.Size = New System.Drawing.Size(81, 13)
        Me.Label1406.TabIndex = 89
        Me.Label1406.Text = "(0 if Off, 1 if On)"
        '
        'Label1407
        '
        Me.Label1407.AutoSize = True
        Me.Label1407.BackColor = System.Drawing.SystemColors.Window
        Me.Label1407.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1407.Location = New System.Drawing.Point(330, 235)
        Me.Label1407.Name = "Label1407"
        Me.Label1407.Size = New System.Drawing.Size(164, 13)
        Me.Label1407.TabIndex = 88
        Me.Label1407.Text = "(Adjustment Value for Open Area)"
        '
        'Label1408
        '
        Me.Label1408.AutoSize = True
        Me.Label1408.BackColor = System.Drawing.SystemColors.Window
        Me.Label1408.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1408.Location = New System.Drawing.Point(331, 206)
        Me.Label1408.Name = "Label1408"
        Me.Label1408.Size = New System.Drawing.Size(145, 26)
        Me.Label1408.TabIndex = 87
        Me.Label1408.Text = "[0 = No Sash, 1 = Vert. Only, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2 = Horiz. Only, 3 = Combo]"
        '
        'Label1409
        '
        Me.Label1409.AutoSize = True
        Me.Label1409.BackColor = System.Drawing.SystemColors.Window
        Me.Label1409.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1409.Location = New System.Drawing.Point(330, 183)
        Me.Label1409.Name = "Label1409"
        Me.Label1409.Size = New System.Drawing.Size(154, 13)
        Me.Label1409.TabIndex = 86
        Me.Label1409.Text = "(Maximum height of horiz. sash)"
        '
        'Label1410
        '
        Me.Label1410.AutoSize = True
        Me.Label1410.BackColor = System.Drawing.SystemColors.Window
        Me.Label1410.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1410.Location = New System.Drawing.Point(330, 158)
        Me.Label1410.Name = "Label1410"
        Me.Label1410.Size = New System.Drawing.Size(150, 13)
        Me.Label1410.TabIndex = 85
        Me.Label1410.Text = "(Maximum width of horiz. sash)"
        '
        'Label1411
        '
        Me.Label1411.AutoSize = True
        Me.Label1411.BackColor = System.Drawing.SystemColors.Window
        Me.Label1411.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1411.Location = New System.Drawing.Point(330, 132)
        Me.Label1411.Name = "Label1411"
        Me.Label1411.Size = New System.Drawing.Size(132, 13)
        Me.Label1411.TabIndex = 84
        Me.Label1411.Text = "(Height of the Bypass Slot)"
        '
        'Label1412
        '
        Me.Label1412.AutoSize = True
        Me.Label1412.BackColor = System.Drawing.SystemColors.Window
        Me.Label1412.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1412.Location = New System.Drawing.Point(330, 104)
        Me.Label1412.Name = "Label1412"
        Me.Label1412.Size = New System.Drawing.Size(123, 13)
        Me.Label1412.TabIndex = 83
        Me.Label1412.Text = "(Height of the Airfoil Slot)"
        '
        'Label1413
        '
        Me.Label1413.AutoSize = True
        Me.Label1413.BackColor = System.Drawing.SystemColors.Window
        Me.Label1413.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1413.Location = New System.Drawing.Point(330, 79)
        Me.Label1413.Name = "Label1413"
        Me.Label1413.Size = New System.Drawing.Size(150, 13)
        Me.Label1413.TabIndex = 82
        Me.Label1413.Text = "(Maximum height of vert. sash)"
        '
        'Label1414
        '
        Me.Label1414.AutoSize = True
        Me.Label1414.BackColor = System.Drawing.SystemColors.Window
        Me.Label1414.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1414.Location = New System.Drawing.Point(330, 56)
        Me.Label1414.Name = "Label1414"
        Me.Label1414.Size = New System.Drawing.Size(146, 13)
        Me.Label1414.TabIndex = 81
        Me.Label1414.Text = "(Maximum width of vert. sash)"
        '
        'tbAVC6_sashDefMinHorzOpenRaw
        '
        Me.tbAVC6_sashDefMinHorzOpenRaw.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_sashDefMinHorzOpenRaw.Location = New System.Drawing.Point(199, 360)
        Me.tbAVC6_sashDefMinHorzOpenRaw.Name = "tbAVC6_sashDefMinHorzOpenRaw"
        Me.tbAVC6_sashDefMinHorzOpenRaw.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_sashDefMinHorzOpenRaw.TabIndex = 79
        Me.tbAVC6_sashDefMinHorzOpenRaw.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefMaxHorzOpenRaw
        '
        Me.tbAVC6_sashDefMaxHorzOpenRaw.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_sashDefMaxHorzOpenRaw.Location = New System.Drawing.Point(199, 334)
        Me.tbAVC6_sashDefMaxHorzOpenRaw.Name = "tbAVC6_sashDefMaxHorzOpenRaw"
        Me.tbAVC6_sashDefMaxHorzOpenRaw.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_sashDefMaxHorzOpenRaw.TabIndex = 78
        Me.tbAVC6_sashDefMaxHorzOpenRaw.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefMinVertOpenRaw
        '
        Me.tbAVC6_sashDefMinVertOpenRaw.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_sashDefMinVertOpenRaw.Location = New System.Drawing.Point(199, 309)
        Me.tbAVC6_sashDefMinVertOpenRaw.Name = "tbAVC6_sashDefMinVertOpenRaw"
        Me.tbAVC6_sashDefMinVertOpenRaw.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_sashDefMinVertOpenRaw.TabIndex = 77
        Me.tbAVC6_sashDefMinVertOpenRaw.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefMaxVertOpenRaw
        '
        Me.tbAVC6_sashDefMaxVertOpenRaw.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_sashDefMaxVertOpenRaw.Location = New System.Drawing.Point(199, 283)
        Me.tbAVC6_sashDefMaxVertOpenRaw.Name = "tbAVC6_sashDefMaxVertOpenRaw"
        Me.tbAVC6_sashDefMaxVertOpenRaw.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_sashDefMaxVertOpenRaw.TabIndex = 76
        Me.tbAVC6_sashDefMaxVertOpenRaw.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefSashSensorFaultEnable
        '
        Me.tbAVC6_sashDefSashSensorFaultEnable.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_sashDefSashSensorFaultEnable.Location = New System.Drawing.Point(199, 258)
        Me.tbAVC6_sashDefSashSensorFaultEnable.Name = "tbAVC6_sashDefSashSensorFaultEnable"
        Me.tbAVC6_sashDefSashSensorFaultEnable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_sashDefSashSensorFaultEnable.TabIndex = 75
        Me.tbAVC6_sashDefSashSensorFaultEnable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefFvOpenAreaAdjust
        '
        Me.tbAVC6_sashDefFvOpenAreaAdjust.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_sashDefFvOpenAreaAdjust.Location = New System.Drawing.Point(199, 232)
        Me.tbAVC6_sashDefFvOpenAreaAdjust.Name = "tbAVC6_sashDefFvOpenAreaAdjust"
        Me.tbAVC6_sashDefFvOpenAreaAdjust.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_sashDefFvOpenAreaAdjust.TabIndex = 74
        Me.tbAVC6_sashDefFvOpenAreaAdjust.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefSashMode
        '
        Me.tbAVC6_sashDefSashMode.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_sashDefSashMode.Location = New System.Drawing.Point(199, 206)
        Me.tbAVC6_sashDefSashMode.Name = "tbAVC6_sashDefSashMode"
        Me.tbAVC6_sashDefSashMode.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_sashDefSashMode.TabIndex = 73
        Me.tbAVC6_sashDefSashMode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefMaxHorzHeightFt
        '
        Me.tbAVC6_sashDefMaxHorzHeightFt.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_sashDefMaxHorzHeightFt.Location = New System.Drawing.Point(199, 180)
        Me.tbAVC6_sashDefMaxHorzHeightFt.Name = "tbAVC6_sashDefMaxHorzHeightFt"
        Me.tbAVC6_sashDefMaxHorzHeightFt.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_sashDefMaxHorzHeightFt.TabIndex = 72
        Me.tbAVC6_sashDefMaxHorzHeightFt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefMaxHorzWidthFt
        '
        Me.tbAVC6_sashDefMaxHorzWidthFt.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_sashDefMaxHorzWidthFt.Location = New System.Drawing.Point(199, 155)
        Me.tbAVC6_sashDefMaxHorzWidthFt.Name = "tbAVC6_sashDefMaxHorzWidthFt"
        Me.tbAVC6_sashDefMaxHorzWidthFt.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_sashDefMaxHorzWidthFt.TabIndex = 71
        Me.tbAVC6_sashDefMaxHorzWidthFt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefBypassSlotHeightFt
        '
        Me.tbAVC6_sashDefBypassSlotHeightFt.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_sashDefBypassSlotHeightFt.Location = New System.Drawing.Point(199, 129)
        Me.tbAVC6_sashDefBypassSlotHeightFt.Name = "tbAVC6_sashDefBypassSlotHeightFt"
        Me.tbAVC6_sashDefBypassSlotHeightFt.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_sashDefBypassSlotHeightFt.TabIndex = 70
        Me.tbAVC6_sashDefBypassSlotHeightFt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefAirFoilSlotHeightFt
        '
        Me.tbAVC6_sashDefAirFoilSlotHeightFt.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_sashDefAirFoilSlotHeightFt.Location = New System.Drawing.Point(199, 104)
        Me.tbAVC6_sashDefAirFoilSlotHeightFt.Name = "tbAVC6_sashDefAirFoilSlotHeightFt"
        Me.tbAVC6_sashDefAirFoilSlotHeightFt.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_sashDefAirFoilSlotHeightFt.TabIndex = 69
        Me.tbAVC6_sashDefAirFoilSlotHeightFt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefMaxVertHeightFt
        '
        Me.tbAVC6_sashDefMaxVertHeightFt.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_sashDefMaxVertHeightFt.Location = New System.Drawing.Point(199, 78)
        Me.tbAVC6_sashDefMaxVertHeightFt.Name = "tbAVC6_sashDefMaxVertHeightFt"
        Me.tbAVC6_sashDefMaxVertHeightFt.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_sashDefMaxVertHeightFt.TabIndex = 68
        Me.tbAVC6_sashDefMaxVertHeightFt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_sashDefMaxVertWidthFt
        '
        Me.tbAVC6_sashDefMaxVertWidthFt.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_sashDefMaxVertWidthFt.Location = New System.Drawing.Point(199, 53)
        Me.tbAVC6_sashDefMaxVertWidthFt.Name = "tbAVC6_sashDefMaxVertWidthFt"
        Me.tbAVC6_sashDefMaxVertWidthFt.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_sashDefMaxVertWidthFt.TabIndex = 67
        Me.tbAVC6_sashDefMaxVertWidthFt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1415
        '
        Me.Label1415.AutoSize = True
        Me.Label1415.BackColor = System.Drawing.SystemColors.Window
        Me.Label1415.Location = New System.Drawing.Point(47, 363)
        Me.Label1415.Name = "Label1415"
        Me.Label1415.Size = New System.Drawing.Size(149, 13)
        Me.Label1415.TabIndex = 66
        Me.Label1415.Text = "Minimum Horiz. Opening Raw:"
        '
        'Label1416
        '
        Me.Label1416.AutoSize = True
        Me.Label1416.BackColor = System.Drawing.SystemColors.Window
        Me.Label1416.Location = New System.Drawing.Point(44, 337)
        Me.Label1416.Name = "Label1416"
        Me.Label1416.Size = New System.Drawing.Size(152, 13)
        Me.Label1416.TabIndex = 65
        Me.Label1416.Text = "Maximum Horiz. Opening Raw:"
        '
        'Label1417
        '
        Me.Label1417.AutoSize = True
        Me.Label1417.BackColor = System.Drawing.SystemColors.Window
        Me.Label1417.Location = New System.Drawing.Point(52, 312)
        Me.Label1417.Name = "Label1417"
        Me.Label1417.Size = New System.Drawing.Size(144, 13)
        Me.Label1417.TabIndex = 64
        Me.Label1417.Text = "Minimum Vert. Opening Raw:"
        '
        'Label1418
        '
        Me.Label1418.AutoSize = True
        Me.Label1418.BackColor = System.Drawing.SystemColors.Window
        Me.Label1418.Location = New System.Drawing.Point(49, 286)
        Me.Label1418.Name = "Label1418"
        Me.Label1418.Size = New System.Drawing.Size(147, 13)
        Me.Label1418.TabIndex = 63
        Me.Label1418.Text = "Maximum Vert. Opening Raw:"
        '
        'Label1419
        '
        Me.Label1419.AutoSize = True
        Me.Label1419.BackColor = System.Drawing.SystemColors.Window
        Me.Label1419.Location = New System.Drawing.Point(85, 261)
        Me.Label1419.Name = "Label1419"
        Me.Label1419.Size = New System.Drawing.Size(111, 13)
        Me.Label1419.TabIndex = 62
        Me.Label1419.Text = "Sensor Fault Enabled:"
        '
        'Label1420
        '
        Me.Label1420.AutoSize = True
        Me.Label1420.BackColor = System.Drawing.SystemColors.Window
        Me.Label1420.Location = New System.Drawing.Point(64, 235)
        Me.Label1420.Name = "Label1420"
        Me.Label1420.Size = New System.Drawing.Size(132, 13)
        Me.Label1420.TabIndex = 61
        Me.Label1420.Text = "FV Open Area Adjustment:"
        '
        'Label1421
        '
        Me.Label1421.AutoSize = True
        Me.Label1421.BackColor = System.Drawing.SystemColors.Window
        Me.Label1421.Location = New System.Drawing.Point(132, 209)
        Me.Label1421.Name = "Label1421"
        Me.Label1421.Size = New System.Drawing.Size(64, 13)
        Me.Label1421.TabIndex = 60
        Me.Label1421.Text = "Sash Mode:"
        '
        'Label1422
        '
        Me.Label1422.AutoSize = True
        Me.Label1422.BackColor = System.Drawing.SystemColors.Window
        Me.Label1422.Location = New System.Drawing.Point(51, 183)
        Me.Label1422.Name = "Label1422"
        Me.Label1422.Size = New System.Drawing.Size(145, 13)
        Me.Label1422.TabIndex = 59
        Me.Label1422.Text = "Maximum Horiz. Sash Height:"
        '
        'Label1423
        '
        Me.Label1423.AutoSize = True
        Me.Label1423.BackColor = System.Drawing.SystemColors.Window
        Me.Label1423.Location = New System.Drawing.Point(54, 158)
        Me.Label1423.Name = "Label1423"
        Me.Label1423.Size = New System.Drawing.Size(142, 13)
        Me.Label1423.TabIndex = 58
        Me.Label1423.Text = "Maximum Horiz. Sash Width:"
        '
        'Label1424
        '
        Me.Label1424.AutoSize = True
        Me.Label1424.BackColor = System.Drawing.SystemColors.Window
        Me.Label1424.Location = New System.Drawing.Point(97, 132)
        Me.Label1424.Name = "Label1424"
        Me.Label1424.Size = New System.Drawing.Size(99, 13)
        Me.Label1424.TabIndex = 57
        Me.Label1424.Text = "Bypass Slot Height:"
        '
        'Label1425
        '
        Me.Label1425.AutoSize = True
        Me.Label1425.BackColor = System.Drawing.SystemColors.Window
        Me.Label1425.Location = New System.Drawing.Point(106, 107)
        Me.Label1425.Name = "Label1425"
        Me.Label1425.Size = New System.Drawing.Size(90, 13)
        Me.Label1425.TabIndex = 56
        Me.Label1425.Text = "Airfoil Slot Height:"
        '
        'Label1426
        '
        Me.Label1426.AutoSize = True
        Me.Label1426.BackColor = System.Drawing.SystemColors.Window
        Me.Label1426.Location = New System.Drawing.Point(56, 81)
        Me.Label1426.Name = "Label1426"
        Me.Label1426.Size = New System.Drawing.Size(140, 13)
        Me.Label1426.TabIndex = 55
        Me.Label1426.Text = "Maximum Vert. Sash Height:"
        '
        'Label1427
        '
        Me.Label1427.AutoSize = True
        Me.Label1427.BackColor = System.Drawing.SystemColors.Window
        Me.Label1427.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1427.Location = New System.Drawing.Point(59, 56)
        Me.Label1427.Name = "Label1427"
        Me.Label1427.Size = New System.Drawing.Size(137, 13)
        Me.Label1427.TabIndex = 54
        Me.Label1427.Text = "Maximum Vert. Sash Width:"
        '
        'gbLFEC
        '
        Me.gbLFEC.BackColor = System.Drawing.SystemColors.Window
        Me.gbLFEC.Controls.Add(Me.Label1428)
        Me.gbLFEC.Controls.Add(Me.Label1429)
        Me.gbLFEC.Controls.Add(Me.Label1430)
        Me.gbLFEC.Controls.Add(Me.Label1431)
        Me.gbLFEC.Controls.Add(Me.Label1432)
        Me.gbLFEC.Controls.Add(Me.Label1433)
        Me.gbLFEC.Controls.Add(Me.Label1434)
        Me.gbLFEC.Controls.Add(Me.Label1435)
        Me.gbLFEC.Controls.Add(Me.Label1436)
        Me.gbLFEC.Controls.Add(Me.Label1438)
        Me.gbLFEC.Controls.Add(Me.Label1439)
        Me.gbLFEC.Controls.Add(Me.Label1440)
        Me.gbLFEC.Controls.Add(Me.Label1441)
        Me.gbLFEC.Controls.Add(Me.Label1442)
        Me.gbLFEC.Controls.Add(Me.tbAVC6_lfecOff2)
        Me.gbLFEC.Controls.Add(Me.tbAVC6_lfecOff1)
        Me.gbLFEC.Controls.Add(Me.tbAVC6_ValvePercentToDisableLFEC1SideFlow)
        Me.gbLFEC.Controls.Add(Me.tbAVC6_HzToDisableLFEC1SideFlow)
        Me.gbLFEC.Controls.Add(Me.tbAVC6_LFECCutEnable_3_4)
        Me.gbLFEC.Controls.Add(Me.tbAVC6_LFECCutDisable_3_4)
        Me.gbLFEC.Controls.Add(Me.tbAVC6_LFECCutEnable_1_2)
        Me.gbLFEC.Controls.Add(Me.tbAVC6_LFECCutDisable_1_2)
        Me.gbLFEC.Controls.Add(Me.tbAVC6_lfecOn4)
        Me.gbLFEC.Controls.Add(Me.tbAVC6_lfecOn3)
        Me.gbLFEC.Controls.Add(Me.tbAVC6_lfecOn2)
        Me.gbLFEC.Controls.Add(Me.tbAVC6_lfecOn1)
        Me.gbLFEC.Controls.Add(Me.tbAVC6_lfecOff4)
        Me.gbLFEC.Controls.Add(Me.tbAVC6_lfecOff3)
        Me.gbLFEC.Controls.Add(Me.Label1443)
        Me.gbLFEC.Controls.Add(Me.Label1526)
        Me.gbLFEC.Controls.Add(Me.Label1444)
        Me.gbLFEC.Controls.Add(Me.Label1445)
        Me.gbLFEC.Controls.Add(Me.Label1446)
        Me.gbLFEC.Controls.Add(Me.Label1527)
        Me.gbLFEC.Controls.Add(Me.Label1447)
        Me.gbLFEC.Controls.Add(Me.Label1448)
        Me.gbLFEC.Controls.Add(Me.Label1449)
        Me.gbLFEC.Controls.Add(Me.Label1528)
        Me.gbLFEC.Controls.Add(Me.Label1450)
        Me.gbLFEC.Controls.Add(Me.Label1451)
        Me.gbLFEC.Controls.Add(Me.Label1556)
        Me.gbLFEC.Controls.Add(Me.Label1452)
        Me.gbLFEC.Controls.Add(Me.tbAVC6_Hi_LoCutoffRatio1_2)
        Me.gbLFEC.Controls.Add(Me.Label1529)
        Me.gbLFEC.Controls.Add(Me.Label1453)
        Me.gbLFEC.Controls.Add(Me.tbAVC6_Hi_LoCutoffRatio3_4)
        Me.gbLFEC.Controls.Add(Me.Label1454)
        Me.gbLFEC.Controls.Add(Me.Label1555)
        Me.gbLFEC.Controls.Add(Me.Label1455)
        Me.gbLFEC.Controls.Add(Me.tbAVC6_MinFreq1_2)
        Me.gbLFEC.Controls.Add(Me.Label1437)
        Me.gbLFEC.Controls.Add(Me.tbAVC6_MinFreq3_4)
        Me.gbLFEC.Controls.Add(Me.Label1553)
        Me.gbLFEC.Controls.Add(Me.Label1554)
        Me.gbLFEC.Location = New System.Drawing.Point(125, 96)
        Me.gbLFEC.Name = "gbLFEC"
        Me.gbLFEC.Size = New System.Drawing.Size(543, 503)
        Me.gbLFEC.TabIndex = 8
        Me.gbLFEC.TabStop = False
        Me.gbLFEC.Text = "LFEC"
        Me.gbLFEC.Visible = False
        '
        'Label1428
        '
        Me.Label1428.AutoSize = True
        Me.Label1428.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1428.Location = New System.Drawing.Point(293, 357)
        Me.Label1428.Name = "Label1428"
        Me.Label1428.Size = New System.Drawing.Size(146, 26)
        Me.Label1428.TabIndex = 104
        Me.Label1428.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz rises above this)"
        '
        'Label1429
        '
        Me.Label1429.AutoSize = True
        Me.Label1429.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1429.Location = New System.Drawing.Point(293, 331)
        Me.Label1429.Name = "Label1429"
        Me.Label1429.Size = New System.Drawing.Size(146, 26)
        Me.Label1429.TabIndex = 103
        Me.Label1429.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz rises above this)"
        '
        'Label1430
        '
        Me.Label1430.AutoSize = True
        Me.Label1430.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1430.Location = New System.Drawing.Point(293, 305)
        Me.Label1430.Name = "Label1430"
        Me.Label1430.Size = New System.Drawing.Size(146, 26)
        Me.Label1430.TabIndex = 102
        Me.Label1430.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz rises above this)"
        '
        'Label1431
        '
        Me.Label1431.AutoSize = True
        Me.Label1431.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1431.Location = New System.Drawing.Point(293, 279)
        Me.Label1431.Name = "Label1431"
        Me.Label1431.Size = New System.Drawing.Size(146, 26)
        Me.Label1431.TabIndex = 101
        Me.Label1431.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz rises above this)"
        '
        'Label1432
        '
        Me.Label1432.AutoSize = True
        Me.Label1432.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1432.Location = New System.Drawing.Point(293, 201)
        Me.Label1432.Name = "Label1432"
        Me.Label1432.Size = New System.Drawing.Size(142, 26)
        Me.Label1432.TabIndex = 100
        Me.Label1432.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz falls below this)"
        '
        'Label1433
        '
        Me.Label1433.AutoSize = True
        Me.Label1433.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1433.Location = New System.Drawing.Point(293, 227)
        Me.Label1433.Name = "Label1433"
        Me.Label1433.Size = New System.Drawing.Size(142, 26)
        Me.Label1433.TabIndex = 99
        Me.Label1433.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz falls below this)"
        '
        'Label1434
        '
        Me.Label1434.AutoSize = True
        Me.Label1434.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1434.Location = New System.Drawing.Point(293, 253)
        Me.Label1434.Name = "Label1434"
        Me.Label1434.Size = New System.Drawing.Size(142, 26)
        Me.Label1434.TabIndex = 98
        Me.Label1434.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz falls below this)"
        '
        'Label1435
        '
        Me.Label1435.AutoSize = True
        Me.Label1435.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1435.Location = New System.Drawing.Point(293, 100)
        Me.Label1435.Name = "Label1435"
        Me.Label1435.Size = New System.Drawing.Size(184, 13)
        Me.Label1435.TabIndex = 97
        Me.Label1435.Text = "(Turns on LFEC if Hz rises above this)"
        '
        'Label1436
        '
        Me.Label1436.AutoSize = True
        Me.Label1436.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1436.Location = New System.Drawing.Point(293, 74)
        Me.Label1436.Name = "Label1436"
        Me.Label1436.Size = New System.Drawing.Size(179, 13)
        Me.Label1436.TabIndex = 96
        Me.Label1436.Text = "(Turns off LFEC if Hz falls below this)"
        '
        'Label1438
        '
        Me.Label1438.AutoSize = True
        Me.Label1438.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1438.Location = New System.Drawing.Point(293, 175)
        Me.Label1438.Name = "Label1438"
        Me.Label1438.Size = New System.Drawing.Size(142, 26)
        Me.Label1438.TabIndex = 95
        Me.Label1438.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz falls below this)"
        '
        'Label1439
        '
        Me.Label1439.AutoSize = True
        Me.Label1439.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1439.Location = New System.Drawing.Point(293, 149)
        Me.Label1439.Name = "Label1439"
        Me.Label1439.Size = New System.Drawing.Size(196, 26)
        Me.Label1439.TabIndex = 94
        Me.Label1439.Text = "(Will disable LFEC if valve % is over this " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[combined with total Hz])"
        '
        'Label1440
        '
        Me.Label1440.AutoSize = True
        Me.Label1440.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1440.Location = New System.Drawing.Point(293, 123)
        Me.Label1440.Name = "Label1440"
        Me.Label1440.Size = New System.Drawing.Size(201, 26)
        Me.Label1440.TabIndex = 93
        Me.Label1440.Text = "(Will disable LFEC if total Hz exceeds this" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[combined with valve %])"
        '
        'Label1441
        '
        Me.Label1441.AutoSize = True
        Me.Label1441.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1441.Location = New System.Drawing.Point(293, 48)
        Me.Label1441.Name = "Label1441"
        Me.Label1441.Size = New System.Drawing.Size(184, 13)
        Me.Label1441.TabIndex = 92
        Me.Label1441.Text = "(Turns on LFEC if Hz rises above this)"
        '
        'Label1442
        '
        Me.Label1442.AutoSize = True
        Me.Label1442.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1442.Location = New System.Drawing.Point(293, 22)
        Me.Label1442.Name = "Label1442"
        Me.Label1442.Size = New System.Drawing.Size(179, 13)
        Me.Label1442.TabIndex = 91
        Me.Label1442.Text = "(Turns off LFEC if Hz falls below this)"
        '
        'tbAVC6_lfecOff2
        '
        Me.tbAVC6_lfecOff2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_lfecOff2.Location = New System.Drawing.Point(199, 201)
        Me.tbAVC6_lfecOff2.Name = "tbAVC6_lfecOff2"
        Me.tbAVC6_lfecOff2.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_lfecOff2.TabIndex = 90
        Me.tbAVC6_lfecOff2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOff1
        '
        Me.tbAVC6_lfecOff1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_lfecOff1.Location = New System.Drawing.Point(199, 175)
        Me.tbAVC6_lfecOff1.Name = "tbAVC6_lfecOff1"
        Me.tbAVC6_lfecOff1.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_lfecOff1.TabIndex = 89
        Me.tbAVC6_lfecOff1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_ValvePercentToDisableLFEC1SideFlow
        '
        Me.tbAVC6_ValvePercentToDisableLFEC1SideFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_ValvePercentToDisableLFEC1SideFlow.Location = New System.Drawing.Point(199, 149)
        Me.tbAVC6_ValvePercentToDisableLFEC1SideFlow.Name = "tbAVC6_ValvePercentToDisableLFEC1SideFlow"
        Me.tbAVC6_ValvePercentToDisableLFEC1SideFlow.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_ValvePercentToDisableLFEC1SideFlow.TabIndex = 88
        Me.tbAVC6_ValvePercentToDisableLFEC1SideFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_HzToDisableLFEC1SideFlow
        '
        Me.tbAVC6_HzToDisableLFEC1SideFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_HzToDisableLFEC1SideFlow.Location = New System.Drawing.Point(199, 123)
        Me.tbAVC6_HzToDisableLFEC1SideFlow.Name = "tbAVC6_HzToDisableLFEC1SideFlow"
        Me.tbAVC6_HzToDisableLFEC1SideFlow.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_HzToDisableLFEC1SideFlow.TabIndex = 87
        Me.tbAVC6_HzToDisableLFEC1SideFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_LFECCutEnable_3_4
        '
        Me.tbAVC6_LFECCutEnable_3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_LFECCutEnable_3_4.Location = New System.Drawing.Point(199, 97)
        Me.tbAVC6_LFECCutEnable_3_4.Name = "tbAVC6_LFECCutEnable_3_4"
        Me.tbAVC6_LFECCutEnable_3_4.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_LFECCutEnable_3_4.TabIndex = 86
        Me.tbAVC6_LFECCutEnable_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_LFECCutDisable_3_4
        '
        Me.tbAVC6_LFECCutDisable_3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_LFECCutDisable_3_4.Location = New System.Drawing.Point(199, 71)
        Me.tbAVC6_LFECCutDisable_3_4.Name = "tbAVC6_LFECCutDisable_3_4"
        Me.tbAVC6_LFECCutDisable_3_4.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_LFECCutDisable_3_4.TabIndex = 85
        Me.tbAVC6_LFECCutDisable_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_LFECCutEnable_1_2
        '
        Me.tbAVC6_LFECCutEnable_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_LFECCutEnable_1_2.Location = New System.Drawing.Point(199, 45)
        Me.tbAVC6_LFECCutEnable_1_2.Name = "tbAVC6_LFECCutEnable_1_2"
        Me.tbAVC6_LFECCutEnable_1_2.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_LFECCutEnable_1_2.TabIndex = 84
        Me.tbAVC6_LFECCutEnable_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_LFECCutDisable_1_2
        '
        Me.tbAVC6_LFECCutDisable_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_LFECCutDisable_1_2.Location = New System.Drawing.Point(199, 19)
        Me.tbAVC6_LFECCutDisable_1_2.Name = "tbAVC6_LFECCutDisable_1_2"
        Me.tbAVC6_LFECCutDisable_1_2.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_LFECCutDisable_1_2.TabIndex = 83
        Me.tbAVC6_LFECCutDisable_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOn4
        '
        Me.tbAVC6_lfecOn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_lfecOn4.Location = New System.Drawing.Point(199, 357)
        Me.tbAVC6_lfecOn4.Name = "tbAVC6_lfecOn4"
        Me.tbAVC6_lfecOn4.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_lfecOn4.TabIndex = 82
        Me.tbAVC6_lfecOn4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOn3
        '
        Me.tbAVC6_lfecOn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_lfecOn3.Location = New System.Drawing.Point(199, 331)
        Me.tbAVC6_lfecOn3.Name = "tbAVC6_lfecOn3"
        Me.tbAVC6_lfecOn3.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_lfecOn3.TabIndex = 81
        Me.tbAVC6_lfecOn3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOn2
        '
        Me.tbAVC6_lfecOn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_lfecOn2.Location = New System.Drawing.Point(199, 305)
        Me.tbAVC6_lfecOn2.Name = "tbAVC6_lfecOn2"
        Me.tbAVC6_lfecOn2.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_lfecOn2.TabIndex = 80
        Me.tbAVC6_lfecOn2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOn1
        '
        Me.tbAVC6_lfecOn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_lfecOn1.Location = New System.Drawing.Point(199, 279)
        Me.tbAVC6_lfecOn1.Name = "tbAVC6_lfecOn1"
        Me.tbAVC6_lfecOn1.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_lfecOn1.TabIndex = 79
        Me.tbAVC6_lfecOn1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOff4
        '
        Me.tbAVC6_lfecOff4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_lfecOff4.Location = New System.Drawing.Point(199, 253)
        Me.tbAVC6_lfecOff4.Name = "tbAVC6_lfecOff4"
        Me.tbAVC6_lfecOff4.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_lfecOff4.TabIndex = 78
        Me.tbAVC6_lfecOff4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOff3
        '
        Me.tbAVC6_lfecOff3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_lfecOff3.Location = New System.Drawing.Point(199, 227)
        Me.tbAVC6_lfecOff3.Name = "tbAVC6_lfecOff3"
        Me.tbAVC6_lfecOff3.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC6_lfecOff3.TabIndex = 77
        Me.tbAVC6_lfecOff3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1443
        '
        Me.Label1443.AutoSize = True
        Me.Label1443.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1443.Location = New System.Drawing.Point(101, 360)
        Me.Label1443.Name = "Label1443"
        Me.Label1443.Size = New System.Drawing.Size(99, 13)
        Me.Label1443.TabIndex = 76
        Me.Label1443.Text = "Sensor 4 On Value:"
        '
        'Label1526
        '
        Me.Label1526.AutoSize = True
        Me.Label1526.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1526.Location = New System.Drawing.Point(293, 467)
        Me.Label1526.Name = "Label1526"
        Me.Label1526.Size = New System.Drawing.Size(169, 13)
        Me.Label1526.TabIndex = 129
        Me.Label1526.Text = "(Minimum frequency for channel 2)"
        '
        'Label1444
        '
        Me.Label1444.AutoSize = True
        Me.Label1444.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1444.Location = New System.Drawing.Point(101, 334)
        Me.Label1444.Name = "Label1444"
        Me.Label1444.Size = New System.Drawing.Size(99, 13)
        Me.Label1444.TabIndex = 75
        Me.Label1444.Text = "Sensor 3 On Value:"
        '
        'Label1445
        '
        Me.Label1445.AutoSize = True
        Me.Label1445.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1445.Location = New System.Drawing.Point(101, 308)
        Me.Label1445.Name = "Label1445"
        Me.Label1445.Size = New System.Drawing.Size(99, 13)
        Me.Label1445.TabIndex = 74
        Me.Label1445.Text = "Sensor 2 On Value:"
        '
        'Label1446
        '
        Me.Label1446.AutoSize = True
        Me.Label1446.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1446.Location = New System.Drawing.Point(101, 282)
        Me.Label1446.Name = "Label1446"
        Me.Label1446.Size = New System.Drawing.Size(99, 13)
        Me.Label1446.TabIndex = 73
        Me.Label1446.Text = "Sensor 1 On Value:"
        '
        'Label1527
        '
        Me.Label1527.AutoSize = True
        Me.Label1527.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1527.Location = New System.Drawing.Point(293, 441)
        Me.Label1527.Name = "Label1527"
        Me.Label1527.Size = New System.Drawing.Size(169, 13)
        Me.Label1527.TabIndex = 128
        Me.Label1527.Text = "(Minimum frequency for channel 1)"
        '
        'Label1447
        '
        Me.Label1447.AutoSize = True
        Me.Label1447.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1447.Location = New System.Drawing.Point(101, 256)
        Me.Label1447.Name = "Label1447"
        Me.Label1447.Size = New System.Drawing.Size(99, 13)
        Me.Label1447.TabIndex = 72
        Me.Label1447.Text = "Sensor 4 Off Value:"
        '
        'Label1448
        '
        Me.Label1448.AutoSize = True
        Me.Label1448.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1448.Location = New System.Drawing.Point(101, 230)
        Me.Label1448.Name = "Label1448"
        Me.Label1448.Size = New System.Drawing.Size(99, 13)
        Me.Label1448.TabIndex = 71
        Me.Label1448.Text = "Sensor 3 Off Value:"
        '
        'Label1449
        '
        Me.Label1449.AutoSize = True
        Me.Label1449.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1449.Location = New System.Drawing.Point(101, 204)
        Me.Label1449.Name = "Label1449"
        Me.Label1449.Size = New System.Drawing.Size(99, 13)
        Me.Label1449.TabIndex = 70
        Me.Label1449.Text = "Sensor 2 Off Value:"
        '
        'Label1528
        '
        Me.Label1528.AutoSize = True
        Me.Label1528.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1528.Location = New System.Drawing.Point(293, 415)
        Me.Label1528.Name = "Label1528"
        Me.Label1528.Size = New System.Drawing.Size(129, 13)
        Me.Label1528.TabIndex = 127
        Me.Label1528.Text = "(Cutoff ratio for channel 2)"
        '
        'Label1450
        '
        Me.Label1450.AutoSize = True
        Me.Label1450.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1450.Location = New System.Drawing.Point(101, 178)
        Me.Label1450.Name = "Label1450"
        Me.Label1450.Size = New System.Drawing.Size(99, 13)
        Me.Label1450.TabIndex = 69
        Me.Label1450.Text = "Sensor 1 Off Value:"
        '
        'Label1451
        '
        Me.Label1451.AutoSize = True
        Me.Label1451.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1451.Location = New System.Drawing.Point(74, 126)
        Me.Label1451.Name = "Label1451"
        Me.Label1451.Size = New System.Drawing.Size(126, 13)
        Me.Label1451.TabIndex = 67
        Me.Label1451.Text = "Hz To Disable Side Flow:"
        '
        'Label1556
        '
        Me.Label1556.AutoSize = True
        Me.Label1556.Location = New System.Drawing.Point(80, 389)
        Me.Label1556.Name = "Label1556"
        Me.Label1556.Size = New System.Drawing.Size(118, 13)
        Me.Label1556.TabIndex = 85
        Me.Label1556.Text = "Hi_Lo Cutoff Ratio 1_2:"
        '
        'Label1452
        '
        Me.Label1452.AutoSize = True
        Me.Label1452.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1452.Location = New System.Drawing.Point(35, 100)
        Me.Label1452.Name = "Label1452"
        Me.Label1452.Size = New System.Drawing.Size(165, 13)
        Me.Label1452.TabIndex = 66
        Me.Label1452.Text = "Channel 3/4 LFEC Cutoff Enable:"
        '
        'tbAVC6_Hi_LoCutoffRatio1_2
        '
        Me.tbAVC6_Hi_LoCutoffRatio1_2.Location = New System.Drawing.Point(198, 386)
        Me.tbAVC6_Hi_LoCutoffRatio1_2.Name = "tbAVC6_Hi_LoCutoffRatio1_2"
        Me.tbAVC6_Hi_LoCutoffRatio1_2.Size = New System.Drawing.Size(89, 20)
        Me.tbAVC6_Hi_LoCutoffRatio1_2.TabIndex = 106
        Me.tbAVC6_Hi_LoCutoffRatio1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1529
        '
        Me.Label1529.AutoSize = True
        Me.Label1529.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1529.Location = New System.Drawing.Point(293, 389)
        Me.Label1529.Name = "Label1529"
        Me.Label1529.Size = New System.Drawing.Size(129, 13)
        Me.Label1529.TabIndex = 126
        Me.Label1529.Text = "(Cutoff ratio for channel 1)"
        '
        'Label1453
        '
        Me.Label1453.AutoSize = True
        Me.Label1453.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1453.Location = New System.Drawing.Point(33, 74)
        Me.Label1453.Name = "Label1453"
        Me.Label1453.Size = New System.Drawing.Size(167, 13)
        Me.Label1453.TabIndex = 65
        Me.Label1453.Text = "Channel 3/4 LFEC Cutoff Disable:"
        '
        'tbAVC6_Hi_LoCutoffRatio3_4
        '
        Me.tbAVC6_Hi_LoCutoffRatio3_4.Location = New System.Drawing.Point(198, 412)
        Me.tbAVC6_Hi_LoCutoffRatio3_4.Name = "tbAVC6_Hi_LoCutoffRatio3_4"
        Me.tbAVC6_Hi_LoCutoffRatio3_4.Size = New System.Drawing.Size(89, 20)
        Me.tbAVC6_Hi_LoCutoffRatio3_4.TabIndex = 107
        Me.tbAVC6_Hi_LoCutoffRatio3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1454
        '
        Me.Label1454.AutoSize = True
        Me.Label1454.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1454.Location = New System.Drawing.Point(32, 48)
        Me.Label1454.Name = "Label1454"
        Me.Label1454.Size = New System.Drawing.Size(168, 13)
        Me.Label1454.TabIndex = 64
        Me.Label1454.Text = "Channel 1/2 LFEC Cutoff Enable :"
        '
        'Label1555
        '
        Me.Label1555.AutoSize = True
        Me.Label1555.Location = New System.Drawing.Point(80, 415)
        Me.Label1555.Name = "Label1555"
        Me.Label1555.Size = New System.Drawing.Size(118, 13)
        Me.Label1555.TabIndex = 86
        Me.Label1555.Text = "Hi_Lo Cutoff Ratio 3_4:"
        '
        'Label1455
        '
        Me.Label1455.AutoSize = True
        Me.Label1455.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1455.Location = New System.Drawing.Point(33, 22)
        Me.Label1455.Name = "Label1455"
        Me.Label1455.Size = New System.Drawing.Size(167, 13)
        Me.Label1455.TabIndex = 63
        Me.Label1455.Text = "Channel 1/2 LFEC Cutoff Disable:"
        '
        'tbAVC6_MinFreq1_2
        '
        Me.tbAVC6_MinFreq1_2.Location = New System.Drawing.Point(198, 438)
        Me.tbAVC6_MinFreq1_2.Name = "tbAVC6_MinFreq1_2"
        Me.tbAVC6_MinFreq1_2.Size = New System.Drawing.Size(89, 20)
        Me.tbAVC6_MinFreq1_2.TabIndex = 108
        Me.tbAVC6_MinFreq1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1437
        '
        Me.Label1437.AutoSize = True
        Me.Label1437.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1437.Location = New System.Drawing.Point(49, 152)
        Me.Label1437.Name = "Label1437"
        Me.Label1437.Size = New System.Drawing.Size(151, 13)
        Me.Label1437.TabIndex = 68
        Me.Label1437.Text = "Valve % To Disable Side Flow:"
        '
        'tbAVC6_MinFreq3_4
        '
        Me.tbAVC6_MinFreq3_4.Location = New System.Drawing.Point(198, 464)
        Me.tbAVC6_MinFreq3_4.Name = "tbAVC6_MinFreq3_4"
        Me.tbAVC6_MinFreq3_4.Size = New System.Drawing.Size(89, 20)
        Me.tbAVC6_MinFreq3_4.TabIndex = 109
        Me.tbAVC6_MinFreq3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1553
        '
        Me.Label1553.AutoSize = True
        Me.Label1553.Location = New System.Drawing.Point(126, 467)
        Me.Label1553.Name = "Label1553"
        Me.Label1553.Size = New System.Drawing.Size(72, 13)
        Me.Label1553.TabIndex = 88
        Me.Label1553.Text = "Min Freq 3_4:"
        '
        'Label1554
        '
        Me.Label1554.AutoSize = True
        Me.Label1554.Location = New System.Drawing.Point(126, 441)
        Me.Label1554.Name = "Label1554"
        Me.Label1554.Size = New System.Drawing.Size(72, 13)
        Me.Label1554.TabIndex = 87
        Me.Label1554.Text = "Min Freq 1_2:"
        '
        'gbAct
        '
        Me.gbAct.BackColor = System.Drawing.SystemColors.Window
        Me.gbAct.Controls.Add(Me.Label1456)
        Me.gbAct.Controls.Add(Me.Label1457)
        Me.gbAct.Controls.Add(Me.Label1458)
        Me.gbAct.Controls.Add(Me.Label1459)
        Me.gbAct.Controls.Add(Me.Label1460)
        Me.gbAct.Controls.Add(Me.Label1461)
        Me.gbAct.Controls.Add(Me.Label1462)
        Me.gbAct.Controls.Add(Me.tbAVC6_actOvr_Position)
        Me.gbAct.Controls.Add(Me.Label1463)
        Me.gbAct.Controls.Add(Me.tbAVC6_actOvr_Enabled)
        Me.gbAct.Controls.Add(Me.Label1464)
        Me.gbAct.Controls.Add(Me.tbAVC6_actLimit_ActuatorFaultInDelay)
        Me.gbAct.Controls.Add(Me.Label1465)
        Me.gbAct.Controls.Add(Me.tbAVC6_actLimit_ActuatorDeviationFaultPercent)
        Me.gbAct.Controls.Add(Me.Label1466)
        Me.gbAct.Controls.Add(Me.tbAVC6_actLimit_hi)
        Me.gbAct.Controls.Add(Me.Label1467)
        Me.gbAct.Controls.Add(Me.tbAVC6_actLimit_lo)
        Me.gbAct.Location = New System.Drawing.Point(0, 0)
        Me.gbAct.Name = "gbAct"
        Me.gbAct.Size = New System.Drawing.Size(543, 194)
        Me.gbAct.TabIndex = 8
        Me.gbAct.TabStop = False
        Me.gbAct.Text = "Actuator"
        Me.gbAct.Visible = False
        '
        'Label1456
        '
        Me.Label1456.AutoSize = True
        Me.Label1456.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1456.Location = New System.Drawing.Point(305, 152)
        Me.Label1456.Name = "Label1456"
        Me.Label1456.Size = New System.Drawing.Size(169, 13)
        Me.Label1456.TabIndex = 35
        Me.Label1456.Text = "(Overridden Actuator position in %)"
        '
        'Label1457
        '
        Me.Label1457.AutoSize = True
        Me.Label1457.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1457.Location = New System.Drawing.Point(305, 126)
        Me.Label1457.Name = "Label1457"
    End Sub

End Class
