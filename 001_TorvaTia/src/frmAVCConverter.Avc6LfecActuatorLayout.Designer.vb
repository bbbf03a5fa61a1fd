Partial Class frmAVCConverter
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Label1380.Text = "Alarm Lower Threshold:"
        '
        'Label1381
        '
        Label1381.AutoSize = True
        Label1381.Location = New System.Drawing.Point(81, 44)
        Label1381.Name = "Label1381"
        Label1381.Size = New System.Drawing.Size(75, 13)
        Label1381.TabIndex = 1
        Label1381.Text = "Alarm InDelay:"
        '
        'Label1382
        '
        Label1382.AutoSize = True
        Label1382.Location = New System.Drawing.Point(73, 18)
        Label1382.Name = "Label1382"
        Label1382.Size = New System.Drawing.Size(83, 13)
        Label1382.TabIndex = 0
        Label1382.Text = "Alarm OutDelay:"
        '
        'tpAVC6_LFEC
        '
        tpAVC6_LFEC.BackColor = System.Drawing.Color.Cornsilk
        tpAVC6_LFEC.Controls.Add(Label1526)
        tpAVC6_LFEC.Controls.Add(Label1527)
        tpAVC6_LFEC.Controls.Add(Label1528)
        tpAVC6_LFEC.Controls.Add(Label1529)
        tpAVC6_LFEC.Controls.Add(tbAVC6_MinFreq3_4)
        tpAVC6_LFEC.Controls.Add(tbAVC6_MinFreq1_2)
        tpAVC6_LFEC.Controls.Add(tbAVC6_Hi_LoCutoffRatio3_4)
        tpAVC6_LFEC.Controls.Add(tbAVC6_Hi_LoCutoffRatio1_2)
        tpAVC6_LFEC.Controls.Add(Label1553)
        tpAVC6_LFEC.Controls.Add(Label1554)
        tpAVC6_LFEC.Controls.Add(Label1555)
        tpAVC6_LFEC.Controls.Add(Label1556)
        tpAVC6_LFEC.Controls.Add(Label1428)
        tpAVC6_LFEC.Controls.Add(Label1429)
        tpAVC6_LFEC.Controls.Add(Label1430)
        tpAVC6_LFEC.Controls.Add(Label1431)
        tpAVC6_LFEC.Controls.Add(Label1432)
        tpAVC6_LFEC.Controls.Add(Label1433)
        tpAVC6_LFEC.Controls.Add(Label1434)
        tpAVC6_LFEC.Controls.Add(Label1435)
        tpAVC6_LFEC.Controls.Add(Label1436)
        tpAVC6_LFEC.Controls.Add(Label1438)
        tpAVC6_LFEC.Controls.Add(Label1439)
        tpAVC6_LFEC.Controls.Add(Label1440)
        tpAVC6_LFEC.Controls.Add(Label1441)
        tpAVC6_LFEC.Controls.Add(Label1442)
        tpAVC6_LFEC.Controls.Add(tbAVC6_lfecOff2)
        tpAVC6_LFEC.Controls.Add(tbAVC6_lfecOff1)
        tpAVC6_LFEC.Controls.Add(tbAVC6_ValvePercentToDisableLFEC1SideFlow)
        tpAVC6_LFEC.Controls.Add(tbAVC6_HzToDisableLFEC1SideFlow)
        tpAVC6_LFEC.Controls.Add(tbAVC6_LFECCutEnable_3_4)
        tpAVC6_LFEC.Controls.Add(tbAVC6_LFECCutDisable_3_4)
        tpAVC6_LFEC.Controls.Add(tbAVC6_LFECCutEnable_1_2)
        tpAVC6_LFEC.Controls.Add(tbAVC6_LFECCutDisable_1_2)
        tpAVC6_LFEC.Controls.Add(tbAVC6_lfecOn4)
        tpAVC6_LFEC.Controls.Add(tbAVC6_lfecOn3)
        tpAVC6_LFEC.Controls.Add(tbAVC6_lfecOn2)
        tpAVC6_LFEC.Controls.Add(tbAVC6_lfecOn1)
        tpAVC6_LFEC.Controls.Add(tbAVC6_lfecOff4)
        tpAVC6_LFEC.Controls.Add(tbAVC6_lfecOff3)
        tpAVC6_LFEC.Controls.Add(Label1443)
        tpAVC6_LFEC.Controls.Add(Label1444)
        tpAVC6_LFEC.Controls.Add(Label1445)
        tpAVC6_LFEC.Controls.Add(Label1446)
        tpAVC6_LFEC.Controls.Add(Label1447)
        tpAVC6_LFEC.Controls.Add(Label1448)
        tpAVC6_LFEC.Controls.Add(Label1449)
        tpAVC6_LFEC.Controls.Add(Label1450)
        tpAVC6_LFEC.Controls.Add(Label1451)
        tpAVC6_LFEC.Controls.Add(Label1452)
        tpAVC6_LFEC.Controls.Add(Label1453)
        tpAVC6_LFEC.Controls.Add(Label1454)
        tpAVC6_LFEC.Controls.Add(Label1455)
        tpAVC6_LFEC.Controls.Add(Label1437)
        tpAVC6_LFEC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tpAVC6_LFEC.Location = New System.Drawing.Point(4, 73)
        tpAVC6_LFEC.Name = "tpAVC6_LFEC"
        tpAVC6_LFEC.Padding = New System.Windows.Forms.Padding(3)
        tpAVC6_LFEC.Size = New System.Drawing.Size(509, 607)
        tpAVC6_LFEC.TabIndex = 5
        tpAVC6_LFEC.Text = "LFEC"
        '
        'Label1526
        '
        Label1526.AutoSize = True
        Label1526.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1526.Location = New System.Drawing.Point(263, 486)
        Label1526.Name = "Label1526"
        Label1526.Size = New System.Drawing.Size(169, 13)
        Label1526.TabIndex = 74
        Label1526.Text = "(Minimum frequency for channel 2)"
        '
        'Label1527
        '
        Label1527.AutoSize = True
        Label1527.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1527.Location = New System.Drawing.Point(263, 460)
        Label1527.Name = "Label1527"
        Label1527.Size = New System.Drawing.Size(169, 13)
        Label1527.TabIndex = 73
        Label1527.Text = "(Minimum frequency for channel 1)"
        '
        'Label1528
        '
        Label1528.AutoSize = True
        Label1528.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1528.Location = New System.Drawing.Point(263, 434)
        Label1528.Name = "Label1528"
        Label1528.Size = New System.Drawing.Size(129, 13)
        Label1528.TabIndex = 72
        Label1528.Text = "(Cutoff ratio for channel 2)"
        '
        'Label1529
        '
        Label1529.AutoSize = True
        Label1529.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1529.Location = New System.Drawing.Point(263, 408)
        Label1529.Name = "Label1529"
        Label1529.Size = New System.Drawing.Size(129, 13)
        Label1529.TabIndex = 71
        Label1529.Text = "(Cutoff ratio for channel 1)"
        '
        'tbAVC6_MinFreq3_4
        '
        tbAVC6_MinFreq3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_MinFreq3_4.Location = New System.Drawing.Point(169, 483)
        tbAVC6_MinFreq3_4.Name = "tbAVC6_MinFreq3_4"
        tbAVC6_MinFreq3_4.Size = New System.Drawing.Size(88, 20)
        tbAVC6_MinFreq3_4.TabIndex = 70
        tbAVC6_MinFreq3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_MinFreq1_2
        '
        tbAVC6_MinFreq1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_MinFreq1_2.Location = New System.Drawing.Point(169, 457)
        tbAVC6_MinFreq1_2.Name = "tbAVC6_MinFreq1_2"
        tbAVC6_MinFreq1_2.Size = New System.Drawing.Size(88, 20)
        tbAVC6_MinFreq1_2.TabIndex = 69
        tbAVC6_MinFreq1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_Hi_LoCutoffRatio3_4
        '
        tbAVC6_Hi_LoCutoffRatio3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_Hi_LoCutoffRatio3_4.Location = New System.Drawing.Point(169, 431)
        tbAVC6_Hi_LoCutoffRatio3_4.Name = "tbAVC6_Hi_LoCutoffRatio3_4"
        tbAVC6_Hi_LoCutoffRatio3_4.Size = New System.Drawing.Size(88, 20)
        tbAVC6_Hi_LoCutoffRatio3_4.TabIndex = 68
        tbAVC6_Hi_LoCutoffRatio3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_Hi_LoCutoffRatio1_2
        '
        tbAVC6_Hi_LoCutoffRatio1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_Hi_LoCutoffRatio1_2.Location = New System.Drawing.Point(169, 405)
        tbAVC6_Hi_LoCutoffRatio1_2.Name = "tbAVC6_Hi_LoCutoffRatio1_2"
        tbAVC6_Hi_LoCutoffRatio1_2.Size = New System.Drawing.Size(88, 20)
        tbAVC6_Hi_LoCutoffRatio1_2.TabIndex = 67
        tbAVC6_Hi_LoCutoffRatio1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1553
        '
        Label1553.AutoSize = True
        Label1553.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1553.Location = New System.Drawing.Point(98, 486)
        Label1553.Name = "Label1553"
        Label1553.Size = New System.Drawing.Size(72, 13)
        Label1553.TabIndex = 66
        Label1553.Text = "Min Freq 3_4:"
        '
        'Label1554
        '
        Label1554.AutoSize = True
        Label1554.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1554.Location = New System.Drawing.Point(98, 460)
        Label1554.Name = "Label1554"
        Label1554.Size = New System.Drawing.Size(72, 13)
        Label1554.TabIndex = 65
        Label1554.Text = "Min Freq 1_2:"
        '
        'Label1555
        '
        Label1555.AutoSize = True
        Label1555.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1555.Location = New System.Drawing.Point(52, 434)
        Label1555.Name = "Label1555"
        Label1555.Size = New System.Drawing.Size(118, 13)
        Label1555.TabIndex = 64
        Label1555.Text = "Hi_Lo Cutoff Ratio 3_4:"
        '
        'Label1556
        '
        Label1556.AutoSize = True
        Label1556.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1556.Location = New System.Drawing.Point(52, 408)
        Label1556.Name = "Label1556"
        Label1556.Size = New System.Drawing.Size(118, 13)
        Label1556.TabIndex = 63
        Label1556.Text = "Hi_Lo Cutoff Ratio 1_2:"
        '
        'Label1428
        '
        Label1428.AutoSize = True
        Label1428.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1428.Location = New System.Drawing.Point(263, 379)
        Label1428.Name = "Label1428"
        Label1428.Size = New System.Drawing.Size(146, 26)
        Label1428.TabIndex = 62
        Label1428.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz rises above this)"
        '
        'Label1429
        '
        Label1429.AutoSize = True
        Label1429.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1429.Location = New System.Drawing.Point(263, 353)
        Label1429.Name = "Label1429"
        Label1429.Size = New System.Drawing.Size(146, 26)
        Label1429.TabIndex = 61
        Label1429.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz rises above this)"
        '
        'Label1430
        '
        Label1430.AutoSize = True
        Label1430.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1430.Location = New System.Drawing.Point(263, 327)
        Label1430.Name = "Label1430"
        Label1430.Size = New System.Drawing.Size(146, 26)
        Label1430.TabIndex = 60
        Label1430.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz rises above this)"
        '
        'Label1431
        '
        Label1431.AutoSize = True
        Label1431.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1431.Location = New System.Drawing.Point(263, 301)
        Label1431.Name = "Label1431"
        Label1431.Size = New System.Drawing.Size(146, 26)
        Label1431.TabIndex = 59
        Label1431.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz rises above this)"
        '
        'Label1432
        '
        Label1432.AutoSize = True
        Label1432.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1432.Location = New System.Drawing.Point(263, 223)
        Label1432.Name = "Label1432"
        Label1432.Size = New System.Drawing.Size(142, 26)
        Label1432.TabIndex = 58
        Label1432.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz falls below this)"
        '
        'Label1433
        '
        Label1433.AutoSize = True
        Label1433.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1433.Location = New System.Drawing.Point(263, 249)
        Label1433.Name = "Label1433"
        Label1433.Size = New System.Drawing.Size(142, 26)
        Label1433.TabIndex = 57
        Label1433.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz falls below this)"
        '
        'Label1434
        '
        Label1434.AutoSize = True
        Label1434.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1434.Location = New System.Drawing.Point(263, 275)
        Label1434.Name = "Label1434"
        Label1434.Size = New System.Drawing.Size(142, 26)
        Label1434.TabIndex = 56
        Label1434.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz falls below this)"
        '
        'Label1435
        '
        Label1435.AutoSize = True
        Label1435.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1435.Location = New System.Drawing.Point(263, 122)
        Label1435.Name = "Label1435"
        Label1435.Size = New System.Drawing.Size(184, 13)
        Label1435.TabIndex = 55
        Label1435.Text = "(Turns on LFEC if Hz rises above this)"
        '
        'Label1436
        '
        Label1436.AutoSize = True
        Label1436.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1436.Location = New System.Drawing.Point(263, 96)
        Label1436.Name = "Label1436"
        Label1436.Size = New System.Drawing.Size(179, 13)
        Label1436.TabIndex = 54
        Label1436.Text = "(Turns off LFEC if Hz falls below this)"
        '
        'Label1438
        '
        Label1438.AutoSize = True
        Label1438.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1438.Location = New System.Drawing.Point(263, 197)
        Label1438.Name = "Label1438"
        Label1438.Size = New System.Drawing.Size(142, 26)
        Label1438.TabIndex = 46
        Label1438.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz falls below this)"
        '
        'Label1439
        '
        Label1439.AutoSize = True
        Label1439.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1439.Location = New System.Drawing.Point(263, 171)
        Label1439.Name = "Label1439"
        Label1439.Size = New System.Drawing.Size(196, 26)
        Label1439.TabIndex = 45
        Label1439.Text = "(Will disable LFEC if valve % is over this " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[combined with total Hz])"
        '
        'Label1440
        '
        Label1440.AutoSize = True
        Label1440.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1440.Location = New System.Drawing.Point(263, 145)
        Label1440.Name = "Label1440"
        Label1440.Size = New System.Drawing.Size(201, 26)
        Label1440.TabIndex = 44
        Label1440.Text = "(Will disable LFEC if total Hz exceeds this" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[combined with valve %])"
        '
        'Label1441
        '
        Label1441.AutoSize = True
        Label1441.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1441.Location = New System.Drawing.Point(263, 70)
        Label1441.Name = "Label1441"
        Label1441.Size = New System.Drawing.Size(184, 13)
        Label1441.TabIndex = 41
        Label1441.Text = "(Turns on LFEC if Hz rises above this)"
        '
        'Label1442
        '
        Label1442.AutoSize = True
        Label1442.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1442.Location = New System.Drawing.Point(263, 44)
        Label1442.Name = "Label1442"
        Label1442.Size = New System.Drawing.Size(179, 13)
        Label1442.TabIndex = 40
        Label1442.Text = "(Turns off LFEC if Hz falls below this)"
        '
        'tbAVC6_lfecOff2
        '
        tbAVC6_lfecOff2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_lfecOff2.Location = New System.Drawing.Point(169, 223)
        tbAVC6_lfecOff2.Name = "tbAVC6_lfecOff2"
        tbAVC6_lfecOff2.Size = New System.Drawing.Size(88, 20)
        tbAVC6_lfecOff2.TabIndex = 39
        tbAVC6_lfecOff2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOff1
        '
        tbAVC6_lfecOff1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_lfecOff1.Location = New System.Drawing.Point(169, 197)
        tbAVC6_lfecOff1.Name = "tbAVC6_lfecOff1"
        tbAVC6_lfecOff1.Size = New System.Drawing.Size(88, 20)
        tbAVC6_lfecOff1.TabIndex = 38
        tbAVC6_lfecOff1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_ValvePercentToDisableLFEC1SideFlow
        '
        tbAVC6_ValvePercentToDisableLFEC1SideFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_ValvePercentToDisableLFEC1SideFlow.Location = New System.Drawing.Point(169, 171)
        tbAVC6_ValvePercentToDisableLFEC1SideFlow.Name = "tbAVC6_ValvePercentToDisableLFEC1SideFlow"
        tbAVC6_ValvePercentToDisableLFEC1SideFlow.Size = New System.Drawing.Size(88, 20)
        tbAVC6_ValvePercentToDisableLFEC1SideFlow.TabIndex = 37
        tbAVC6_ValvePercentToDisableLFEC1SideFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_HzToDisableLFEC1SideFlow
        '
        tbAVC6_HzToDisableLFEC1SideFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_HzToDisableLFEC1SideFlow.Location = New System.Drawing.Point(169, 145)
        tbAVC6_HzToDisableLFEC1SideFlow.Name = "tbAVC6_HzToDisableLFEC1SideFlow"
        tbAVC6_HzToDisableLFEC1SideFlow.Size = New System.Drawing.Size(88, 20)
        tbAVC6_HzToDisableLFEC1SideFlow.TabIndex = 36
        tbAVC6_HzToDisableLFEC1SideFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_LFECCutEnable_3_4
        '
        tbAVC6_LFECCutEnable_3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_LFECCutEnable_3_4.Location = New System.Drawing.Point(169, 119)
        tbAVC6_LFECCutEnable_3_4.Name = "tbAVC6_LFECCutEnable_3_4"
        tbAVC6_LFECCutEnable_3_4.Size = New System.Drawing.Size(88, 20)
        tbAVC6_LFECCutEnable_3_4.TabIndex = 35
        tbAVC6_LFECCutEnable_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_LFECCutDisable_3_4
        '
        tbAVC6_LFECCutDisable_3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_LFECCutDisable_3_4.Location = New System.Drawing.Point(169, 93)
        tbAVC6_LFECCutDisable_3_4.Name = "tbAVC6_LFECCutDisable_3_4"
        tbAVC6_LFECCutDisable_3_4.Size = New System.Drawing.Size(88, 20)
        tbAVC6_LFECCutDisable_3_4.TabIndex = 34
        tbAVC6_LFECCutDisable_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_LFECCutEnable_1_2
        '
        tbAVC6_LFECCutEnable_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_LFECCutEnable_1_2.Location = New System.Drawing.Point(169, 67)
        tbAVC6_LFECCutEnable_1_2.Name = "tbAVC6_LFECCutEnable_1_2"
        tbAVC6_LFECCutEnable_1_2.Size = New System.Drawing.Size(88, 20)
        tbAVC6_LFECCutEnable_1_2.TabIndex = 33
        tbAVC6_LFECCutEnable_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_LFECCutDisable_1_2
        '
        tbAVC6_LFECCutDisable_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_LFECCutDisable_1_2.Location = New System.Drawing.Point(169, 41)
        tbAVC6_LFECCutDisable_1_2.Name = "tbAVC6_LFECCutDisable_1_2"
        tbAVC6_LFECCutDisable_1_2.Size = New System.Drawing.Size(88, 20)
        tbAVC6_LFECCutDisable_1_2.TabIndex = 32
        tbAVC6_LFECCutDisable_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOn4
        '
        tbAVC6_lfecOn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_lfecOn4.Location = New System.Drawing.Point(169, 379)
        tbAVC6_lfecOn4.Name = "tbAVC6_lfecOn4"
        tbAVC6_lfecOn4.Size = New System.Drawing.Size(88, 20)
        tbAVC6_lfecOn4.TabIndex = 29
        tbAVC6_lfecOn4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOn3
        '
        tbAVC6_lfecOn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_lfecOn3.Location = New System.Drawing.Point(169, 353)
        tbAVC6_lfecOn3.Name = "tbAVC6_lfecOn3"
        tbAVC6_lfecOn3.Size = New System.Drawing.Size(88, 20)
        tbAVC6_lfecOn3.TabIndex = 28
        tbAVC6_lfecOn3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOn2
        '
        tbAVC6_lfecOn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_lfecOn2.Location = New System.Drawing.Point(169, 327)
        tbAVC6_lfecOn2.Name = "tbAVC6_lfecOn2"
        tbAVC6_lfecOn2.Size = New System.Drawing.Size(88, 20)
        tbAVC6_lfecOn2.TabIndex = 27
        tbAVC6_lfecOn2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOn1
        '
        tbAVC6_lfecOn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_lfecOn1.Location = New System.Drawing.Point(169, 301)
        tbAVC6_lfecOn1.Name = "tbAVC6_lfecOn1"
        tbAVC6_lfecOn1.Size = New System.Drawing.Size(88, 20)
        tbAVC6_lfecOn1.TabIndex = 26
        tbAVC6_lfecOn1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOff4
        '
        tbAVC6_lfecOff4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_lfecOff4.Location = New System.Drawing.Point(169, 275)
        tbAVC6_lfecOff4.Name = "tbAVC6_lfecOff4"
        tbAVC6_lfecOff4.Size = New System.Drawing.Size(88, 20)
        tbAVC6_lfecOff4.TabIndex = 25
        tbAVC6_lfecOff4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_lfecOff3
        '
        tbAVC6_lfecOff3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tbAVC6_lfecOff3.Location = New System.Drawing.Point(169, 249)
        tbAVC6_lfecOff3.Name = "tbAVC6_lfecOff3"
        tbAVC6_lfecOff3.Size = New System.Drawing.Size(88, 20)
        tbAVC6_lfecOff3.TabIndex = 24
        tbAVC6_lfecOff3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1443
        '
        Label1443.AutoSize = True
        Label1443.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1443.Location = New System.Drawing.Point(71, 382)
        Label1443.Name = "Label1443"
        Label1443.Size = New System.Drawing.Size(99, 13)
        Label1443.TabIndex = 13
        Label1443.Text = "Sensor 4 On Value:"
        '
        'Label1444
        '
        Label1444.AutoSize = True
        Label1444.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1444.Location = New System.Drawing.Point(71, 356)
        Label1444.Name = "Label1444"
        Label1444.Size = New System.Drawing.Size(99, 13)
        Label1444.TabIndex = 12
        Label1444.Text = "Sensor 3 On Value:"
        '
        'Label1445
        '
        Label1445.AutoSize = True
        Label1445.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1445.Location = New System.Drawing.Point(71, 330)
        Label1445.Name = "Label1445"
        Label1445.Size = New System.Drawing.Size(99, 13)
        Label1445.TabIndex = 11
        Label1445.Text = "Sensor 2 On Value:"
        '
        'Label1446
        '
        Label1446.AutoSize = True
        Label1446.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1446.Location = New System.Drawing.Point(71, 304)
        Label1446.Name = "Label1446"
        Label1446.Size = New System.Drawing.Size(99, 13)
        Label1446.TabIndex = 10
        Label1446.Text = "Sensor 1 On Value:"
        '
        'Label1447
        '
        Label1447.AutoSize = True
        Label1447.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1447.Location = New System.Drawing.Point(71, 278)
        Label1447.Name = "Label1447"
        Label1447.Size = New System.Drawing.Size(99, 13)
        Label1447.TabIndex = 9
        Label1447.Text = "Sensor 4 Off Value:"
        '
        'Label1448
        '
        Label1448.AutoSize = True
        Label1448.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1448.Location = New System.Drawing.Point(71, 252)
        Label1448.Name = "Label1448"
        Label1448.Size = New System.Drawing.Size(99, 13)
        Label1448.TabIndex = 8
        Label1448.Text = "Sensor 3 Off Value:"
        '
        'Label1449
        '
        Label1449.AutoSize = True
        Label1449.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1449.Location = New System.Drawing.Point(71, 226)
        Label1449.Name = "Label1449"
        Label1449.Size = New System.Drawing.Size(99, 13)
        Label1449.TabIndex = 7
        Label1449.Text = "Sensor 2 Off Value:"
        '
        'Label1450
        '
        Label1450.AutoSize = True
        Label1450.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1450.Location = New System.Drawing.Point(71, 200)
        Label1450.Name = "Label1450"
        Label1450.Size = New System.Drawing.Size(99, 13)
        Label1450.TabIndex = 6
        Label1450.Text = "Sensor 1 Off Value:"
        '
        'Label1451
        '
        Label1451.AutoSize = True
        Label1451.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1451.Location = New System.Drawing.Point(44, 148)
        Label1451.Name = "Label1451"
        Label1451.Size = New System.Drawing.Size(126, 13)
        Label1451.TabIndex = 4
        Label1451.Text = "Hz To Disable Side Flow:"
        '
        'Label1452
        '
        Label1452.AutoSize = True
        Label1452.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1452.Location = New System.Drawing.Point(5, 122)
        Label1452.Name = "Label1452"
        Label1452.Size = New System.Drawing.Size(165, 13)
        Label1452.TabIndex = 3
        Label1452.Text = "Channel 3/4 LFEC Cutoff Enable:"
        '
        'Label1453
        '
        Label1453.AutoSize = True
        Label1453.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1453.Location = New System.Drawing.Point(3, 96)
        Label1453.Name = "Label1453"
        Label1453.Size = New System.Drawing.Size(167, 13)
        Label1453.TabIndex = 2
        Label1453.Text = "Channel 3/4 LFEC Cutoff Disable:"
        '
        'Label1454
        '
        Label1454.AutoSize = True
        Label1454.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1454.Location = New System.Drawing.Point(2, 70)
        Label1454.Name = "Label1454"
        Label1454.Size = New System.Drawing.Size(168, 13)
        Label1454.TabIndex = 1
        Label1454.Text = "Channel 1/2 LFEC Cutoff Enable :"
        '
        'Label1455
        '
        Label1455.AutoSize = True
        Label1455.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1455.Location = New System.Drawing.Point(3, 44)
        Label1455.Name = "Label1455"
        Label1455.Size = New System.Drawing.Size(167, 13)
        Label1455.TabIndex = 0
        Label1455.Text = "Channel 1/2 LFEC Cutoff Disable:"
        '
        'Label1437
        '
        Label1437.AutoSize = True
        Label1437.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1437.Location = New System.Drawing.Point(19, 174)
        Label1437.Name = "Label1437"
        Label1437.Size = New System.Drawing.Size(151, 13)
        Label1437.TabIndex = 5
        Label1437.Text = "Valve % To Disable Side Flow:"
        '
        'tpAVC6_Actuator
        '
        tpAVC6_Actuator.AutoScroll = True
        tpAVC6_Actuator.AutoScrollMargin = New System.Drawing.Size(0, 10)
        tpAVC6_Actuator.BackColor = System.Drawing.Color.Cornsilk
        tpAVC6_Actuator.Controls.Add(Label1456)
        tpAVC6_Actuator.Controls.Add(Label1457)
        tpAVC6_Actuator.Controls.Add(Label1458)
        tpAVC6_Actuator.Controls.Add(Label1459)
        tpAVC6_Actuator.Controls.Add(Label1460)
        tpAVC6_Actuator.Controls.Add(Label1461)
        tpAVC6_Actuator.Controls.Add(Label1462)
        tpAVC6_Actuator.Controls.Add(tbAVC6_actOvr_Position)
        tpAVC6_Actuator.Controls.Add(Label1463)
        tpAVC6_Actuator.Controls.Add(tbAVC6_actOvr_Enabled)
        tpAVC6_Actuator.Controls.Add(Label1464)
        tpAVC6_Actuator.Controls.Add(tbAVC6_actLimit_ActuatorFaultInDelay)
        tpAVC6_Actuator.Controls.Add(Label1465)
        tpAVC6_Actuator.Controls.Add(tbAVC6_actLimit_ActuatorDeviationFaultPercent)
        tpAVC6_Actuator.Controls.Add(Label1466)
        tpAVC6_Actuator.Controls.Add(tbAVC6_actLimit_hi)
        tpAVC6_Actuator.Controls.Add(Label1467)
        tpAVC6_Actuator.Controls.Add(tbAVC6_actLimit_lo)
        tpAVC6_Actuator.Location = New System.Drawing.Point(4, 73)
        tpAVC6_Actuator.Name = "tpAVC6_Actuator"
        tpAVC6_Actuator.Padding = New System.Windows.Forms.Padding(3)
        tpAVC6_Actuator.Size = New System.Drawing.Size(509, 607)
        tpAVC6_Actuator.TabIndex = 6
        tpAVC6_Actuator.Text = "Actuator"
        '
        'Label1456
        '
        Label1456.AutoSize = True
        Label1456.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1456.Location = New System.Drawing.Point(275, 174)
        Label1456.Name = "Label1456"
        Label1456.Size = New System.Drawing.Size(169, 13)
        Label1456.TabIndex = 17
        Label1456.Text = "(Overridden Actuator position in %)"
        '
        'Label1457
        '
        Label1457.AutoSize = True
        Label1457.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1457.Location = New System.Drawing.Point(275, 148)
        Label1457.Name = "Label1457"
        Label1457.Size = New System.Drawing.Size(227, 13)
        Label1457.TabIndex = 16
        Label1457.Text = "(1 if the actuator position is overridden, 0 if not)"
        '
        'Label1458
        '
        Label1458.AutoSize = True
        Label1458.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1458.Location = New System.Drawing.Point(275, 122)
        Label1458.Name = "Label1458"
        Label1458.Size = New System.Drawing.Size(189, 13)
        Label1458.TabIndex = 15
        Label1458.Text = "(Delay before triggering actuator alarm)"
        '
        'Label1459
        '
        Label1459.AutoSize = True
        Label1459.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1459.Location = New System.Drawing.Point(275, 92)
        Label1459.Name = "Label1459"
        Label1459.Size = New System.Drawing.Size(131, 26)
        Label1459.TabIndex = 14
        Label1459.Text = "(Amount the Actuator can " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "deviate from set position)"
        '
        'Label1460
        '
        Label1460.AutoSize = True
        Label1460.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1460.Location = New System.Drawing.Point(275, 70)
        Label1460.Name = "Label1460"
        Label1460.Size = New System.Drawing.Size(132, 13)
        Label1460.TabIndex = 13
        Label1460.Text = "(Highest Actuator Position)"
        '
        'Label1461
        '
        Label1461.AutoSize = True
        Label1461.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1461.Location = New System.Drawing.Point(275, 44)
        Label1461.Name = "Label1461"
        Label1461.Size = New System.Drawing.Size(130, 13)
        Label1461.TabIndex = 12
        Label1461.Text = "(Lowest Actuator Position)"
        '
        'Label1462
        '
        Label1462.AutoSize = True
        Label1462.Location = New System.Drawing.Point(30, 174)
        Label1462.Name = "Label1462"
        Label1462.Size = New System.Drawing.Size(133, 13)
        Label1462.TabIndex = 11
        Label1462.Text = "Actuator Override Position:"
        '
        'tbAVC6_actOvr_Position
        '
        tbAVC6_actOvr_Position.Location = New System.Drawing.Point(169, 171)
        tbAVC6_actOvr_Position.Name = "tbAVC6_actOvr_Position"
        tbAVC6_actOvr_Position.Size = New System.Drawing.Size(100, 20)
        tbAVC6_actOvr_Position.TabIndex = 10
        tbAVC6_actOvr_Position.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1463
        '
        Label1463.AutoSize = True
        Label1463.Location = New System.Drawing.Point(28, 148)
        Label1463.Name = "Label1463"
        Label1463.Size = New System.Drawing.Size(135, 13)
        Label1463.TabIndex = 9
        Label1463.Text = "Actuator Override Enabled:"
        '
        'tbAVC6_actOvr_Enabled
        '
        tbAVC6_actOvr_Enabled.Location = New System.Drawing.Point(169, 145)
        tbAVC6_actOvr_Enabled.Name = "tbAVC6_actOvr_Enabled"
        tbAVC6_actOvr_Enabled.Size = New System.Drawing.Size(100, 20)
        tbAVC6_actOvr_Enabled.TabIndex = 8
        tbAVC6_actOvr_Enabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1464
        '
        Label1464.AutoSize = True
        Label1464.Location = New System.Drawing.Point(48, 122)
        Label1464.Name = "Label1464"
        Label1464.Size = New System.Drawing.Size(115, 13)
        Label1464.TabIndex = 7
        Label1464.Text = "Actuator Fault InDelay:"
        '
        'tbAVC6_actLimit_ActuatorFaultInDelay
        '
        tbAVC6_actLimit_ActuatorFaultInDelay.Location = New System.Drawing.Point(169, 119)
        tbAVC6_actLimit_ActuatorFaultInDelay.Name = "tbAVC6_actLimit_ActuatorFaultInDelay"
        tbAVC6_actLimit_ActuatorFaultInDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC6_actLimit_ActuatorFaultInDelay.TabIndex = 6
        tbAVC6_actLimit_ActuatorFaultInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1465
        '
        Label1465.AutoSize = True
        Label1465.Location = New System.Drawing.Point(28, 96)
        Label1465.Name = "Label1465"
        Label1465.Size = New System.Drawing.Size(135, 13)
        Label1465.TabIndex = 5
        Label1465.Text = "Actuator Deviation Fault %:"
        '
        'tbAVC6_actLimit_ActuatorDeviationFaultPercent
        '
        tbAVC6_actLimit_ActuatorDeviationFaultPercent.Location = New System.Drawing.Point(169, 93)
        tbAVC6_actLimit_ActuatorDeviationFaultPercent.Name = "tbAVC6_actLimit_ActuatorDeviationFaultPercent"
        tbAVC6_actLimit_ActuatorDeviationFaultPercent.Size = New System.Drawing.Size(100, 20)
        tbAVC6_actLimit_ActuatorDeviationFaultPercent.TabIndex = 4
        tbAVC6_actLimit_ActuatorDeviationFaultPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1466
        '
        Label1466.AutoSize = True
        Label1466.Location = New System.Drawing.Point(64, 70)
        Label1466.Name = "Label1466"
        Label1466.Size = New System.Drawing.Size(99, 13)
        Label1466.TabIndex = 3
        Label1466.Text = "Actuator Limit High:"
        '
        'tbAVC6_actLimit_hi
        '
        tbAVC6_actLimit_hi.Location = New System.Drawing.Point(169, 67)
        tbAVC6_actLimit_hi.Name = "tbAVC6_actLimit_hi"
        tbAVC6_actLimit_hi.Size = New System.Drawing.Size(100, 20)
        tbAVC6_actLimit_hi.TabIndex = 2
        tbAVC6_actLimit_hi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1467
        '
        Label1467.AutoSize = True
        Label1467.Location = New System.Drawing.Point(66, 44)
        Label1467.Name = "Label1467"
        Label1467.Size = New System.Drawing.Size(97, 13)
        Label1467.TabIndex = 1
        Label1467.Text = "Actuator Limit Low:"
        '
        'tbAVC6_actLimit_lo
        '
        tbAVC6_actLimit_lo.Location = New System.Drawing.Point(169, 41)
        tbAVC6_actLimit_lo.Name = "tbAVC6_actLimit_lo"
        tbAVC6_actLimit_lo.Size = New System.Drawing.Size(100, 20)
        tbAVC6_actLimit_lo.TabIndex = 0
        tbAVC6_actLimit_lo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tpAVC6_CFM
        '
        tpAVC6_CFM.BackColor = System.Drawing.Color.Cornsilk
        tpAVC6_CFM.Controls.Add(tcAVC6_CFM)
        tpAVC6_CFM.Location = New System.Drawing.Point(4, 73)
        tpAVC6_CFM.Name = "tpAVC6_CFM"
        tpAVC6_CFM.Padding = New System.Windows.Forms.Padding(3)
        tpAVC6_CFM.Size = New System.Drawing.Size(509, 607)
        tpAVC6_CFM.TabIndex = 9
        tpAVC6_CFM.Text = "Airflow Calibration"
        '
        'tcAVC6_CFM
        '
        tcAVC6_CFM.Appearance = System.Windows.Forms.TabAppearance.Buttons
        tcAVC6_CFM.Controls.Add(tpAVC6_CFMCh1)
        tcAVC6_CFM.Controls.Add(tpAVC6_CFMCh2)
        tcAVC6_CFM.Location = New System.Drawing.Point(0, 0)
        tcAVC6_CFM.Name = "tcAVC6_CFM"
        tcAVC6_CFM.SelectedIndex = 0
        tcAVC6_CFM.Size = New System.Drawing.Size(509, 633)
        tcAVC6_CFM.TabIndex = 0
        '
        'tpAVC6_CFMCh1
        '
        tpAVC6_CFMCh1.BackColor = System.Drawing.Color.Cornsilk
        tpAVC6_CFMCh1.Controls.Add(Label1468)
        tpAVC6_CFMCh1.Controls.Add(tbAVC6_maxCfm1_2)
        tpAVC6_CFMCh1.Controls.Add(Label1469)
        tpAVC6_CFMCh1.Controls.Add(Label1470)
        tpAVC6_CFMCh1.Controls.Add(tbAVC6_CfmCal0Ch1_2HighCfm)
        tpAVC6_CFMCh1.Controls.Add(Label1471)
        tpAVC6_CFMCh1.Controls.Add(Label1472)
        tpAVC6_CFMCh1.Controls.Add(tbAVC6_CfmCal0Ch1_2HighHz)
        tpAVC6_CFMCh1.Controls.Add(Label1473)
        tpAVC6_CFMCh1.Controls.Add(Label1474)
        tpAVC6_CFMCh1.Controls.Add(tbAVC6_CfmCal0Ch1_2LowCfm)
        tpAVC6_CFMCh1.Controls.Add(Label1475)
        tpAVC6_CFMCh1.Controls.Add(Label1476)
        tpAVC6_CFMCh1.Controls.Add(tbAVC6_CfmCal0Ch1_2LowHz)
        tpAVC6_CFMCh1.Controls.Add(Label1477)
        tpAVC6_CFMCh1.Controls.Add(Label1478)
        tpAVC6_CFMCh1.Controls.Add(Label1479)
        tpAVC6_CFMCh1.Controls.Add(tbAVC6_adjCfm0)
        tpAVC6_CFMCh1.Controls.Add(Label1480)
        tpAVC6_CFMCh1.Controls.Add(Label1481)
        tpAVC6_CFMCh1.Controls.Add(tbAVC6_vlvId1)
        tpAVC6_CFMCh1.Controls.Add(Label1482)
        tpAVC6_CFMCh1.Controls.Add(Label1483)
        tpAVC6_CFMCh1.Controls.Add(tbAVC6_cfmBiasSetValue)
        tpAVC6_CFMCh1.Controls.Add(Label1484)
        tpAVC6_CFMCh1.Controls.Add(tbAVC6_CfmCal0)
        tpAVC6_CFMCh1.Controls.Add(Label1485)
        tpAVC6_CFMCh1.Location = New System.Drawing.Point(4, 25)
        tpAVC6_CFMCh1.Name = "tpAVC6_CFMCh1"
        tpAVC6_CFMCh1.Padding = New System.Windows.Forms.Padding(3)
        tpAVC6_CFMCh1.Size = New System.Drawing.Size(501, 604)
        tpAVC6_CFMCh1.TabIndex = 0
        tpAVC6_CFMCh1.Text = "Airflow Calibration Channel 1"
        tpAVC6_CFMCh1.ToolTipText = "Sensors 1 and 2"
        '
        'Label1468
        '
        Label1468.AutoSize = True
        Label1468.Location = New System.Drawing.Point(104, 227)
        Label1468.Name = "Label1468"
        Label1468.Size = New System.Drawing.Size(55, 13)
        Label1468.TabIndex = 29
        Label1468.Text = "Max CFM:"
        '
        'tbAVC6_maxCfm1_2
        '
        tbAVC6_maxCfm1_2.Location = New System.Drawing.Point(165, 224)
        tbAVC6_maxCfm1_2.Name = "tbAVC6_maxCfm1_2"
        tbAVC6_maxCfm1_2.Size = New System.Drawing.Size(100, 20)
        tbAVC6_maxCfm1_2.TabIndex = 28
        tbAVC6_maxCfm1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1469
        '
        Label1469.AutoSize = True
        Label1469.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1469.Location = New System.Drawing.Point(271, 227)
        Label1469.Name = "Label1469"
        Label1469.Size = New System.Drawing.Size(133, 13)
        Label1469.TabIndex = 27
        Label1469.Text = "(Channel 1 Maximum CFM)"
        '
        'Label1470
        '
        Label1470.AutoSize = True
        Label1470.Location = New System.Drawing.Point(102, 201)
        Label1470.Name = "Label1470"
        Label1470.Size = New System.Drawing.Size(57, 13)
        Label1470.TabIndex = 26
        Label1470.Text = "High CFM:"
        '
        'tbAVC6_CfmCal0Ch1_2HighCfm
        '
        tbAVC6_CfmCal0Ch1_2HighCfm.Location = New System.Drawing.Point(165, 198)
        tbAVC6_CfmCal0Ch1_2HighCfm.Name = "tbAVC6_CfmCal0Ch1_2HighCfm"
        tbAVC6_CfmCal0Ch1_2HighCfm.Size = New System.Drawing.Size(100, 20)
        tbAVC6_CfmCal0Ch1_2HighCfm.TabIndex = 25
        tbAVC6_CfmCal0Ch1_2HighCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1471
        '
        Label1471.AutoSize = True
        Label1471.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1471.Location = New System.Drawing.Point(271, 201)
        Label1471.Name = "Label1471"
        Label1471.Size = New System.Drawing.Size(109, 13)
        Label1471.TabIndex = 24
        Label1471.Text = "(Channel 1 high CFM)"
        '
        'Label1472
        '
        Label1472.AutoSize = True
        Label1472.Location = New System.Drawing.Point(111, 175)
        Label1472.Name = "Label1472"
        Label1472.Size = New System.Drawing.Size(48, 13)
        Label1472.TabIndex = 23
        Label1472.Text = "High Hz:"
        '
        'tbAVC6_CfmCal0Ch1_2HighHz
        '
        tbAVC6_CfmCal0Ch1_2HighHz.Location = New System.Drawing.Point(165, 172)
        tbAVC6_CfmCal0Ch1_2HighHz.Name = "tbAVC6_CfmCal0Ch1_2HighHz"
        tbAVC6_CfmCal0Ch1_2HighHz.Size = New System.Drawing.Size(100, 20)
        tbAVC6_CfmCal0Ch1_2HighHz.TabIndex = 22
        tbAVC6_CfmCal0Ch1_2HighHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1473
        '
        Label1473.AutoSize = True
        Label1473.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub


End Class
