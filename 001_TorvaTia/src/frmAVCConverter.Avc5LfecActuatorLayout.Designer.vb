Partial Class frmAVCConverter
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.tpAVC5_LFEC.Controls.Add(Me.tbAVC5_lfecOff2)
        Me.tpAVC5_LFEC.Controls.Add(Me.tbAVC5_lfecOff1)
        Me.tpAVC5_LFEC.Controls.Add(Me.tbAVC5_ValvePercentToDisableLFEC1SideFlow)
        Me.tpAVC5_LFEC.Controls.Add(Me.tbAVC5_HzToDisableLFEC1SideFlow)
        Me.tpAVC5_LFEC.Controls.Add(Me.tbAVC5_LFECCutEnable_3_4)
        Me.tpAVC5_LFEC.Controls.Add(Me.tbAVC5_LFECCutDisable_3_4)
        Me.tpAVC5_LFEC.Controls.Add(Me.tbAVC5_LFECCutEnable_1_2)
        Me.tpAVC5_LFEC.Controls.Add(Me.tbAVC5_LFECCutDisable_1_2)
        Me.tpAVC5_LFEC.Controls.Add(Me.tbAVC5_lfecOn4)
        Me.tpAVC5_LFEC.Controls.Add(Me.tbAVC5_lfecOn3)
        Me.tpAVC5_LFEC.Controls.Add(Me.tbAVC5_lfecOn2)
        Me.tpAVC5_LFEC.Controls.Add(Me.tbAVC5_lfecOn1)
        Me.tpAVC5_LFEC.Controls.Add(Me.tbAVC5_lfecOff4)
        Me.tpAVC5_LFEC.Controls.Add(Me.tbAVC5_lfecOff3)
        Me.tpAVC5_LFEC.Controls.Add(Me.Label513)
        Me.tpAVC5_LFEC.Controls.Add(Me.Label514)
        Me.tpAVC5_LFEC.Controls.Add(Me.Label515)
        Me.tpAVC5_LFEC.Controls.Add(Me.Label516)
        Me.tpAVC5_LFEC.Controls.Add(Me.Label517)
        Me.tpAVC5_LFEC.Controls.Add(Me.Label518)
        Me.tpAVC5_LFEC.Controls.Add(Me.Label494)
        Me.tpAVC5_LFEC.Controls.Add(Me.Label495)
        Me.tpAVC5_LFEC.Controls.Add(Me.Label510)
        Me.tpAVC5_LFEC.Controls.Add(Me.Label487)
        Me.tpAVC5_LFEC.Controls.Add(Me.Label493)
        Me.tpAVC5_LFEC.Controls.Add(Me.Label486)
        Me.tpAVC5_LFEC.Controls.Add(Me.Label485)
        Me.tpAVC5_LFEC.Controls.Add(Me.Label509)
        Me.tpAVC5_LFEC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tpAVC5_LFEC.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC5_LFEC.Name = "tpAVC5_LFEC"
        Me.tpAVC5_LFEC.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC5_LFEC.Size = New System.Drawing.Size(509, 600)
        Me.tpAVC5_LFEC.TabIndex = 5
        Me.tpAVC5_LFEC.Text = "LFEC"
        '
        'Label736
        '
        Me.Label736.AutoSize = True
        Me.Label736.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label736.Location = New System.Drawing.Point(263, 486)
        Me.Label736.Name = "Label736"
        Me.Label736.Size = New System.Drawing.Size(169, 13)
        Me.Label736.TabIndex = 74
        Me.Label736.Text = "(Minimum frequency for channel 2)"
        '
        'Label737
        '
        Me.Label737.AutoSize = True
        Me.Label737.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label737.Location = New System.Drawing.Point(263, 460)
        Me.Label737.Name = "Label737"
        Me.Label737.Size = New System.Drawing.Size(169, 13)
        Me.Label737.TabIndex = 73
        Me.Label737.Text = "(Minimum frequency for channel 1)"
        '
        'Label738
        '
        Me.Label738.AutoSize = True
        Me.Label738.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label738.Location = New System.Drawing.Point(263, 434)
        Me.Label738.Name = "Label738"
        Me.Label738.Size = New System.Drawing.Size(129, 13)
        Me.Label738.TabIndex = 72
        Me.Label738.Text = "(Cutoff ratio for channel 2)"
        '
        'Label739
        '
        Me.Label739.AutoSize = True
        Me.Label739.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label739.Location = New System.Drawing.Point(263, 408)
        Me.Label739.Name = "Label739"
        Me.Label739.Size = New System.Drawing.Size(129, 13)
        Me.Label739.TabIndex = 71
        Me.Label739.Text = "(Cutoff ratio for channel 1)"
        '
        'tbAVC5_MinFreq3_4
        '
        Me.tbAVC5_MinFreq3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC5_MinFreq3_4.Location = New System.Drawing.Point(169, 483)
        Me.tbAVC5_MinFreq3_4.Name = "tbAVC5_MinFreq3_4"
        Me.tbAVC5_MinFreq3_4.ReadOnly = True
        Me.tbAVC5_MinFreq3_4.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC5_MinFreq3_4.TabIndex = 70
        Me.tbAVC5_MinFreq3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_MinFreq1_2
        '
        Me.tbAVC5_MinFreq1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC5_MinFreq1_2.Location = New System.Drawing.Point(169, 457)
        Me.tbAVC5_MinFreq1_2.Name = "tbAVC5_MinFreq1_2"
        Me.tbAVC5_MinFreq1_2.ReadOnly = True
        Me.tbAVC5_MinFreq1_2.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC5_MinFreq1_2.TabIndex = 69
        Me.tbAVC5_MinFreq1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_Hi_LoCutoffRatio3_4
        '
        Me.tbAVC5_Hi_LoCutoffRatio3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC5_Hi_LoCutoffRatio3_4.Location = New System.Drawing.Point(169, 431)
        Me.tbAVC5_Hi_LoCutoffRatio3_4.Name = "tbAVC5_Hi_LoCutoffRatio3_4"
        Me.tbAVC5_Hi_LoCutoffRatio3_4.ReadOnly = True
        Me.tbAVC5_Hi_LoCutoffRatio3_4.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC5_Hi_LoCutoffRatio3_4.TabIndex = 68
        Me.tbAVC5_Hi_LoCutoffRatio3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_Hi_LoCutoffRatio1_2
        '
        Me.tbAVC5_Hi_LoCutoffRatio1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC5_Hi_LoCutoffRatio1_2.Location = New System.Drawing.Point(169, 405)
        Me.tbAVC5_Hi_LoCutoffRatio1_2.Name = "tbAVC5_Hi_LoCutoffRatio1_2"
        Me.tbAVC5_Hi_LoCutoffRatio1_2.ReadOnly = True
        Me.tbAVC5_Hi_LoCutoffRatio1_2.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC5_Hi_LoCutoffRatio1_2.TabIndex = 67
        Me.tbAVC5_Hi_LoCutoffRatio1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label694
        '
        Me.Label694.AutoSize = True
        Me.Label694.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label694.Location = New System.Drawing.Point(98, 486)
        Me.Label694.Name = "Label694"
        Me.Label694.Size = New System.Drawing.Size(72, 13)
        Me.Label694.TabIndex = 66
        Me.Label694.Text = "Min Freq 3_4:"
        '
        'Label635
        '
        Me.Label635.AutoSize = True
        Me.Label635.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label635.Location = New System.Drawing.Point(98, 460)
        Me.Label635.Name = "Label635"
        Me.Label635.Size = New System.Drawing.Size(72, 13)
        Me.Label635.TabIndex = 65
        Me.Label635.Text = "Min Freq 1_2:"
        '
        'Label636
        '
        Me.Label636.AutoSize = True
        Me.Label636.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label636.Location = New System.Drawing.Point(52, 434)
        Me.Label636.Name = "Label636"
        Me.Label636.Size = New System.Drawing.Size(118, 13)
        Me.Label636.TabIndex = 64
        Me.Label636.Text = "Hi_Lo Cutoff Ratio 3_4:"
        '
        'Label634
        '
        Me.Label634.AutoSize = True
        Me.Label634.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label634.Location = New System.Drawing.Point(52, 408)
        Me.Label634.Name = "Label634"
        Me.Label634.Size = New System.Drawing.Size(118, 13)
        Me.Label634.TabIndex = 63
        Me.Label634.Text = "Hi_Lo Cutoff Ratio 1_2:"
        '
        'Label527
        '
        Me.Label527.AutoSize = True
        Me.Label527.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label527.Location = New System.Drawing.Point(263, 379)
        Me.Label527.Name = "Label527"
        Me.Label527.Size = New System.Drawing.Size(146, 26)
        Me.Label527.TabIndex = 62
        Me.Label527.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz rises above this)"
        '
        'Label526
        '
        Me.Label526.AutoSize = True
        Me.Label526.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label526.Location = New System.Drawing.Point(263, 353)
        Me.Label526.Name = "Label526"
        Me.Label526.Size = New System.Drawing.Size(146, 26)
        Me.Label526.TabIndex = 61
        Me.Label526.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz rises above this)"
        '
        'Label525
        '
        Me.Label525.AutoSize = True
        Me.Label525.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label525.Location = New System.Drawing.Point(263, 327)
        Me.Label525.Name = "Label525"
        Me.Label525.Size = New System.Drawing.Size(146, 26)
        Me.Label525.TabIndex = 60
        Me.Label525.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz rises above this)"
        '
        'Label524
        '
        Me.Label524.AutoSize = True
        Me.Label524.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label524.Location = New System.Drawing.Point(263, 301)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(146, 26)
        Me.Label524.TabIndex = 59
        Me.Label524.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz rises above this)"
        '
        'Label523
        '
        Me.Label523.AutoSize = True
        Me.Label523.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label523.Location = New System.Drawing.Point(263, 223)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(142, 26)
        Me.Label523.TabIndex = 58
        Me.Label523.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz falls below this)"
        '
        'Label522
        '
        Me.Label522.AutoSize = True
        Me.Label522.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label522.Location = New System.Drawing.Point(263, 249)
        Me.Label522.Name = "Label522"
        Me.Label522.Size = New System.Drawing.Size(142, 26)
        Me.Label522.TabIndex = 57
        Me.Label522.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz falls below this)"
        '
        'Label521
        '
        Me.Label521.AutoSize = True
        Me.Label521.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label521.Location = New System.Drawing.Point(263, 275)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(142, 26)
        Me.Label521.TabIndex = 56
        Me.Label521.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz falls below this)"
        '
        'Label531
        '
        Me.Label531.AutoSize = True
        Me.Label531.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label531.Location = New System.Drawing.Point(263, 122)
        Me.Label531.Name = "Label531"
        Me.Label531.Size = New System.Drawing.Size(184, 13)
        Me.Label531.TabIndex = 55
        Me.Label531.Text = "(Turns on LFEC if Hz rises above this)"
        '
        'Label532
        '
        Me.Label532.AutoSize = True
        Me.Label532.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label532.Location = New System.Drawing.Point(263, 96)
        Me.Label532.Name = "Label532"
        Me.Label532.Size = New System.Drawing.Size(179, 13)
        Me.Label532.TabIndex = 54
        Me.Label532.Text = "(Turns off LFEC if Hz falls below this)"
        '
        'Label528
        '
        Me.Label528.AutoSize = True
        Me.Label528.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label528.Location = New System.Drawing.Point(263, 197)
        Me.Label528.Name = "Label528"
        Me.Label528.Size = New System.Drawing.Size(142, 26)
        Me.Label528.TabIndex = 46
        Me.Label528.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz falls below this)"
        '
        'Label529
        '
        Me.Label529.AutoSize = True
        Me.Label529.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label529.Location = New System.Drawing.Point(263, 171)
        Me.Label529.Name = "Label529"
        Me.Label529.Size = New System.Drawing.Size(196, 26)
        Me.Label529.TabIndex = 45
        Me.Label529.Text = "(Will disable LFEC if valve % is over this " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[combined with total Hz])"
        '
        'Label530
        '
        Me.Label530.AutoSize = True
        Me.Label530.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label530.Location = New System.Drawing.Point(263, 145)
        Me.Label530.Name = "Label530"
        Me.Label530.Size = New System.Drawing.Size(201, 26)
        Me.Label530.TabIndex = 44
        Me.Label530.Text = "(Will disable LFEC if total Hz exceeds this" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[combined with valve %])"
        '
        'Label533
        '
        Me.Label533.AutoSize = True
        Me.Label533.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label533.Location = New System.Drawing.Point(263, 70)
        Me.Label533.Name = "Label533"
        Me.Label533.Size = New System.Drawing.Size(184, 13)
        Me.Label533.TabIndex = 41
        Me.Label533.Text = "(Turns on LFEC if Hz rises above this)"
        '
        'Label534
        '
        Me.Label534.AutoSize = True
        Me.Label534.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label534.Location = New System.Drawing.Point(263, 44)
        Me.Label534.Name = "Label534"
        Me.Label534.Size = New System.Drawing.Size(179, 13)
        Me.Label534.TabIndex = 40
        Me.Label534.Text = "(Turns off LFEC if Hz falls below this)"
        '
        'tbAVC5_lfecOff2
        '
        Me.tbAVC5_lfecOff2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC5_lfecOff2.Location = New System.Drawing.Point(169, 223)
        Me.tbAVC5_lfecOff2.Name = "tbAVC5_lfecOff2"
        Me.tbAVC5_lfecOff2.ReadOnly = True
        Me.tbAVC5_lfecOff2.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC5_lfecOff2.TabIndex = 39
        Me.tbAVC5_lfecOff2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_lfecOff1
        '
        Me.tbAVC5_lfecOff1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC5_lfecOff1.Location = New System.Drawing.Point(169, 197)
        Me.tbAVC5_lfecOff1.Name = "tbAVC5_lfecOff1"
        Me.tbAVC5_lfecOff1.ReadOnly = True
        Me.tbAVC5_lfecOff1.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC5_lfecOff1.TabIndex = 38
        Me.tbAVC5_lfecOff1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_ValvePercentToDisableLFEC1SideFlow
        '
        Me.tbAVC5_ValvePercentToDisableLFEC1SideFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC5_ValvePercentToDisableLFEC1SideFlow.Location = New System.Drawing.Point(169, 171)
        Me.tbAVC5_ValvePercentToDisableLFEC1SideFlow.Name = "tbAVC5_ValvePercentToDisableLFEC1SideFlow"
        Me.tbAVC5_ValvePercentToDisableLFEC1SideFlow.ReadOnly = True
        Me.tbAVC5_ValvePercentToDisableLFEC1SideFlow.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC5_ValvePercentToDisableLFEC1SideFlow.TabIndex = 37
        Me.tbAVC5_ValvePercentToDisableLFEC1SideFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_HzToDisableLFEC1SideFlow
        '
        Me.tbAVC5_HzToDisableLFEC1SideFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC5_HzToDisableLFEC1SideFlow.Location = New System.Drawing.Point(169, 145)
        Me.tbAVC5_HzToDisableLFEC1SideFlow.Name = "tbAVC5_HzToDisableLFEC1SideFlow"
        Me.tbAVC5_HzToDisableLFEC1SideFlow.ReadOnly = True
        Me.tbAVC5_HzToDisableLFEC1SideFlow.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC5_HzToDisableLFEC1SideFlow.TabIndex = 36
        Me.tbAVC5_HzToDisableLFEC1SideFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_LFECCutEnable_3_4
        '
        Me.tbAVC5_LFECCutEnable_3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC5_LFECCutEnable_3_4.Location = New System.Drawing.Point(169, 119)
        Me.tbAVC5_LFECCutEnable_3_4.Name = "tbAVC5_LFECCutEnable_3_4"
        Me.tbAVC5_LFECCutEnable_3_4.ReadOnly = True
        Me.tbAVC5_LFECCutEnable_3_4.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC5_LFECCutEnable_3_4.TabIndex = 35
        Me.tbAVC5_LFECCutEnable_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_LFECCutDisable_3_4
        '
        Me.tbAVC5_LFECCutDisable_3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC5_LFECCutDisable_3_4.Location = New System.Drawing.Point(169, 93)
        Me.tbAVC5_LFECCutDisable_3_4.Name = "tbAVC5_LFECCutDisable_3_4"
        Me.tbAVC5_LFECCutDisable_3_4.ReadOnly = True
        Me.tbAVC5_LFECCutDisable_3_4.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC5_LFECCutDisable_3_4.TabIndex = 34
        Me.tbAVC5_LFECCutDisable_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_LFECCutEnable_1_2
        '
        Me.tbAVC5_LFECCutEnable_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC5_LFECCutEnable_1_2.Location = New System.Drawing.Point(169, 67)
        Me.tbAVC5_LFECCutEnable_1_2.Name = "tbAVC5_LFECCutEnable_1_2"
        Me.tbAVC5_LFECCutEnable_1_2.ReadOnly = True
        Me.tbAVC5_LFECCutEnable_1_2.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC5_LFECCutEnable_1_2.TabIndex = 33
        Me.tbAVC5_LFECCutEnable_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_LFECCutDisable_1_2
        '
        Me.tbAVC5_LFECCutDisable_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC5_LFECCutDisable_1_2.Location = New System.Drawing.Point(169, 41)
        Me.tbAVC5_LFECCutDisable_1_2.Name = "tbAVC5_LFECCutDisable_1_2"
        Me.tbAVC5_LFECCutDisable_1_2.ReadOnly = True
        Me.tbAVC5_LFECCutDisable_1_2.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC5_LFECCutDisable_1_2.TabIndex = 32
        Me.tbAVC5_LFECCutDisable_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_lfecOn4
        '
        Me.tbAVC5_lfecOn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC5_lfecOn4.Location = New System.Drawing.Point(169, 379)
        Me.tbAVC5_lfecOn4.Name = "tbAVC5_lfecOn4"
        Me.tbAVC5_lfecOn4.ReadOnly = True
        Me.tbAVC5_lfecOn4.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC5_lfecOn4.TabIndex = 29
        Me.tbAVC5_lfecOn4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_lfecOn3
        '
        Me.tbAVC5_lfecOn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC5_lfecOn3.Location = New System.Drawing.Point(169, 353)
        Me.tbAVC5_lfecOn3.Name = "tbAVC5_lfecOn3"
        Me.tbAVC5_lfecOn3.ReadOnly = True
        Me.tbAVC5_lfecOn3.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC5_lfecOn3.TabIndex = 28
        Me.tbAVC5_lfecOn3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_lfecOn2
        '
        Me.tbAVC5_lfecOn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC5_lfecOn2.Location = New System.Drawing.Point(169, 327)
        Me.tbAVC5_lfecOn2.Name = "tbAVC5_lfecOn2"
        Me.tbAVC5_lfecOn2.ReadOnly = True
        Me.tbAVC5_lfecOn2.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC5_lfecOn2.TabIndex = 27
        Me.tbAVC5_lfecOn2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_lfecOn1
        '
        Me.tbAVC5_lfecOn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC5_lfecOn1.Location = New System.Drawing.Point(169, 301)
        Me.tbAVC5_lfecOn1.Name = "tbAVC5_lfecOn1"
        Me.tbAVC5_lfecOn1.ReadOnly = True
        Me.tbAVC5_lfecOn1.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC5_lfecOn1.TabIndex = 26
        Me.tbAVC5_lfecOn1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_lfecOff4
        '
        Me.tbAVC5_lfecOff4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC5_lfecOff4.Location = New System.Drawing.Point(169, 275)
        Me.tbAVC5_lfecOff4.Name = "tbAVC5_lfecOff4"
        Me.tbAVC5_lfecOff4.ReadOnly = True
        Me.tbAVC5_lfecOff4.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC5_lfecOff4.TabIndex = 25
        Me.tbAVC5_lfecOff4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_lfecOff3
        '
        Me.tbAVC5_lfecOff3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC5_lfecOff3.Location = New System.Drawing.Point(169, 249)
        Me.tbAVC5_lfecOff3.Name = "tbAVC5_lfecOff3"
        Me.tbAVC5_lfecOff3.ReadOnly = True
        Me.tbAVC5_lfecOff3.Size = New System.Drawing.Size(88, 20)
        Me.tbAVC5_lfecOff3.TabIndex = 24
        Me.tbAVC5_lfecOff3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label513
        '
        Me.Label513.AutoSize = True
        Me.Label513.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label513.Location = New System.Drawing.Point(71, 382)
        Me.Label513.Name = "Label513"
        Me.Label513.Size = New System.Drawing.Size(99, 13)
        Me.Label513.TabIndex = 13
        Me.Label513.Text = "Sensor 4 On Value:"
        '
        'Label514
        '
        Me.Label514.AutoSize = True
        Me.Label514.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label514.Location = New System.Drawing.Point(71, 356)
        Me.Label514.Name = "Label514"
        Me.Label514.Size = New System.Drawing.Size(99, 13)
        Me.Label514.TabIndex = 12
        Me.Label514.Text = "Sensor 3 On Value:"
        '
        'Label515
        '
        Me.Label515.AutoSize = True
        Me.Label515.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label515.Location = New System.Drawing.Point(71, 330)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(99, 13)
        Me.Label515.TabIndex = 11
        Me.Label515.Text = "Sensor 2 On Value:"
        '
        'Label516
        '
        Me.Label516.AutoSize = True
        Me.Label516.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label516.Location = New System.Drawing.Point(71, 304)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(99, 13)
        Me.Label516.TabIndex = 10
        Me.Label516.Text = "Sensor 1 On Value:"
        '
        'Label517
        '
        Me.Label517.AutoSize = True
        Me.Label517.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label517.Location = New System.Drawing.Point(71, 278)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(99, 13)
        Me.Label517.TabIndex = 9
        Me.Label517.Text = "Sensor 4 Off Value:"
        '
        'Label518
        '
        Me.Label518.AutoSize = True
        Me.Label518.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label518.Location = New System.Drawing.Point(71, 252)
        Me.Label518.Name = "Label518"
        Me.Label518.Size = New System.Drawing.Size(99, 13)
        Me.Label518.TabIndex = 8
        Me.Label518.Text = "Sensor 3 Off Value:"
        '
        'Label494
        '
        Me.Label494.AutoSize = True
        Me.Label494.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label494.Location = New System.Drawing.Point(71, 226)
        Me.Label494.Name = "Label494"
        Me.Label494.Size = New System.Drawing.Size(99, 13)
        Me.Label494.TabIndex = 7
        Me.Label494.Text = "Sensor 2 Off Value:"
        '
        'Label495
        '
        Me.Label495.AutoSize = True
        Me.Label495.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label495.Location = New System.Drawing.Point(71, 200)
        Me.Label495.Name = "Label495"
        Me.Label495.Size = New System.Drawing.Size(99, 13)
        Me.Label495.TabIndex = 6
        Me.Label495.Text = "Sensor 1 Off Value:"
        '
        'Label510
        '
        Me.Label510.AutoSize = True
        Me.Label510.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label510.Location = New System.Drawing.Point(44, 148)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(126, 13)
        Me.Label510.TabIndex = 4
        Me.Label510.Text = "Hz To Disable Side Flow:"
        '
        'Label487
        '
        Me.Label487.AutoSize = True
        Me.Label487.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label487.Location = New System.Drawing.Point(5, 122)
        Me.Label487.Name = "Label487"
        Me.Label487.Size = New System.Drawing.Size(165, 13)
        Me.Label487.TabIndex = 3
        Me.Label487.Text = "Channel 3/4 LFEC Cutoff Enable:"
        '
        'Label493
        '
        Me.Label493.AutoSize = True
        Me.Label493.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label493.Location = New System.Drawing.Point(3, 96)
        Me.Label493.Name = "Label493"
        Me.Label493.Size = New System.Drawing.Size(167, 13)
        Me.Label493.TabIndex = 2
        Me.Label493.Text = "Channel 3/4 LFEC Cutoff Disable:"
        '
        'Label486
        '
        Me.Label486.AutoSize = True
        Me.Label486.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label486.Location = New System.Drawing.Point(2, 70)
        Me.Label486.Name = "Label486"
        Me.Label486.Size = New System.Drawing.Size(168, 13)
        Me.Label486.TabIndex = 1
        Me.Label486.Text = "Channel 1/2 LFEC Cutoff Enable :"
        '
        'Label485
        '
        Me.Label485.AutoSize = True
        Me.Label485.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label485.Location = New System.Drawing.Point(3, 44)
        Me.Label485.Name = "Label485"
        Me.Label485.Size = New System.Drawing.Size(167, 13)
        Me.Label485.TabIndex = 0
        Me.Label485.Text = "Channel 1/2 LFEC Cutoff Disable:"
        '
        'Label509
        '
        Me.Label509.AutoSize = True
        Me.Label509.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label509.Location = New System.Drawing.Point(19, 174)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(151, 13)
        Me.Label509.TabIndex = 5
        Me.Label509.Text = "Valve % To Disable Side Flow:"
        '
        'tpAVC5_Actuator
        '
        Me.tpAVC5_Actuator.AutoScroll = True
        Me.tpAVC5_Actuator.AutoScrollMargin = New System.Drawing.Size(0, 10)
        Me.tpAVC5_Actuator.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC5_Actuator.Controls.Add(Me.Label616)
        Me.tpAVC5_Actuator.Controls.Add(Me.Label615)
        Me.tpAVC5_Actuator.Controls.Add(Me.Label614)
        Me.tpAVC5_Actuator.Controls.Add(Me.Label613)
        Me.tpAVC5_Actuator.Controls.Add(Me.Label589)
        Me.tpAVC5_Actuator.Controls.Add(Me.Label588)
        Me.tpAVC5_Actuator.Controls.Add(Me.Label611)
        Me.tpAVC5_Actuator.Controls.Add(Me.tbAVC5_actOvr_Position)
        Me.tpAVC5_Actuator.Controls.Add(Me.Label612)
        Me.tpAVC5_Actuator.Controls.Add(Me.tbAVC5_actOvr_Enabled)
        Me.tpAVC5_Actuator.Controls.Add(Me.Label519)
        Me.tpAVC5_Actuator.Controls.Add(Me.tbAVC5_actLimit_ActuatorFaultInDelay)
        Me.tpAVC5_Actuator.Controls.Add(Me.Label520)
        Me.tpAVC5_Actuator.Controls.Add(Me.tbAVC5_actLimit_ActuatorDeviationFaultPercent)
        Me.tpAVC5_Actuator.Controls.Add(Me.Label512)
        Me.tpAVC5_Actuator.Controls.Add(Me.tbAVC5_actLimit_hi)
        Me.tpAVC5_Actuator.Controls.Add(Me.Label511)
        Me.tpAVC5_Actuator.Controls.Add(Me.tbAVC5_actLimit_lo)
        Me.tpAVC5_Actuator.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC5_Actuator.Name = "tpAVC5_Actuator"
        Me.tpAVC5_Actuator.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC5_Actuator.Size = New System.Drawing.Size(509, 600)
        Me.tpAVC5_Actuator.TabIndex = 6
        Me.tpAVC5_Actuator.Text = "Actuator"
        '
        'Label616
        '
        Me.Label616.AutoSize = True
        Me.Label616.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label616.Location = New System.Drawing.Point(275, 174)
        Me.Label616.Name = "Label616"
        Me.Label616.Size = New System.Drawing.Size(169, 13)
        Me.Label616.TabIndex = 17
        Me.Label616.Text = "(Overridden Actuator position in %)"
        '
        'Label615
        '
        Me.Label615.AutoSize = True
        Me.Label615.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label615.Location = New System.Drawing.Point(275, 148)
        Me.Label615.Name = "Label615"
        Me.Label615.Size = New System.Drawing.Size(227, 13)
        Me.Label615.TabIndex = 16
        Me.Label615.Text = "(1 if the actuator position is overridden, 0 if not)"
        '
        'Label614
        '
        Me.Label614.AutoSize = True
        Me.Label614.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label614.Location = New System.Drawing.Point(275, 122)
        Me.Label614.Name = "Label614"
        Me.Label614.Size = New System.Drawing.Size(189, 13)
        Me.Label614.TabIndex = 15
        Me.Label614.Text = "(Delay before triggering actuator alarm)"
        '
        'Label613
        '
        Me.Label613.AutoSize = True
        Me.Label613.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label613.Location = New System.Drawing.Point(275, 92)
        Me.Label613.Name = "Label613"
        Me.Label613.Size = New System.Drawing.Size(131, 26)
        Me.Label613.TabIndex = 14
        Me.Label613.Text = "(Amount the Actuator can " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "deviate from set position)"
        '
        'Label589
        '
        Me.Label589.AutoSize = True
        Me.Label589.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label589.Location = New System.Drawing.Point(275, 70)
        Me.Label589.Name = "Label589"
        Me.Label589.Size = New System.Drawing.Size(132, 13)
        Me.Label589.TabIndex = 13
        Me.Label589.Text = "(Highest Actuator Position)"
        '
        'Label588
        '
        Me.Label588.AutoSize = True
        Me.Label588.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label588.Location = New System.Drawing.Point(275, 44)
        Me.Label588.Name = "Label588"
        Me.Label588.Size = New System.Drawing.Size(130, 13)
        Me.Label588.TabIndex = 12
        Me.Label588.Text = "(Lowest Actuator Position)"
        '
        'Label611
        '
        Me.Label611.AutoSize = True
        Me.Label611.Location = New System.Drawing.Point(30, 174)
        Me.Label611.Name = "Label611"
        Me.Label611.Size = New System.Drawing.Size(133, 13)
        Me.Label611.TabIndex = 11
        Me.Label611.Text = "Actuator Override Position:"
        '
        'tbAVC5_actOvr_Position
        '
        Me.tbAVC5_actOvr_Position.Location = New System.Drawing.Point(169, 171)
        Me.tbAVC5_actOvr_Position.Name = "tbAVC5_actOvr_Position"
        Me.tbAVC5_actOvr_Position.ReadOnly = True
        Me.tbAVC5_actOvr_Position.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_actOvr_Position.TabIndex = 10
        Me.tbAVC5_actOvr_Position.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label612
        '
        Me.Label612.AutoSize = True
        Me.Label612.Location = New System.Drawing.Point(28, 148)
        Me.Label612.Name = "Label612"
        Me.Label612.Size = New System.Drawing.Size(135, 13)
        Me.Label612.TabIndex = 9
        Me.Label612.Text = "Actuator Override Enabled:"
        '
        'tbAVC5_actOvr_Enabled
        '
        Me.tbAVC5_actOvr_Enabled.Location = New System.Drawing.Point(169, 145)
        Me.tbAVC5_actOvr_Enabled.Name = "tbAVC5_actOvr_Enabled"
        Me.tbAVC5_actOvr_Enabled.ReadOnly = True
        Me.tbAVC5_actOvr_Enabled.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_actOvr_Enabled.TabIndex = 8
        Me.tbAVC5_actOvr_Enabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label519
        '
        Me.Label519.AutoSize = True
        Me.Label519.Location = New System.Drawing.Point(48, 122)
        Me.Label519.Name = "Label519"
        Me.Label519.Size = New System.Drawing.Size(115, 13)
        Me.Label519.TabIndex = 7
        Me.Label519.Text = "Actuator Fault InDelay:"
        '
        'tbAVC5_actLimit_ActuatorFaultInDelay
        '
        Me.tbAVC5_actLimit_ActuatorFaultInDelay.Location = New System.Drawing.Point(169, 119)
        Me.tbAVC5_actLimit_ActuatorFaultInDelay.Name = "tbAVC5_actLimit_ActuatorFaultInDelay"
        Me.tbAVC5_actLimit_ActuatorFaultInDelay.ReadOnly = True
        Me.tbAVC5_actLimit_ActuatorFaultInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_actLimit_ActuatorFaultInDelay.TabIndex = 6
        Me.tbAVC5_actLimit_ActuatorFaultInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label520
        '
        Me.Label520.AutoSize = True
        Me.Label520.Location = New System.Drawing.Point(28, 96)
        Me.Label520.Name = "Label520"
        Me.Label520.Size = New System.Drawing.Size(135, 13)
        Me.Label520.TabIndex = 5
        Me.Label520.Text = "Actuator Deviation Fault %:"
        '
        'tbAVC5_actLimit_ActuatorDeviationFaultPercent
        '
        Me.tbAVC5_actLimit_ActuatorDeviationFaultPercent.Location = New System.Drawing.Point(169, 93)
        Me.tbAVC5_actLimit_ActuatorDeviationFaultPercent.Name = "tbAVC5_actLimit_ActuatorDeviationFaultPercent"
        Me.tbAVC5_actLimit_ActuatorDeviationFaultPercent.ReadOnly = True
        Me.tbAVC5_actLimit_ActuatorDeviationFaultPercent.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_actLimit_ActuatorDeviationFaultPercent.TabIndex = 4
        Me.tbAVC5_actLimit_ActuatorDeviationFaultPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label512
        '
        Me.Label512.AutoSize = True
        Me.Label512.Location = New System.Drawing.Point(64, 70)
        Me.Label512.Name = "Label512"
        Me.Label512.Size = New System.Drawing.Size(99, 13)
        Me.Label512.TabIndex = 3
        Me.Label512.Text = "Actuator Limit High:"
        '
        'tbAVC5_actLimit_hi
        '
        Me.tbAVC5_actLimit_hi.Location = New System.Drawing.Point(169, 67)
        Me.tbAVC5_actLimit_hi.Name = "tbAVC5_actLimit_hi"
        Me.tbAVC5_actLimit_hi.ReadOnly = True
        Me.tbAVC5_actLimit_hi.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_actLimit_hi.TabIndex = 2
        Me.tbAVC5_actLimit_hi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label511
        '
        Me.Label511.AutoSize = True
        Me.Label511.Location = New System.Drawing.Point(66, 44)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(97, 13)
        Me.Label511.TabIndex = 1
        Me.Label511.Text = "Actuator Limit Low:"
        '
        'tbAVC5_actLimit_lo
        '
        Me.tbAVC5_actLimit_lo.Location = New System.Drawing.Point(169, 41)
        Me.tbAVC5_actLimit_lo.Name = "tbAVC5_actLimit_lo"
        Me.tbAVC5_actLimit_lo.ReadOnly = True
        Me.tbAVC5_actLimit_lo.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_actLimit_lo.TabIndex = 0
        Me.tbAVC5_actLimit_lo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tpAVC5_CFM
        '
        Me.tpAVC5_CFM.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC5_CFM.Controls.Add(Me.tcAVC5_CFM)
        Me.tpAVC5_CFM.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC5_CFM.Name = "tpAVC5_CFM"
        Me.tpAVC5_CFM.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC5_CFM.Size = New System.Drawing.Size(509, 600)
        Me.tpAVC5_CFM.TabIndex = 9
        Me.tpAVC5_CFM.Text = "Airflow Calibration"
        '
        'tcAVC5_CFM
        '
        Me.tcAVC5_CFM.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tcAVC5_CFM.Controls.Add(Me.tpAVC5_CFMCh1)
        Me.tcAVC5_CFM.Controls.Add(Me.tpAVC5_CFMCh2)
        Me.tcAVC5_CFM.Location = New System.Drawing.Point(0, 0)
        Me.tcAVC5_CFM.Name = "tcAVC5_CFM"
        Me.tcAVC5_CFM.SelectedIndex = 0
        Me.tcAVC5_CFM.Size = New System.Drawing.Size(509, 633)
        Me.tcAVC5_CFM.TabIndex = 0
        '
        'tpAVC5_CFMCh1
        '
        Me.tpAVC5_CFMCh1.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC5_CFMCh1.Controls.Add(Me.Label741)
        Me.tpAVC5_CFMCh1.Controls.Add(Me.tbAVC5_maxCfm1_2)
        Me.tpAVC5_CFMCh1.Controls.Add(Me.Label742)
        Me.tpAVC5_CFMCh1.Controls.Add(Me.Label626)
        Me.tpAVC5_CFMCh1.Controls.Add(Me.tbAVC5_CfmCal0Ch1_2HighCfm)
        Me.tpAVC5_CFMCh1.Controls.Add(Me.Label627)
        Me.tpAVC5_CFMCh1.Controls.Add(Me.Label624)
        Me.tpAVC5_CFMCh1.Controls.Add(Me.tbAVC5_CfmCal0Ch1_2HighHz)
        Me.tpAVC5_CFMCh1.Controls.Add(Me.Label625)
        Me.tpAVC5_CFMCh1.Controls.Add(Me.Label622)
        Me.tpAVC5_CFMCh1.Controls.Add(Me.tbAVC5_CfmCal0Ch1_2LowCfm)
        Me.tpAVC5_CFMCh1.Controls.Add(Me.Label623)
        Me.tpAVC5_CFMCh1.Controls.Add(Me.Label620)
        Me.tpAVC5_CFMCh1.Controls.Add(Me.tbAVC5_CfmCal0Ch1_2LowHz)
        Me.tpAVC5_CFMCh1.Controls.Add(Me.Label621)
        Me.tpAVC5_CFMCh1.Controls.Add(Me.Label619)
        Me.tpAVC5_CFMCh1.Controls.Add(Me.Label618)
        Me.tpAVC5_CFMCh1.Controls.Add(Me.tbAVC5_adjCfm0)
        Me.tpAVC5_CFMCh1.Controls.Add(Me.Label617)
        Me.tpAVC5_CFMCh1.Controls.Add(Me.Label681)
        Me.tpAVC5_CFMCh1.Controls.Add(Me.tbAVC5_vlvId1)
        Me.tpAVC5_CFMCh1.Controls.Add(Me.Label683)
        Me.tpAVC5_CFMCh1.Controls.Add(Me.Label690)
        Me.tpAVC5_CFMCh1.Controls.Add(Me.tbAVC5_cfmBiasSetValue)
        Me.tpAVC5_CFMCh1.Controls.Add(Me.Label688)
        Me.tpAVC5_CFMCh1.Controls.Add(Me.tbAVC5_CfmCal0)
        Me.tpAVC5_CFMCh1.Controls.Add(Me.Label687)
        Me.tpAVC5_CFMCh1.Location = New System.Drawing.Point(4, 25)
        Me.tpAVC5_CFMCh1.Name = "tpAVC5_CFMCh1"
        Me.tpAVC5_CFMCh1.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC5_CFMCh1.Size = New System.Drawing.Size(501, 604)
        Me.tpAVC5_CFMCh1.TabIndex = 0
        Me.tpAVC5_CFMCh1.Text = "Airflow Calibration Channel 1"
        Me.tpAVC5_CFMCh1.ToolTipText = "Sensors 1 and 2"
        '
        'Label741
        '
        Me.Label741.AutoSize = True
        Me.Label741.Location = New System.Drawing.Point(104, 227)
        Me.Label741.Name = "Label741"
        Me.Label741.Size = New System.Drawing.Size(55, 13)
        Me.Label741.TabIndex = 29
        Me.Label741.Text = "Max CFM:"
        '
        'tbAVC5_maxCfm1_2
        '
        Me.tbAVC5_maxCfm1_2.Location = New System.Drawing.Point(165, 224)
        Me.tbAVC5_maxCfm1_2.Name = "tbAVC5_maxCfm1_2"
        Me.tbAVC5_maxCfm1_2.ReadOnly = True
        Me.tbAVC5_maxCfm1_2.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_maxCfm1_2.TabIndex = 28
        Me.tbAVC5_maxCfm1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label742
        '
        Me.Label742.AutoSize = True
        Me.Label742.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label742.Location = New System.Drawing.Point(271, 227)
        Me.Label742.Name = "Label742"
        Me.Label742.Size = New System.Drawing.Size(133, 13)
        Me.Label742.TabIndex = 27
        Me.Label742.Text = "(Channel 1 Maximum CFM)"
        '
        'Label626
        '
        Me.Label626.AutoSize = True
        Me.Label626.Location = New System.Drawing.Point(102, 201)
        Me.Label626.Name = "Label626"
        Me.Label626.Size = New System.Drawing.Size(57, 13)
        Me.Label626.TabIndex = 26
        Me.Label626.Text = "High CFM:"
        '
        'tbAVC5_CfmCal0Ch1_2HighCfm
        '
        Me.tbAVC5_CfmCal0Ch1_2HighCfm.Location = New System.Drawing.Point(165, 198)
        Me.tbAVC5_CfmCal0Ch1_2HighCfm.Name = "tbAVC5_CfmCal0Ch1_2HighCfm"
        Me.tbAVC5_CfmCal0Ch1_2HighCfm.ReadOnly = True
        Me.tbAVC5_CfmCal0Ch1_2HighCfm.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_CfmCal0Ch1_2HighCfm.TabIndex = 25
        Me.tbAVC5_CfmCal0Ch1_2HighCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label627
        '
        Me.Label627.AutoSize = True
        Me.Label627.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label627.Location = New System.Drawing.Point(271, 201)
        Me.Label627.Name = "Label627"
        Me.Label627.Size = New System.Drawing.Size(109, 13)
        Me.Label627.TabIndex = 24
        Me.Label627.Text = "(Channel 1 high CFM)"
        '
        'Label624
        '
        Me.Label624.AutoSize = True
        Me.Label624.Location = New System.Drawing.Point(111, 175)
        Me.Label624.Name = "Label624"
        Me.Label624.Size = New System.Drawing.Size(48, 13)
        Me.Label624.TabIndex = 23
        Me.Label624.Text = "High Hz:"
        '
        'tbAVC5_CfmCal0Ch1_2HighHz
        '
        Me.tbAVC5_CfmCal0Ch1_2HighHz.Location = New System.Drawing.Point(165, 172)
        Me.tbAVC5_CfmCal0Ch1_2HighHz.Name = "tbAVC5_CfmCal0Ch1_2HighHz"
        Me.tbAVC5_CfmCal0Ch1_2HighHz.ReadOnly = True
        Me.tbAVC5_CfmCal0Ch1_2HighHz.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_CfmCal0Ch1_2HighHz.TabIndex = 22
        Me.tbAVC5_CfmCal0Ch1_2HighHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label625
        '
        Me.Label625.AutoSize = True
        Me.Label625.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label625.Location = New System.Drawing.Point(271, 175)
        Me.Label625.Name = "Label625"
        Me.Label625.Size = New System.Drawing.Size(100, 13)
        Me.Label625.TabIndex = 21
        Me.Label625.Text = "(Channel 1 high Hz)"
        '
        'Label622
        '
        Me.Label622.AutoSize = True
        Me.Label622.Location = New System.Drawing.Point(104, 149)
        Me.Label622.Name = "Label622"
        Me.Label622.Size = New System.Drawing.Size(55, 13)
        Me.Label622.TabIndex = 20
        Me.Label622.Text = "Low CFM:"
        '
        'tbAVC5_CfmCal0Ch1_2LowCfm
        '
        Me.tbAVC5_CfmCal0Ch1_2LowCfm.Location = New System.Drawing.Point(165, 146)
        Me.tbAVC5_CfmCal0Ch1_2LowCfm.Name = "tbAVC5_CfmCal0Ch1_2LowCfm"
        Me.tbAVC5_CfmCal0Ch1_2LowCfm.ReadOnly = True
        Me.tbAVC5_CfmCal0Ch1_2LowCfm.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_CfmCal0Ch1_2LowCfm.TabIndex = 19
        Me.tbAVC5_CfmCal0Ch1_2LowCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label623
        '
        Me.Label623.AutoSize = True
        Me.Label623.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label623.Location = New System.Drawing.Point(273, 149)
        Me.Label623.Name = "Label623"
        Me.Label623.Size = New System.Drawing.Size(105, 13)
        Me.Label623.TabIndex = 18
        Me.Label623.Text = "(Channel 1 low CFM)"
        '
        'Label620
        '
        Me.Label620.AutoSize = True
        Me.Label620.Location = New System.Drawing.Point(113, 123)
        Me.Label620.Name = "Label620"
    End Sub
End Class
