Partial Class frmGARVIDEXConverter
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Label195
        '
        Me.Label195.Size = New System.Drawing.Size(91, 13)
        Me.Label195.TabIndex = 175
        Me.Label195.Text = "Full Scale Output:"
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Location = New System.Drawing.Point(61, 70)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(100, 13)
        Me.Label196.TabIndex = 176
        Me.Label196.Text = "Calibration Point 1x:"
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Location = New System.Drawing.Point(61, 96)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(100, 13)
        Me.Label197.TabIndex = 177
        Me.Label197.Text = "Calibration Point 1y:"
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Location = New System.Drawing.Point(61, 121)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(100, 13)
        Me.Label198.TabIndex = 178
        Me.Label198.Text = "Calibration Point 2x:"
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Location = New System.Drawing.Point(75, 174)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(86, 13)
        Me.Label199.TabIndex = 179
        Me.Label199.Text = "Minimum Output:"
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Location = New System.Drawing.Point(72, 200)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(89, 13)
        Me.Label200.TabIndex = 180
        Me.Label200.Text = "Maximum Output:"
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Location = New System.Drawing.Point(44, 18)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(117, 13)
        Me.Label201.TabIndex = 181
        Me.Label201.Text = "Analog Output 1 Scale:"
        '
        'tpGARVIDEX3_LFEC
        '
        Me.tpGARVIDEX3_LFEC.BackColor = System.Drawing.Color.Cornsilk
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label736)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label737)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label738)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label739)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.tbGARVIDEX3_MinFreq3_4)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.tbGARVIDEX3_MinFreq1_2)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.tbGARVIDEX3_Hi_LoCutoffRatio3_4)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.tbGARVIDEX3_Hi_LoCutoffRatio1_2)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label694)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label635)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label636)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label634)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label527)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label526)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label525)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label524)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label523)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label522)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label521)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label531)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label532)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label528)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label529)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label530)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label533)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label534)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.tbGARVIDEX3_lfecOff2)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.tbGARVIDEX3_lfecOff1)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.tbGARVIDEX3_ValvePercentToDisableLFEC1SideFlow)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.tbGARVIDEX3_HzToDisableLFEC1SideFlow)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.tbGARVIDEX3_LFECCutEnable_3_4)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.tbGARVIDEX3_LFECCutDisable_3_4)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.tbGARVIDEX3_LFECCutEnable_1_2)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.tbGARVIDEX3_LFECCutDisable_1_2)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.tbGARVIDEX3_lfecOn4)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.tbGARVIDEX3_lfecOn3)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.tbGARVIDEX3_lfecOn2)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.tbGARVIDEX3_lfecOn1)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.tbGARVIDEX3_lfecOff4)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.tbGARVIDEX3_lfecOff3)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label513)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label514)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label515)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label516)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label517)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label518)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label494)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label495)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label510)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label487)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label493)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label486)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label485)
        Me.tpGARVIDEX3_LFEC.Controls.Add(Me.Label509)
        Me.tpGARVIDEX3_LFEC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tpGARVIDEX3_LFEC.Location = New System.Drawing.Point(4, 49)
        Me.tpGARVIDEX3_LFEC.Name = "tpGARVIDEX3_LFEC"
        Me.tpGARVIDEX3_LFEC.Padding = New System.Windows.Forms.Padding(3)
        Me.tpGARVIDEX3_LFEC.Size = New System.Drawing.Size(509, 624)
        Me.tpGARVIDEX3_LFEC.TabIndex = 5
        Me.tpGARVIDEX3_LFEC.Text = "LFEC"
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
        'tbGARVIDEX3_MinFreq3_4
        '
        Me.tbGARVIDEX3_MinFreq3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX3_MinFreq3_4.Location = New System.Drawing.Point(169, 483)
        Me.tbGARVIDEX3_MinFreq3_4.Name = "tbGARVIDEX3_MinFreq3_4"
        Me.tbGARVIDEX3_MinFreq3_4.ReadOnly = True
        Me.tbGARVIDEX3_MinFreq3_4.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX3_MinFreq3_4.TabIndex = 70
        Me.tbGARVIDEX3_MinFreq3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_MinFreq1_2
        '
        Me.tbGARVIDEX3_MinFreq1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX3_MinFreq1_2.Location = New System.Drawing.Point(169, 457)
        Me.tbGARVIDEX3_MinFreq1_2.Name = "tbGARVIDEX3_MinFreq1_2"
        Me.tbGARVIDEX3_MinFreq1_2.ReadOnly = True
        Me.tbGARVIDEX3_MinFreq1_2.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX3_MinFreq1_2.TabIndex = 69
        Me.tbGARVIDEX3_MinFreq1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_Hi_LoCutoffRatio3_4
        '
        Me.tbGARVIDEX3_Hi_LoCutoffRatio3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX3_Hi_LoCutoffRatio3_4.Location = New System.Drawing.Point(169, 431)
        Me.tbGARVIDEX3_Hi_LoCutoffRatio3_4.Name = "tbGARVIDEX3_Hi_LoCutoffRatio3_4"
        Me.tbGARVIDEX3_Hi_LoCutoffRatio3_4.ReadOnly = True
        Me.tbGARVIDEX3_Hi_LoCutoffRatio3_4.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX3_Hi_LoCutoffRatio3_4.TabIndex = 68
        Me.tbGARVIDEX3_Hi_LoCutoffRatio3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_Hi_LoCutoffRatio1_2
        '
        Me.tbGARVIDEX3_Hi_LoCutoffRatio1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX3_Hi_LoCutoffRatio1_2.Location = New System.Drawing.Point(169, 405)
        Me.tbGARVIDEX3_Hi_LoCutoffRatio1_2.Name = "tbGARVIDEX3_Hi_LoCutoffRatio1_2"
        Me.tbGARVIDEX3_Hi_LoCutoffRatio1_2.ReadOnly = True
        Me.tbGARVIDEX3_Hi_LoCutoffRatio1_2.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX3_Hi_LoCutoffRatio1_2.TabIndex = 67
        Me.tbGARVIDEX3_Hi_LoCutoffRatio1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.Label527.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz ri" & _
    "ses above this)"
        '
        'Label526
        '
        Me.Label526.AutoSize = True
        Me.Label526.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label526.Location = New System.Drawing.Point(263, 353)
        Me.Label526.Name = "Label526"
        Me.Label526.Size = New System.Drawing.Size(146, 26)
        Me.Label526.TabIndex = 61
        Me.Label526.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz ri" & _
    "ses above this)"
        '
        'Label525
        '
        Me.Label525.AutoSize = True
        Me.Label525.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label525.Location = New System.Drawing.Point(263, 327)
        Me.Label525.Name = "Label525"
        Me.Label525.Size = New System.Drawing.Size(146, 26)
        Me.Label525.TabIndex = 60
        Me.Label525.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz ri" & _
    "ses above this)"
        '
        'Label524
        '
        Me.Label524.AutoSize = True
        Me.Label524.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label524.Location = New System.Drawing.Point(263, 301)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(146, 26)
        Me.Label524.TabIndex = 59
        Me.Label524.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz ri" & _
    "ses above this)"
        '
        'Label523
        '
        Me.Label523.AutoSize = True
        Me.Label523.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label523.Location = New System.Drawing.Point(263, 223)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(142, 26)
        Me.Label523.TabIndex = 58
        Me.Label523.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz fa" & _
    "lls below this)"
        '
        'Label522
        '
        Me.Label522.AutoSize = True
        Me.Label522.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label522.Location = New System.Drawing.Point(263, 249)
        Me.Label522.Name = "Label522"
        Me.Label522.Size = New System.Drawing.Size(142, 26)
        Me.Label522.TabIndex = 57
        Me.Label522.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz fa" & _
    "lls below this)"
        '
        'Label521
        '
        Me.Label521.AutoSize = True
        Me.Label521.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label521.Location = New System.Drawing.Point(263, 275)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(142, 26)
        Me.Label521.TabIndex = 56
        Me.Label521.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz fa" & _
    "lls below this)"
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
        Me.Label528.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz fa" & _
    "lls below this)"
        '
        'Label529
        '
        Me.Label529.AutoSize = True
        Me.Label529.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label529.Location = New System.Drawing.Point(263, 171)
        Me.Label529.Name = "Label529"
        Me.Label529.Size = New System.Drawing.Size(196, 26)
        Me.Label529.TabIndex = 45
        Me.Label529.Text = "(Will disable LFEC if valve % is over this " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[combined" & _
    " with total Hz])"
        '
        'Label530
        '
        Me.Label530.AutoSize = True
        Me.Label530.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label530.Location = New System.Drawing.Point(263, 145)
        Me.Label530.Name = "Label530"
        Me.Label530.Size = New System.Drawing.Size(201, 26)
        Me.Label530.TabIndex = 44
        Me.Label530.Text = "(Will disable LFEC if total Hz exceeds this" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[combined with" & _
    " valve %])"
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
        'tbGARVIDEX3_lfecOff2
        '
        Me.tbGARVIDEX3_lfecOff2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX3_lfecOff2.Location = New System.Drawing.Point(169, 223)
        Me.tbGARVIDEX3_lfecOff2.Name = "tbGARVIDEX3_lfecOff2"
        Me.tbGARVIDEX3_lfecOff2.ReadOnly = True
        Me.tbGARVIDEX3_lfecOff2.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX3_lfecOff2.TabIndex = 39
        Me.tbGARVIDEX3_lfecOff2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_lfecOff1
        '
        Me.tbGARVIDEX3_lfecOff1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX3_lfecOff1.Location = New System.Drawing.Point(169, 197)
        Me.tbGARVIDEX3_lfecOff1.Name = "tbGARVIDEX3_lfecOff1"
        Me.tbGARVIDEX3_lfecOff1.ReadOnly = True
        Me.tbGARVIDEX3_lfecOff1.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX3_lfecOff1.TabIndex = 38
        Me.tbGARVIDEX3_lfecOff1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_ValvePercentToDisableLFEC1SideFlow
        '
        Me.tbGARVIDEX3_ValvePercentToDisableLFEC1SideFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX3_ValvePercentToDisableLFEC1SideFlow.Location = New System.Drawing.Point(169, 171)
        Me.tbGARVIDEX3_ValvePercentToDisableLFEC1SideFlow.Name = "tbGARVIDEX3_ValvePercentToDisableLFEC1SideFlow"
        Me.tbGARVIDEX3_ValvePercentToDisableLFEC1SideFlow.ReadOnly = True
        Me.tbGARVIDEX3_ValvePercentToDisableLFEC1SideFlow.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX3_ValvePercentToDisableLFEC1SideFlow.TabIndex = 37
        Me.tbGARVIDEX3_ValvePercentToDisableLFEC1SideFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_HzToDisableLFEC1SideFlow
        '
        Me.tbGARVIDEX3_HzToDisableLFEC1SideFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX3_HzToDisableLFEC1SideFlow.Location = New System.Drawing.Point(169, 145)
        Me.tbGARVIDEX3_HzToDisableLFEC1SideFlow.Name = "tbGARVIDEX3_HzToDisableLFEC1SideFlow"
        Me.tbGARVIDEX3_HzToDisableLFEC1SideFlow.ReadOnly = True
        Me.tbGARVIDEX3_HzToDisableLFEC1SideFlow.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX3_HzToDisableLFEC1SideFlow.TabIndex = 36
        Me.tbGARVIDEX3_HzToDisableLFEC1SideFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_LFECCutEnable_3_4
        '
        Me.tbGARVIDEX3_LFECCutEnable_3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX3_LFECCutEnable_3_4.Location = New System.Drawing.Point(169, 119)
        Me.tbGARVIDEX3_LFECCutEnable_3_4.Name = "tbGARVIDEX3_LFECCutEnable_3_4"
        Me.tbGARVIDEX3_LFECCutEnable_3_4.ReadOnly = True
        Me.tbGARVIDEX3_LFECCutEnable_3_4.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX3_LFECCutEnable_3_4.TabIndex = 35
        Me.tbGARVIDEX3_LFECCutEnable_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_LFECCutDisable_3_4
        '
        Me.tbGARVIDEX3_LFECCutDisable_3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX3_LFECCutDisable_3_4.Location = New System.Drawing.Point(169, 93)
        Me.tbGARVIDEX3_LFECCutDisable_3_4.Name = "tbGARVIDEX3_LFECCutDisable_3_4"
        Me.tbGARVIDEX3_LFECCutDisable_3_4.ReadOnly = True
        Me.tbGARVIDEX3_LFECCutDisable_3_4.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX3_LFECCutDisable_3_4.TabIndex = 34
        Me.tbGARVIDEX3_LFECCutDisable_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_LFECCutEnable_1_2
        '
        Me.tbGARVIDEX3_LFECCutEnable_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX3_LFECCutEnable_1_2.Location = New System.Drawing.Point(169, 67)
        Me.tbGARVIDEX3_LFECCutEnable_1_2.Name = "tbGARVIDEX3_LFECCutEnable_1_2"
        Me.tbGARVIDEX3_LFECCutEnable_1_2.ReadOnly = True
        Me.tbGARVIDEX3_LFECCutEnable_1_2.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX3_LFECCutEnable_1_2.TabIndex = 33
        Me.tbGARVIDEX3_LFECCutEnable_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_LFECCutDisable_1_2
        '
        Me.tbGARVIDEX3_LFECCutDisable_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX3_LFECCutDisable_1_2.Location = New System.Drawing.Point(169, 41)
        Me.tbGARVIDEX3_LFECCutDisable_1_2.Name = "tbGARVIDEX3_LFECCutDisable_1_2"
        Me.tbGARVIDEX3_LFECCutDisable_1_2.ReadOnly = True
        Me.tbGARVIDEX3_LFECCutDisable_1_2.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX3_LFECCutDisable_1_2.TabIndex = 32
        Me.tbGARVIDEX3_LFECCutDisable_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_lfecOn4
        '
        Me.tbGARVIDEX3_lfecOn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX3_lfecOn4.Location = New System.Drawing.Point(169, 379)
        Me.tbGARVIDEX3_lfecOn4.Name = "tbGARVIDEX3_lfecOn4"
        Me.tbGARVIDEX3_lfecOn4.ReadOnly = True
        Me.tbGARVIDEX3_lfecOn4.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX3_lfecOn4.TabIndex = 45
        Me.tbGARVIDEX3_lfecOn4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_lfecOn3
        '
        Me.tbGARVIDEX3_lfecOn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX3_lfecOn3.Location = New System.Drawing.Point(169, 353)
        Me.tbGARVIDEX3_lfecOn3.Name = "tbGARVIDEX3_lfecOn3"
        Me.tbGARVIDEX3_lfecOn3.ReadOnly = True
        Me.tbGARVIDEX3_lfecOn3.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX3_lfecOn3.TabIndex = 44
        Me.tbGARVIDEX3_lfecOn3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_lfecOn2
        '
        Me.tbGARVIDEX3_lfecOn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX3_lfecOn2.Location = New System.Drawing.Point(169, 327)
        Me.tbGARVIDEX3_lfecOn2.Name = "tbGARVIDEX3_lfecOn2"
        Me.tbGARVIDEX3_lfecOn2.ReadOnly = True
        Me.tbGARVIDEX3_lfecOn2.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX3_lfecOn2.TabIndex = 43
        Me.tbGARVIDEX3_lfecOn2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_lfecOn1
        '
        Me.tbGARVIDEX3_lfecOn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX3_lfecOn1.Location = New System.Drawing.Point(169, 301)
        Me.tbGARVIDEX3_lfecOn1.Name = "tbGARVIDEX3_lfecOn1"
        Me.tbGARVIDEX3_lfecOn1.ReadOnly = True
        Me.tbGARVIDEX3_lfecOn1.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX3_lfecOn1.TabIndex = 42
        Me.tbGARVIDEX3_lfecOn1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_lfecOff4
        '
        Me.tbGARVIDEX3_lfecOff4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX3_lfecOff4.Location = New System.Drawing.Point(169, 275)
        Me.tbGARVIDEX3_lfecOff4.Name = "tbGARVIDEX3_lfecOff4"
        Me.tbGARVIDEX3_lfecOff4.ReadOnly = True
        Me.tbGARVIDEX3_lfecOff4.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX3_lfecOff4.TabIndex = 41
        Me.tbGARVIDEX3_lfecOff4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX3_lfecOff3
        '
        Me.tbGARVIDEX3_lfecOff3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX3_lfecOff3.Location = New System.Drawing.Point(169, 249)
        Me.tbGARVIDEX3_lfecOff3.Name = "tbGARVIDEX3_lfecOff3"
        Me.tbGARVIDEX3_lfecOff3.ReadOnly = True
        Me.tbGARVIDEX3_lfecOff3.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX3_lfecOff3.TabIndex = 40
        Me.tbGARVIDEX3_lfecOff3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'tpGARVIDEX3_CFM
        '
        Me.tpGARVIDEX3_CFM.BackColor = System.Drawing.Color.Cornsilk
        Me.tpGARVIDEX3_CFM.Controls.Add(Me.tcGARVIDEX3_CFM)
        Me.tpGARVIDEX3_CFM.Location = New System.Drawing.Point(4, 49)
        Me.tpGARVIDEX3_CFM.Name = "tpGARVIDEX3_CFM"
        Me.tpGARVIDEX3_CFM.Padding = New System.Windows.Forms.Padding(3)
        Me.tpGARVIDEX3_CFM.Size = New System.Drawing.Size(509, 624)
        Me.tpGARVIDEX3_CFM.TabIndex = 9
        Me.tpGARVIDEX3_CFM.Text = "Airflow Calibration"
        '
        'tcGARVIDEX3_CFM
        '
        Me.tcGARVIDEX3_CFM.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tcGARVIDEX3_CFM.Controls.Add(Me.tpGARVIDEX3_CFMCh1)
        Me.tcGARVIDEX3_CFM.Controls.Add(Me.tpGARVIDEX3_CFMCh2)
        Me.tcGARVIDEX3_CFM.Location = New System.Drawing.Point(0, 0)
        Me.tcGARVIDEX3_CFM.Name = "tcGARVIDEX3_CFM"
        Me.tcGARVIDEX3_CFM.SelectedIndex = 0
        Me.tcGARVIDEX3_CFM.Size = New System.Drawing.Size(509, 648)
        Me.tcGARVIDEX3_CFM.TabIndex = 0
        '
        'tpGARVIDEX3_CFMCh1
        '
        Me.tpGARVIDEX3_CFMCh1.BackColor = System.Drawing.Color.Cornsilk
        Me.tpGARVIDEX3_CFMCh1.Controls.Add(Me.Label741)
        Me.tpGARVIDEX3_CFMCh1.Controls.Add(Me.tbGARVIDEX3_maxCfm1_2)
        Me.tpGARVIDEX3_CFMCh1.Controls.Add(Me.Label742)
        Me.tpGARVIDEX3_CFMCh1.Controls.Add(Me.Label626)
        Me.tpGARVIDEX3_CFMCh1.Controls.Add(Me.tbGARVIDEX3_CfmCal0Ch1_2HighCfm)
        Me.tpGARVIDEX3_CFMCh1.Controls.Add(Me.Label627)
        Me.tpGARVIDEX3_CFMCh1.Controls.Add(Me.Label624)
        Me.tpGARVIDEX3_CFMCh1.Controls.Add(Me.tbGARVIDEX3_CfmCal0Ch1_2HighHz)
        Me.tpGARVIDEX3_CFMCh1.Controls.Add(Me.Label625)
        Me.tpGARVIDEX3_CFMCh1.Controls.Add(Me.Label622)
        Me.tpGARVIDEX3_CFMCh1.Controls.Add(Me.tbGARVIDEX3_CfmCal0Ch1_2LowCfm)
        Me.tpGARVIDEX3_CFMCh1.Controls.Add(Me.Label623)
        Me.tpGARVIDEX3_CFMCh1.Controls.Add(Me.Label620)
        Me.tpGARVIDEX3_CFMCh1.Controls.Add(Me.tbGARVIDEX3_CfmCal0Ch1_2LowHz)
        Me.tpGARVIDEX3_CFMCh1.Controls.Add(Me.Label621)
        Me.tpGARVIDEX3_CFMCh1.Controls.Add(Me.Label619)
        Me.tpGARVIDEX3_CFMCh1.Controls.Add(Me.tbGARVIDEX3_adjCfm0)
        Me.tpGARVIDEX3_CFMCh1.Controls.Add(Me.Label681)
        Me.tpGARVIDEX3_CFMCh1.Controls.Add(Me.Label690)
        Me.tpGARVIDEX3_CFMCh1.Controls.Add(Me.tbGARVIDEX3_CfmCal0)
        Me.tpGARVIDEX3_CFMCh1.Controls.Add(Me.Label687)
        Me.tpGARVIDEX3_CFMCh1.Location = New System.Drawing.Point(4, 25)
        Me.tpGARVIDEX3_CFMCh1.Name = "tpGARVIDEX3_CFMCh1"
        Me.tpGARVIDEX3_CFMCh1.Padding = New System.Windows.Forms.Padding(3)
        Me.tpGARVIDEX3_CFMCh1.Size = New System.Drawing.Size(501, 619)
        Me.tpGARVIDEX3_CFMCh1.TabIndex = 0
        Me.tpGARVIDEX3_CFMCh1.Text = "Airflow Calibration Channel 1"
        Me.tpGARVIDEX3_CFMCh1.ToolTipText = "Sensors 1 and 2"
        '
        'Label741
        '
        Me.Label741.AutoSize = True
        Me.Label741.Location = New System.Drawing.Point(104, 175)
        Me.Label741.Name = "Label741"
        Me.Label741.Size = New System.Drawing.Size(55, 13)
        Me.Label741.TabIndex = 29
        Me.Label741.Text = "Max CFM:"
        '
        'tbGARVIDEX3_maxCfm1_2
        '
        Me.tbGARVIDEX3_maxCfm1_2.Location = New System.Drawing.Point(165, 172)
        Me.tbGARVIDEX3_maxCfm1_2.Name = "tbGARVIDEX3_maxCfm1_2"
        Me.tbGARVIDEX3_maxCfm1_2.ReadOnly = True
        Me.tbGARVIDEX3_maxCfm1_2.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX3_maxCfm1_2.TabIndex = 16
        Me.tbGARVIDEX3_maxCfm1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label742
        '
        Me.Label742.AutoSize = True
        Me.Label742.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label742.Location = New System.Drawing.Point(271, 175)
        Me.Label742.Name = "Label742"
        Me.Label742.Size = New System.Drawing.Size(133, 13)
        Me.Label742.TabIndex = 27
        Me.Label742.Text = "(Channel 1 Maximum CFM)"
        '
        'Label626
        '
        Me.Label626.AutoSize = True
        Me.Label626.Location = New System.Drawing.Point(102, 149)
        Me.Label626.Name = "Label626"
        Me.Label626.Size = New System.Drawing.Size(57, 13)
        Me.Label626.TabIndex = 26
        Me.Label626.Text = "High CFM:"
        '
        'tbGARVIDEX3_CfmCal0Ch1_2HighCfm
        '
        Me.tbGARVIDEX3_CfmCal0Ch1_2HighCfm.Location = New System.Drawing.Point(165, 146)
        Me.tbGARVIDEX3_CfmCal0Ch1_2HighCfm.Name = "tbGARVIDEX3_CfmCal0Ch1_2HighCfm"
        Me.tbGARVIDEX3_CfmCal0Ch1_2HighCfm.ReadOnly = True
        Me.tbGARVIDEX3_CfmCal0Ch1_2HighCfm.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX3_CfmCal0Ch1_2HighCfm.TabIndex = 15
        Me.tbGARVIDEX3_CfmCal0Ch1_2HighCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label627
        '
        Me.Label627.AutoSize = True
        Me.Label627.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label627.Location = New System.Drawing.Point(271, 149)
        Me.Label627.Name = "Label627"
        Me.Label627.Size = New System.Drawing.Size(109, 13)
        Me.Label627.TabIndex = 24
        Me.Label627.Text = "(Channel 1 high CFM)"
        '
        'Label624
        '
        Me.Label624.AutoSize = True
        Me.Label624.Location = New System.Drawing.Point(111, 123)
        Me.Label624.Name = "Label624"
        Me.Label624.Size = New System.Drawing.Size(48, 13)
        Me.Label624.TabIndex = 23
        Me.Label624.Text = "High Hz:"
        '
        'tbGARVIDEX3_CfmCal0Ch1_2HighHz
        '
        Me.tbGARVIDEX3_CfmCal0Ch1_2HighHz.Location = New System.Drawing.Point(165, 120)
        Me.tbGARVIDEX3_CfmCal0Ch1_2HighHz.Name = "tbGARVIDEX3_CfmCal0Ch1_2HighHz"
        Me.tbGARVIDEX3_CfmCal0Ch1_2HighHz.ReadOnly = True
        Me.tbGARVIDEX3_CfmCal0Ch1_2HighHz.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX3_CfmCal0Ch1_2HighHz.TabIndex = 14
        Me.tbGARVIDEX3_CfmCal0Ch1_2HighHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label625
        '
        Me.Label625.AutoSize = True
        Me.Label625.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label625.Location = New System.Drawing.Point(271, 123)
        Me.Label625.Name = "Label625"
        Me.Label625.Size = New System.Drawing.Size(100, 13)
        Me.Label625.TabIndex = 21
        Me.Label625.Text = "(Channel 1 high Hz)"
        '
        'Label622
        '
        Me.Label622.AutoSize = True
        Me.Label622.Location = New System.Drawing.Point(104, 97)
        Me.Label622.Name = "Label622"
        Me.Label622.Size = New System.Drawing.Size(55, 13)
        Me.Label622.TabIndex = 20
        Me.Label622.Text = "Low CFM:"
        '
        'tbGARVIDEX3_CfmCal0Ch1_2LowCfm
        '
        Me.tbGARVIDEX3_CfmCal0Ch1_2LowCfm.Location = New System.Drawing.Point(165, 94)
        Me.tbGARVIDEX3_CfmCal0Ch1_2LowCfm.Name = "tbGARVIDEX3_CfmCal0Ch1_2LowCfm"
        Me.tbGARVIDEX3_CfmCal0Ch1_2LowCfm.ReadOnly = True
        Me.tbGARVIDEX3_CfmCal0Ch1_2LowCfm.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX3_CfmCal0Ch1_2LowCfm.TabIndex = 13
        Me.tbGARVIDEX3_CfmCal0Ch1_2LowCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label623
        '
        Me.Label623.AutoSize = True
        Me.Label623.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label623.Location = New System.Drawing.Point(273, 97)
        Me.Label623.Name = "Label623"
        Me.Label623.Size = New System.Drawing.Size(105, 13)
        Me.Label623.TabIndex = 18
        Me.Label623.Text = "(Channel 1 low CFM)"
        '
        'Label620
        '
        Me.Label620.AutoSize = True
        Me.Label620.Location = New System.Drawing.Point(113, 71)
        Me.Label620.Name = "Label620"
        Me.Label620.Size = New System.Drawing.Size(46, 13)
        Me.Label620.TabIndex = 17
        Me.Label620.Text = "Low Hz:"
        '
        'tbGARVIDEX3_CfmCal0Ch1_2LowHz
        '
        Me.tbGARVIDEX3_CfmCal0Ch1_2LowHz.Location = New System.Drawing.Point(165, 68)
        Me.tbGARVIDEX3_CfmCal0Ch1_2LowHz.Name = "tbGARVIDEX3_CfmCal0Ch1_2LowHz"
        Me.tbGARVIDEX3_CfmCal0Ch1_2LowHz.ReadOnly = True
        Me.tbGARVIDEX3_CfmCal0Ch1_2LowHz.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX3_CfmCal0Ch1_2LowHz.TabIndex = 12
        Me.tbGARVIDEX3_CfmCal0Ch1_2LowHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label621
        '
        Me.Label621.AutoSize = True
        Me.Label621.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label621.Location = New System.Drawing.Point(271, 71)
        Me.Label621.Name = "Label621"
        Me.Label621.Size = New System.Drawing.Size(96, 13)
        Me.Label621.TabIndex = 15
        Me.Label621.Text = "(Channel 1 low Hz)"
        '
        'Label619
        '
        Me.Label619.AutoSize = True
        Me.Label619.Location = New System.Drawing.Point(106, 45)
        Me.Label619.Name = "Label619"
        Me.Label619.Size = New System.Drawing.Size(53, 13)
        Me.Label619.TabIndex = 14
        Me.Label619.Text = "CFMCal0:"
        '
        'tbGARVIDEX3_adjCfm0
        '
        Me.tbGARVIDEX3_adjCfm0.Location = New System.Drawing.Point(165, 16)
        Me.tbGARVIDEX3_adjCfm0.Name = "tbGARVIDEX3_adjCfm0"
        Me.tbGARVIDEX3_adjCfm0.ReadOnly = True
        Me.tbGARVIDEX3_adjCfm0.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX3_adjCfm0.TabIndex = 10
        Me.tbGARVIDEX3_adjCfm0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label681
        '
        Me.Label681.AutoSize = True
        Me.Label681.Location = New System.Drawing.Point(72, 19)
        Me.Label681.Name = "Label681"
        Me.Label681.Size = New System.Drawing.Size(87, 13)
        Me.Label681.TabIndex = 0
        Me.Label681.Text = "CFM Adjustment:"
        '
        'Label690
        '
        Me.Label690.AutoSize = True
        Me.Label690.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label690.Location = New System.Drawing.Point(271, 19)
        Me.Label690.Name = "Label690"
        Me.Label690.Size = New System.Drawing.Size(119, 13)
        Me.Label690.TabIndex = 5
        Me.Label690.Text = "(CFM Adjustment value)"
        '
        'tbGARVIDEX3_CfmCal0
        '
        Me.tbGARVIDEX3_CfmCal0.Location = New System.Drawing.Point(165, 42)
        Me.tbGARVIDEX3_CfmCal0.Name = "tbGARVIDEX3_CfmCal0"
        Me.tbGARVIDEX3_CfmCal0.ReadOnly = True
        Me.tbGARVIDEX3_CfmCal0.Size = New System.Drawing.Size(100, 20)
        Me.tbGARVIDEX3_CfmCal0.TabIndex = 11
        Me.tbGARVIDEX3_CfmCal0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label687
        '
        Me.Label687.AutoSize = True
        Me.Label687.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label687.Location = New System.Drawing.Point(271, 45)
        Me.Label687.Name = "Label687"
        Me.Label687.Size = New System.Drawing.Size(96, 13)
        Me.Label687.TabIndex = 8
        Me.Label687.Text = "(CFM Calibration 0)"
        '
        'tpGARVIDEX3_CFMCh2
        '
        Me.tpGARVIDEX3_CFMCh2.BackColor = System.Drawing.Color.Cornsilk
        Me.tpGARVIDEX3_CFMCh2.Controls.Add(Me.Label805)
        Me.tpGARVIDEX3_CFMCh2.Controls.Add(Me.Label806)
        Me.tpGARVIDEX3_CFMCh2.Controls.Add(Me.Label807)
        Me.tpGARVIDEX3_CFMCh2.Controls.Add(Me.Label808)
        Me.tpGARVIDEX3_CFMCh2.Controls.Add(Me.Label809)
        Me.tpGARVIDEX3_CFMCh2.Controls.Add(Me.Label811)
        Me.tpGARVIDEX3_CFMCh2.Controls.Add(Me.Label813)
        Me.tpGARVIDEX3_CFMCh2.Controls.Add(Me.Label743)
        Me.tpGARVIDEX3_CFMCh2.Controls.Add(Me.tbGARVIDEX3_maxCfm3_4)
        Me.tpGARVIDEX3_CFMCh2.Controls.Add(Me.Label52)
        Me.tpGARVIDEX3_CFMCh2.Controls.Add(Me.tbGARVIDEX3_CfmCal1Ch3_4HighCfm)
        Me.tpGARVIDEX3_CFMCh2.Controls.Add(Me.Label54)
        Me.tpGARVIDEX3_CFMCh2.Controls.Add(Me.tbGARVIDEX3_CfmCal1Ch3_4HighHz)
        Me.tpGARVIDEX3_CFMCh2.Controls.Add(Me.Label56)
        Me.tpGARVIDEX3_CFMCh2.Controls.Add(Me.tbGARVIDEX3_CfmCal1Ch3_4LowCfm)
        Me.tpGARVIDEX3_CFMCh2.Controls.Add(Me.Label58)
        Me.tpGARVIDEX3_CFMCh2.Controls.Add(Me.tbGARVIDEX3_CfmCal1Ch3_4LowHz)
        Me.tpGARVIDEX3_CFMCh2.Controls.Add(Me.Label60)
        Me.tpGARVIDEX3_CFMCh2.Controls.Add(Me.tbGARVIDEX3_adjCfm1)
        Me.tpGARVIDEX3_CFMCh2.Controls.Add(Me.Label628)
        Me.tpGARVIDEX3_CFMCh2.Controls.Add(Me.tbGARVIDEX3_CfmCal1)
        Me.tpGARVIDEX3_CFMCh2.Location = New System.Drawing.Point(4, 25)
        Me.tpGARVIDEX3_CFMCh2.Name = "tpGARVIDEX3_CFMCh2"
        Me.tpGARVIDEX3_CFMCh2.Padding = New System.Windows.Forms.Padding(3)
        Me.tpGARVIDEX3_CFMCh2.Size = New System.Drawing.Size(501, 619)
        Me.tpGARVIDEX3_CFMCh2.TabIndex = 1
        Me.tpGARVIDEX3_CFMCh2.Text = "Airflow Calibration Channel 2"
        Me.tpGARVIDEX3_CFMCh2.ToolTipText = "Sensors 3 and 4"
        '
        'Label805
        '
        Me.Label805.AutoSize = True
        Me.Label805.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label805.Location = New System.Drawing.Point(271, 175)
        Me.Label805.Name = "Label805"
        Me.Label805.Size = New System.Drawing.Size(133, 13)
        Me.Label805.TabIndex = 62
        Me.Label805.Text = "(Channel 2 Maximum CFM)"
        '
        'Label806
        '
        Me.Label806.AutoSize = True
        Me.Label806.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label806.Location = New System.Drawing.Point(271, 149)
        Me.Label806.Name = "Label806"
        Me.Label806.Size = New System.Drawing.Size(109, 13)
        Me.Label806.TabIndex = 61
        Me.Label806.Text = "(Channel 2 high CFM)"
        '
        'Label807
        '
        Me.Label807.AutoSize = True
    End Sub

End Class
