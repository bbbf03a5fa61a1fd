Partial Class frmAVCConverter
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'tpAVC5_aoCfg4
        '
        tpAVC5_aoCfg4.Controls.Add(Label560)
        tpAVC5_aoCfg4.Controls.Add(Label561)
        tpAVC5_aoCfg4.Controls.Add(Label562)
        tpAVC5_aoCfg4.Controls.Add(tbAVC5_AoCfg4UserSetting)
        tpAVC5_aoCfg4.Controls.Add(tbAVC5_AoCfg4Mode)
        tpAVC5_aoCfg4.Controls.Add(tbAVC5_AoCfg4Units)
        tpAVC5_aoCfg4.Controls.Add(tbAVC5_AoCfg4)
        tpAVC5_aoCfg4.Controls.Add(Label563)
        tpAVC5_aoCfg4.Controls.Add(Label564)
        tpAVC5_aoCfg4.Controls.Add(Label565)
        tpAVC5_aoCfg4.Controls.Add(Label566)
        tpAVC5_aoCfg4.Location = New System.Drawing.Point(4, 73)
        tpAVC5_aoCfg4.Name = "tpAVC5_aoCfg4"
        tpAVC5_aoCfg4.Padding = New System.Windows.Forms.Padding(3)
        tpAVC5_aoCfg4.Size = New System.Drawing.Size(494, 571)
        tpAVC5_aoCfg4.TabIndex = 7
        tpAVC5_aoCfg4.Text = "Analog Output 4 Configuration"
        '
        'Label559
        '
        Label559.AutoSize = True
        Label559.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label559.Location = New System.Drawing.Point(268, 96)
        Label559.Name = "Label559"
        Label559.Size = New System.Drawing.Size(112, 13)
        Label559.TabIndex = 24
        Label559.Text = "(AoCfg 4 User Setting)"
        '
        'Label560
        '
        Label560.AutoSize = True
        Label560.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label560.Location = New System.Drawing.Point(268, 70)
        Label560.Name = "Label560"
        Label560.Size = New System.Drawing.Size(81, 13)
        Label560.TabIndex = 23
        Label560.Text = "(AoCfg 4 Mode)"
        '
        'Label561
        '
        Label561.AutoSize = True
        Label561.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label561.Location = New System.Drawing.Point(268, 44)
        Label561.Name = "Label561"
        Label561.Size = New System.Drawing.Size(78, 13)
        Label561.TabIndex = 22
        Label561.Text = "(AoCfg 4 Units)"
        '
        'Label562
        '
        Label562.AutoSize = True
        Label562.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label562.Location = New System.Drawing.Point(268, 18)
        Label562.Name = "Label562"
        Label562.Size = New System.Drawing.Size(52, 13)
        Label562.TabIndex = 21
        Label562.Text = "(Channel)"
        '
        'tbAVC5_AoCfg4UserSetting
        '
        tbAVC5_AoCfg4UserSetting.Location = New System.Drawing.Point(162, 93)
        tbAVC5_AoCfg4UserSetting.Name = "tbAVC5_AoCfg4UserSetting"
        tbAVC5_AoCfg4UserSetting.ReadOnly = True
        tbAVC5_AoCfg4UserSetting.Size = New System.Drawing.Size(100, 20)
        tbAVC5_AoCfg4UserSetting.TabIndex = 20
        tbAVC5_AoCfg4UserSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_AoCfg4Mode
        '
        tbAVC5_AoCfg4Mode.Location = New System.Drawing.Point(162, 67)
        tbAVC5_AoCfg4Mode.Name = "tbAVC5_AoCfg4Mode"
        tbAVC5_AoCfg4Mode.ReadOnly = True
        tbAVC5_AoCfg4Mode.Size = New System.Drawing.Size(100, 20)
        tbAVC5_AoCfg4Mode.TabIndex = 19
        tbAVC5_AoCfg4Mode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_AoCfg4Units
        '
        tbAVC5_AoCfg4Units.Location = New System.Drawing.Point(162, 41)
        tbAVC5_AoCfg4Units.Name = "tbAVC5_AoCfg4Units"
        tbAVC5_AoCfg4Units.ReadOnly = True
        tbAVC5_AoCfg4Units.Size = New System.Drawing.Size(100, 20)
        tbAVC5_AoCfg4Units.TabIndex = 18
        tbAVC5_AoCfg4Units.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_AoCfg4
        '
        tbAVC5_AoCfg4.Location = New System.Drawing.Point(162, 15)
        tbAVC5_AoCfg4.Name = "tbAVC5_AoCfg4"
        tbAVC5_AoCfg4.ReadOnly = True
        tbAVC5_AoCfg4.Size = New System.Drawing.Size(100, 20)
        tbAVC5_AoCfg4.TabIndex = 17
        tbAVC5_AoCfg4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label563
        '
        Label563.AutoSize = True
        Label563.Location = New System.Drawing.Point(56, 96)
        Label563.Name = "Label563"
        Label563.Size = New System.Drawing.Size(100, 13)
        Label563.TabIndex = 16
        Label563.Text = "AoCfg4UserSetting:"
        '
        'Label564
        '
        Label564.AutoSize = True
        Label564.Location = New System.Drawing.Point(84, 70)
        Label564.Name = "Label564"
        Label564.Size = New System.Drawing.Size(72, 13)
        Label564.TabIndex = 15
        Label564.Text = "AoCfg4Mode:"
        '
        'Label565
        '
        Label565.AutoSize = True
        Label565.Location = New System.Drawing.Point(87, 44)
        Label565.Name = "Label565"
        Label565.Size = New System.Drawing.Size(69, 13)
        Label565.TabIndex = 14
        Label565.Text = "AoCfg4Units:"
        '
        'Label566
        '
        Label566.AutoSize = True
        Label566.Location = New System.Drawing.Point(75, 18)
        Label566.Name = "Label566"
        Label566.Size = New System.Drawing.Size(81, 13)
        Label566.TabIndex = 13
        Label566.Text = "AoCfg Channel:"
        '
        'tpAVC5_DI
        '
        tpAVC5_DI.BackColor = System.Drawing.Color.Cornsilk
        tpAVC5_DI.Controls.Add(tbAVC5_cavSet4)
        tpAVC5_DI.Controls.Add(Label631)
        tpAVC5_DI.Controls.Add(Label632)
        tpAVC5_DI.Controls.Add(tbAVC5_cavSet3)
        tpAVC5_DI.Controls.Add(Label61)
        tpAVC5_DI.Controls.Add(Label630)
        tpAVC5_DI.Controls.Add(tbAVC5_cavSet2)
        tpAVC5_DI.Controls.Add(Label57)
        tpAVC5_DI.Controls.Add(Label59)
        tpAVC5_DI.Controls.Add(tbAVC5_cavSet1)
        tpAVC5_DI.Controls.Add(Label53)
        tpAVC5_DI.Controls.Add(Label55)
        tpAVC5_DI.Controls.Add(tbAVC5_diCfg1InactiveActiveDelay)
        tpAVC5_DI.Controls.Add(tbAVC5_diCfg0ActiveInactiveDelay)
        tpAVC5_DI.Controls.Add(tbAVC5_diCfg0InactiveActiveDelay)
        tpAVC5_DI.Controls.Add(tbAVC5_diCfg1Enabled)
        tpAVC5_DI.Controls.Add(Label660)
        tpAVC5_DI.Controls.Add(Label645)
        tpAVC5_DI.Controls.Add(tbAVC5_diCfg0Enabled)
        tpAVC5_DI.Controls.Add(tbAVC5_diCfg1LcdMessage)
        tpAVC5_DI.Controls.Add(Label659)
        tpAVC5_DI.Controls.Add(Label646)
        tpAVC5_DI.Controls.Add(tbAVC5_diCfg0LcdMessage)
        tpAVC5_DI.Controls.Add(tbAVC5_diCfg1ActiveInactiveDelay)
        tpAVC5_DI.Controls.Add(Label658)
        tpAVC5_DI.Controls.Add(Label647)
        tpAVC5_DI.Controls.Add(Label649)
        tpAVC5_DI.Controls.Add(Label653)
        tpAVC5_DI.Controls.Add(Label657)
        tpAVC5_DI.Controls.Add(Label648)
        tpAVC5_DI.Controls.Add(Label650)
        tpAVC5_DI.Controls.Add(Label654)
        tpAVC5_DI.Controls.Add(Label656)
        tpAVC5_DI.Controls.Add(Label652)
        tpAVC5_DI.Controls.Add(Label651)
        tpAVC5_DI.Controls.Add(Label655)
        tpAVC5_DI.Location = New System.Drawing.Point(4, 73)
        tpAVC5_DI.Name = "tpAVC5_DI"
        tpAVC5_DI.Padding = New System.Windows.Forms.Padding(3)
        tpAVC5_DI.Size = New System.Drawing.Size(509, 600)
        tpAVC5_DI.TabIndex = 7
        tpAVC5_DI.Text = "Digital Inputs"
        '
        'tbAVC5_cavSet4
        '
        tbAVC5_cavSet4.Location = New System.Drawing.Point(169, 308)
        tbAVC5_cavSet4.Name = "tbAVC5_cavSet4"
        tbAVC5_cavSet4.ReadOnly = True
        tbAVC5_cavSet4.Size = New System.Drawing.Size(100, 20)
        tbAVC5_cavSet4.TabIndex = 35
        tbAVC5_cavSet4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label631
        '
        Label631.AutoSize = True
        Label631.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label631.Location = New System.Drawing.Point(275, 311)
        Label631.Name = "Label631"
        Label631.Size = New System.Drawing.Size(159, 13)
        Label631.TabIndex = 34
        Label631.Text = "(Constant Air Volume Setpoint 4)"
        '
        'Label632
        '
        Label632.AutoSize = True
        Label632.Location = New System.Drawing.Point(81, 311)
        Label632.Name = "Label632"
        Label632.Size = New System.Drawing.Size(82, 13)
        Label632.TabIndex = 33
        Label632.Text = "CAV Setpoint 4:"
        '
        'tbAVC5_cavSet3
        '
        tbAVC5_cavSet3.Location = New System.Drawing.Point(169, 282)
        tbAVC5_cavSet3.Name = "tbAVC5_cavSet3"
        tbAVC5_cavSet3.ReadOnly = True
        tbAVC5_cavSet3.Size = New System.Drawing.Size(100, 20)
        tbAVC5_cavSet3.TabIndex = 32
        tbAVC5_cavSet3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label61
        '
        Label61.AutoSize = True
        Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label61.Location = New System.Drawing.Point(275, 287)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(159, 13)
        Label61.TabIndex = 31
        Label61.Text = "(Constant Air Volume Setpoint 3)"
        '
        'Label630
        '
        Label630.AutoSize = True
        Label630.Location = New System.Drawing.Point(81, 285)
        Label630.Name = "Label630"
        Label630.Size = New System.Drawing.Size(82, 13)
        Label630.TabIndex = 30
        Label630.Text = "CAV Setpoint 3:"
        '
        'tbAVC5_cavSet2
        '
        tbAVC5_cavSet2.Location = New System.Drawing.Point(169, 256)
        tbAVC5_cavSet2.Name = "tbAVC5_cavSet2"
        tbAVC5_cavSet2.ReadOnly = True
        tbAVC5_cavSet2.Size = New System.Drawing.Size(100, 20)
        tbAVC5_cavSet2.TabIndex = 29
        tbAVC5_cavSet2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label57
        '
        Label57.AutoSize = True
        Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label57.Location = New System.Drawing.Point(275, 259)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(159, 13)
        Label57.TabIndex = 28
        Label57.Text = "(Constant Air Volume Setpoint 2)"
        '
        'Label59
        '
        Label59.AutoSize = True
        Label59.Location = New System.Drawing.Point(81, 261)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(82, 13)
        Label59.TabIndex = 27
        Label59.Text = "CAV Setpoint 2:"
        '
        'tbAVC5_cavSet1
        '
        tbAVC5_cavSet1.Location = New System.Drawing.Point(169, 230)
        tbAVC5_cavSet1.Name = "tbAVC5_cavSet1"
        tbAVC5_cavSet1.ReadOnly = True
        tbAVC5_cavSet1.Size = New System.Drawing.Size(100, 20)
        tbAVC5_cavSet1.TabIndex = 26
        tbAVC5_cavSet1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label53
        '
        Label53.AutoSize = True
        Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label53.Location = New System.Drawing.Point(275, 233)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(159, 13)
        Label53.TabIndex = 25
        Label53.Text = "(Constant Air Volume Setpoint 1)"
        '
        'Label55
        '
        Label55.AutoSize = True
        Label55.Location = New System.Drawing.Point(81, 235)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(82, 13)
        Label55.TabIndex = 24
        Label55.Text = "CAV Setpoint 1:"
        '
        'tbAVC5_diCfg1InactiveActiveDelay
        '
        tbAVC5_diCfg1InactiveActiveDelay.Location = New System.Drawing.Point(169, 152)
        tbAVC5_diCfg1InactiveActiveDelay.Name = "tbAVC5_diCfg1InactiveActiveDelay"
        tbAVC5_diCfg1InactiveActiveDelay.ReadOnly = True
        tbAVC5_diCfg1InactiveActiveDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_diCfg1InactiveActiveDelay.TabIndex = 23
        tbAVC5_diCfg1InactiveActiveDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_diCfg0ActiveInactiveDelay
        '
        tbAVC5_diCfg0ActiveInactiveDelay.Location = New System.Drawing.Point(169, 23)
        tbAVC5_diCfg0ActiveInactiveDelay.Name = "tbAVC5_diCfg0ActiveInactiveDelay"
        tbAVC5_diCfg0ActiveInactiveDelay.ReadOnly = True
        tbAVC5_diCfg0ActiveInactiveDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_diCfg0ActiveInactiveDelay.TabIndex = 8
        tbAVC5_diCfg0ActiveInactiveDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_diCfg0InactiveActiveDelay
        '
        tbAVC5_diCfg0InactiveActiveDelay.Location = New System.Drawing.Point(169, 49)
        tbAVC5_diCfg0InactiveActiveDelay.Name = "tbAVC5_diCfg0InactiveActiveDelay"
        tbAVC5_diCfg0InactiveActiveDelay.ReadOnly = True
        tbAVC5_diCfg0InactiveActiveDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_diCfg0InactiveActiveDelay.TabIndex = 11
        tbAVC5_diCfg0InactiveActiveDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_diCfg1Enabled
        '
        tbAVC5_diCfg1Enabled.Location = New System.Drawing.Point(169, 178)
        tbAVC5_diCfg1Enabled.Name = "tbAVC5_diCfg1Enabled"
        tbAVC5_diCfg1Enabled.ReadOnly = True
        tbAVC5_diCfg1Enabled.Size = New System.Drawing.Size(100, 20)
        tbAVC5_diCfg1Enabled.TabIndex = 22
        tbAVC5_diCfg1Enabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label660
        '
        Label660.AutoSize = True
        Label660.Location = New System.Drawing.Point(17, 130)
        Label660.Name = "Label660"
        Label660.Size = New System.Drawing.Size(146, 13)
        Label660.TabIndex = 12
        Label660.Text = "DI-2 Active -> Inactive Delay:"
        '
        'Label645
        '
        Label645.AutoSize = True
        Label645.Location = New System.Drawing.Point(17, 26)
        Label645.Name = "Label645"
        Label645.Size = New System.Drawing.Size(146, 13)
        Label645.TabIndex = 0
        Label645.Text = "DI-1 Active -> Inactive Delay:"
        '
        'tbAVC5_diCfg0Enabled
        '
        tbAVC5_diCfg0Enabled.Location = New System.Drawing.Point(169, 75)
        tbAVC5_diCfg0Enabled.Name = "tbAVC5_diCfg0Enabled"
        tbAVC5_diCfg0Enabled.ReadOnly = True
        tbAVC5_diCfg0Enabled.Size = New System.Drawing.Size(100, 20)
        tbAVC5_diCfg0Enabled.TabIndex = 10
        tbAVC5_diCfg0Enabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_diCfg1LcdMessage
        '
        tbAVC5_diCfg1LcdMessage.Location = New System.Drawing.Point(169, 204)
        tbAVC5_diCfg1LcdMessage.Name = "tbAVC5_diCfg1LcdMessage"
        tbAVC5_diCfg1LcdMessage.ReadOnly = True
        tbAVC5_diCfg1LcdMessage.Size = New System.Drawing.Size(100, 20)
        tbAVC5_diCfg1LcdMessage.TabIndex = 21
        tbAVC5_diCfg1LcdMessage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label659
        '
        Label659.AutoSize = True
        Label659.Location = New System.Drawing.Point(17, 155)
        Label659.Name = "Label659"
        Label659.Size = New System.Drawing.Size(146, 13)
        Label659.TabIndex = 13
        Label659.Text = "DI-2 Inactive -> Active Delay:"
        '
        'Label646
        '
        Label646.AutoSize = True
        Label646.Location = New System.Drawing.Point(17, 52)
        Label646.Name = "Label646"
        Label646.Size = New System.Drawing.Size(146, 13)
        Label646.TabIndex = 1
        Label646.Text = "DI-1 Inactive -> Active Delay:"
        '
        'tbAVC5_diCfg0LcdMessage
        '
        tbAVC5_diCfg0LcdMessage.Location = New System.Drawing.Point(169, 101)
        tbAVC5_diCfg0LcdMessage.Name = "tbAVC5_diCfg0LcdMessage"
        tbAVC5_diCfg0LcdMessage.ReadOnly = True
        tbAVC5_diCfg0LcdMessage.Size = New System.Drawing.Size(100, 20)
        tbAVC5_diCfg0LcdMessage.TabIndex = 9
        tbAVC5_diCfg0LcdMessage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_diCfg1ActiveInactiveDelay
        '
        tbAVC5_diCfg1ActiveInactiveDelay.Location = New System.Drawing.Point(169, 127)
        tbAVC5_diCfg1ActiveInactiveDelay.Name = "tbAVC5_diCfg1ActiveInactiveDelay"
        tbAVC5_diCfg1ActiveInactiveDelay.ReadOnly = True
        tbAVC5_diCfg1ActiveInactiveDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_diCfg1ActiveInactiveDelay.TabIndex = 20
        tbAVC5_diCfg1ActiveInactiveDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label658
        '
        Label658.AutoSize = True
        Label658.Location = New System.Drawing.Point(91, 181)
        Label658.Name = "Label658"
        Label658.Size = New System.Drawing.Size(72, 13)
        Label658.TabIndex = 14
        Label658.Text = "DI-2 Enabled:"
        '
        'Label647
        '
        Label647.AutoSize = True
        Label647.Location = New System.Drawing.Point(91, 78)
        Label647.Name = "Label647"
        Label647.Size = New System.Drawing.Size(72, 13)
        Label647.TabIndex = 2
        Label647.Text = "DI-1 Enabled:"
        '
        'Label649
        '
        Label649.AutoSize = True
        Label649.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label649.Location = New System.Drawing.Point(275, 104)
        Label649.Name = "Label649"
        Label649.Size = New System.Drawing.Size(169, 13)
        Label649.TabIndex = 7
        Label649.Text = "(Message to be displayed on LCD)"
        '
        'Label653
        '
        Label653.AutoSize = True
        Label653.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label653.Location = New System.Drawing.Point(275, 207)
        Label653.Name = "Label653"
        Label653.Size = New System.Drawing.Size(169, 13)
        Label653.TabIndex = 19
        Label653.Text = "(Message to be displayed on LCD)"
        '
        'Label657
        '
        Label657.AutoSize = True
        Label657.Location = New System.Drawing.Point(30, 207)
        Label657.Name = "Label657"
        Label657.Size = New System.Drawing.Size(133, 13)
        Label657.TabIndex = 15
        Label657.Text = "DI-2 Active LCD Message:"
        '
        'Label648
        '
        Label648.AutoSize = True
        Label648.Location = New System.Drawing.Point(30, 104)
        Label648.Name = "Label648"
        Label648.Size = New System.Drawing.Size(133, 13)
        Label648.TabIndex = 3
        Label648.Text = "DI-1 Active LCD Message:"
        '
        'Label650
        '
        Label650.AutoSize = True
        Label650.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label650.Location = New System.Drawing.Point(275, 78)
        Label650.Name = "Label650"
        Label650.Size = New System.Drawing.Size(123, 13)
        Label650.TabIndex = 6
        Label650.Text = "(0 = Disable, 1 = Enable)"
        '
        'Label654
        '
        Label654.AutoSize = True
        Label654.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label654.Location = New System.Drawing.Point(275, 181)
        Label654.Name = "Label654"
        Label654.Size = New System.Drawing.Size(123, 13)
        Label654.TabIndex = 18
        Label654.Text = "(0 = Disable, 1 = Enable)"
        '
        'Label656
        '
        Label656.AutoSize = True
        Label656.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label656.Location = New System.Drawing.Point(275, 130)
        Label656.Name = "Label656"
        Label656.Size = New System.Drawing.Size(222, 13)
        Label656.TabIndex = 16
        Label656.Text = "(Delay when DI2 goes from active to inactive)"
        '
        'Label652
        '
        Label652.AutoSize = True
        Label652.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label652.Location = New System.Drawing.Point(275, 26)
        Label652.Name = "Label652"
        Label652.Size = New System.Drawing.Size(222, 13)
        Label652.TabIndex = 4
        Label652.Text = "(Delay when DI1 goes from active to inactive)"
        '
        'Label651
        '
        Label651.AutoSize = True
        Label651.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label651.Location = New System.Drawing.Point(275, 52)
        Label651.Name = "Label651"
        Label651.Size = New System.Drawing.Size(222, 13)
        Label651.TabIndex = 5
        Label651.Text = "(Delay when DI1 goes from inactive to active)"
        '
        'Label655
        '
        Label655.AutoSize = True
        Label655.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label655.Location = New System.Drawing.Point(275, 155)
        Label655.Name = "Label655"
        Label655.Size = New System.Drawing.Size(222, 13)
        Label655.TabIndex = 17
        Label655.Text = "(Delay when DI2 goes from inactive to active)"
        '
        'tpAVC5_Alarms
        '
        tpAVC5_Alarms.BackColor = System.Drawing.Color.Cornsilk
        tpAVC5_Alarms.Controls.Add(tcAVC5_Alarms)
        tpAVC5_Alarms.Location = New System.Drawing.Point(4, 73)
        tpAVC5_Alarms.Name = "tpAVC5_Alarms"
        tpAVC5_Alarms.Size = New System.Drawing.Size(509, 600)
        tpAVC5_Alarms.TabIndex = 3
        tpAVC5_Alarms.Text = "Setpoint Mode"
        '
        'tcAVC5_Alarms
        '
        tcAVC5_Alarms.Appearance = System.Windows.Forms.TabAppearance.Buttons
        tcAVC5_Alarms.Controls.Add(tpAVC5_cfmAlrm)
        tcAVC5_Alarms.Controls.Add(tpAVC5_devAlrm)
        tcAVC5_Alarms.ImeMode = System.Windows.Forms.ImeMode.NoControl
        tcAVC5_Alarms.Location = New System.Drawing.Point(3, 1)
        tcAVC5_Alarms.Multiline = True
        tcAVC5_Alarms.Name = "tcAVC5_Alarms"
        tcAVC5_Alarms.SelectedIndex = 0
        tcAVC5_Alarms.Size = New System.Drawing.Size(502, 623)
        tcAVC5_Alarms.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        tcAVC5_Alarms.TabIndex = 2
        '
        'tpAVC5_cfmAlrm
        '
        tpAVC5_cfmAlrm.BackColor = System.Drawing.Color.Cornsilk
        tpAVC5_cfmAlrm.Controls.Add(tbAVC5_cfmAlrmStatus)
        tpAVC5_cfmAlrm.Controls.Add(tbAVC5_cfmAlrmEnabled)
        tpAVC5_cfmAlrm.Controls.Add(tbAVC5_cfmAlrmPolarity)
        tpAVC5_cfmAlrm.Controls.Add(tbAVC5_cfmAlrmUpperThreshold)
        tpAVC5_cfmAlrm.Controls.Add(tbAVC5_cfmAlrmLowerThreshold)
        tpAVC5_cfmAlrm.Controls.Add(tbAVC5_cfmAlrmInDelay)
        tpAVC5_cfmAlrm.Controls.Add(tbAVC5_cfmAlrmOutDelay)
        tpAVC5_cfmAlrm.Controls.Add(Label576)
        tpAVC5_cfmAlrm.Controls.Add(Label577)
        tpAVC5_cfmAlrm.Controls.Add(Label578)
        tpAVC5_cfmAlrm.Controls.Add(Label579)
        tpAVC5_cfmAlrm.Controls.Add(Label580)
        tpAVC5_cfmAlrm.Controls.Add(Label581)
        tpAVC5_cfmAlrm.Controls.Add(Label582)
        tpAVC5_cfmAlrm.Controls.Add(Label572)
        tpAVC5_cfmAlrm.Controls.Add(Label573)
        tpAVC5_cfmAlrm.Controls.Add(Label574)
        tpAVC5_cfmAlrm.Controls.Add(Label569)
        tpAVC5_cfmAlrm.Controls.Add(Label570)
        tpAVC5_cfmAlrm.Controls.Add(Label568)
        tpAVC5_cfmAlrm.Controls.Add(Label567)
        tpAVC5_cfmAlrm.Location = New System.Drawing.Point(4, 25)
        tpAVC5_cfmAlrm.Name = "tpAVC5_cfmAlrm"
        tpAVC5_cfmAlrm.Padding = New System.Windows.Forms.Padding(3)
        tpAVC5_cfmAlrm.Size = New System.Drawing.Size(494, 594)
        tpAVC5_cfmAlrm.TabIndex = 9
        tpAVC5_cfmAlrm.Text = "CFM Alarm"
        '
        'tbAVC5_cfmAlrmStatus
        '
        tbAVC5_cfmAlrmStatus.Location = New System.Drawing.Point(162, 171)
        tbAVC5_cfmAlrmStatus.Name = "tbAVC5_cfmAlrmStatus"
        tbAVC5_cfmAlrmStatus.ReadOnly = True
        tbAVC5_cfmAlrmStatus.Size = New System.Drawing.Size(100, 20)
        tbAVC5_cfmAlrmStatus.TabIndex = 22
        tbAVC5_cfmAlrmStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_cfmAlrmEnabled
        '
        tbAVC5_cfmAlrmEnabled.Location = New System.Drawing.Point(162, 145)
        tbAVC5_cfmAlrmEnabled.Name = "tbAVC5_cfmAlrmEnabled"
        tbAVC5_cfmAlrmEnabled.ReadOnly = True
        tbAVC5_cfmAlrmEnabled.Size = New System.Drawing.Size(100, 20)
        tbAVC5_cfmAlrmEnabled.TabIndex = 21
        tbAVC5_cfmAlrmEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_cfmAlrmPolarity
        '
        tbAVC5_cfmAlrmPolarity.Location = New System.Drawing.Point(162, 119)
        tbAVC5_cfmAlrmPolarity.Name = "tbAVC5_cfmAlrmPolarity"
        tbAVC5_cfmAlrmPolarity.ReadOnly = True
        tbAVC5_cfmAlrmPolarity.Size = New System.Drawing.Size(100, 20)
        tbAVC5_cfmAlrmPolarity.TabIndex = 20
        tbAVC5_cfmAlrmPolarity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_cfmAlrmUpperThreshold
        '
        tbAVC5_cfmAlrmUpperThreshold.Location = New System.Drawing.Point(162, 93)
        tbAVC5_cfmAlrmUpperThreshold.Name = "tbAVC5_cfmAlrmUpperThreshold"
        tbAVC5_cfmAlrmUpperThreshold.ReadOnly = True
        tbAVC5_cfmAlrmUpperThreshold.Size = New System.Drawing.Size(100, 20)
        tbAVC5_cfmAlrmUpperThreshold.TabIndex = 19
        tbAVC5_cfmAlrmUpperThreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_cfmAlrmLowerThreshold
        '
        tbAVC5_cfmAlrmLowerThreshold.Location = New System.Drawing.Point(162, 67)
        tbAVC5_cfmAlrmLowerThreshold.Name = "tbAVC5_cfmAlrmLowerThreshold"
        tbAVC5_cfmAlrmLowerThreshold.ReadOnly = True
        tbAVC5_cfmAlrmLowerThreshold.Size = New System.Drawing.Size(100, 20)
        tbAVC5_cfmAlrmLowerThreshold.TabIndex = 18
        tbAVC5_cfmAlrmLowerThreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_cfmAlrmInDelay
        '
        tbAVC5_cfmAlrmInDelay.Location = New System.Drawing.Point(162, 41)
        tbAVC5_cfmAlrmInDelay.Name = "tbAVC5_cfmAlrmInDelay"
        tbAVC5_cfmAlrmInDelay.ReadOnly = True
        tbAVC5_cfmAlrmInDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_cfmAlrmInDelay.TabIndex = 17
        tbAVC5_cfmAlrmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_cfmAlrmOutDelay
        '
        tbAVC5_cfmAlrmOutDelay.Location = New System.Drawing.Point(162, 15)
        tbAVC5_cfmAlrmOutDelay.Name = "tbAVC5_cfmAlrmOutDelay"
        tbAVC5_cfmAlrmOutDelay.ReadOnly = True
        tbAVC5_cfmAlrmOutDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_cfmAlrmOutDelay.TabIndex = 16
        tbAVC5_cfmAlrmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label576
        '
        Label576.AutoSize = True
        Label576.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label576.Location = New System.Drawing.Point(268, 174)
        Label576.Name = "Label576"
        Label576.Size = New System.Drawing.Size(206, 13)
        Label576.TabIndex = 14
        Label576.Text = "(If the controller is currently in alarm status)"
        '
        'Label577
        '
        Label577.AutoSize = True
        Label577.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label577.Location = New System.Drawing.Point(268, 148)
        Label577.Name = "Label577"
        Label577.Size = New System.Drawing.Size(106, 13)
        Label577.TabIndex = 13
        Label577.Text = "(1 if enabled, 0 if not)"
        '
        'Label578
        '
        Label578.AutoSize = True
        Label578.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label578.Location = New System.Drawing.Point(268, 122)
        Label578.Name = "Label578"
        Label578.Size = New System.Drawing.Size(105, 13)
        Label578.TabIndex = 12
        Label578.Text = "(Polarity of the alarm)"
        '
        'Label579
        '
        Label579.AutoSize = True
        Label579.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label579.Location = New System.Drawing.Point(268, 96)
        Label579.Name = "Label579"
        Label579.Size = New System.Drawing.Size(128, 13)
        Label579.TabIndex = 11
        Label579.Text = "(Alarm triggers above this)"
        '
        'Label580
        '
        Label580.AutoSize = True
        Label580.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label580.Location = New System.Drawing.Point(268, 70)
        Label580.Name = "Label580"
        Label580.Size = New System.Drawing.Size(126, 13)
        Label580.TabIndex = 10
        Label580.Text = "(Alarm triggers below this)"
        '
        'Label581
        '
        Label581.AutoSize = True
        Label581.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label581.Location = New System.Drawing.Point(268, 44)
        Label581.Name = "Label581"
        Label581.Size = New System.Drawing.Size(135, 13)
        Label581.TabIndex = 9
        Label581.Text = "(Delay before alarm begins)"
        '
        'Label582
        '
        Label582.AutoSize = True
        Label582.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label582.Location = New System.Drawing.Point(268, 18)
        Label582.Name = "Label582"
        Label582.Size = New System.Drawing.Size(129, 13)
        Label582.TabIndex = 8
        Label582.Text = "(Delay before alarm stops)"
        '
        'Label572
        '
        Label572.AutoSize = True
        Label572.Location = New System.Drawing.Point(87, 174)
        Label572.Name = "Label572"
        Label572.Size = New System.Drawing.Size(69, 13)
        Label572.TabIndex = 6
        Label572.Text = "Alarm Status:"
        '
        'Label573
        '
        Label573.AutoSize = True
        Label573.Location = New System.Drawing.Point(78, 148)
        Label573.Name = "Label573"
        Label573.Size = New System.Drawing.Size(78, 13)
        Label573.TabIndex = 5
        Label573.Text = "Alarm Enabled:"
        '
        'Label574
        '
        Label574.AutoSize = True
        Label574.Location = New System.Drawing.Point(83, 122)
        Label574.Name = "Label574"
        Label574.Size = New System.Drawing.Size(73, 13)
        Label574.TabIndex = 4
        Label574.Text = "Alarm Polarity:"
        '
        'Label569
        '
        Label569.AutoSize = True
        Label569.Location = New System.Drawing.Point(38, 96)
        Label569.Name = "Label569"
        Label569.Size = New System.Drawing.Size(118, 13)
        Label569.TabIndex = 3
        Label569.Text = "Alarm Upper Threshold:"
        '
        'Label570
        '
        Label570.AutoSize = True
        Label570.Location = New System.Drawing.Point(38, 70)
        Label570.Name = "Label570"
        Label570.Size = New System.Drawing.Size(118, 13)
        Label570.TabIndex = 2
        Label570.Text = "Alarm Lower Threshold:"
        '
        'Label568
        '
        Label568.AutoSize = True
        Label568.Location = New System.Drawing.Point(81, 44)
        Label568.Name = "Label568"
        Label568.Size = New System.Drawing.Size(75, 13)
        Label568.TabIndex = 1
        Label568.Text = "Alarm InDelay:"
        '
        'Label567
        '
        Label567.AutoSize = True
        Label567.Location = New System.Drawing.Point(73, 18)
        Label567.Name = "Label567"
        Label567.Size = New System.Drawing.Size(83, 13)
        Label567.TabIndex = 0
        Label567.Text = "Alarm OutDelay:"
        '
        'tpAVC5_devAlrm
        '
        tpAVC5_devAlrm.BackColor = System.Drawing.Color.Cornsilk
        tpAVC5_devAlrm.Controls.Add(Label590)
        tpAVC5_devAlrm.Controls.Add(Label591)
        tpAVC5_devAlrm.Controls.Add(Label592)
        tpAVC5_devAlrm.Controls.Add(Label593)
        tpAVC5_devAlrm.Controls.Add(Label594)
        tpAVC5_devAlrm.Controls.Add(Label595)
        tpAVC5_devAlrm.Controls.Add(Label596)
        tpAVC5_devAlrm.Controls.Add(tbAVC5_devAlrmStatus)
        tpAVC5_devAlrm.Controls.Add(tbAVC5_devAlrmEnabled)
        tpAVC5_devAlrm.Controls.Add(tbAVC5_devAlrmPolarity)
        tpAVC5_devAlrm.Controls.Add(tbAVC5_devAlrmUpperThreshold)
        tpAVC5_devAlrm.Controls.Add(tbAVC5_devAlrmLowerThreshold)
        tpAVC5_devAlrm.Controls.Add(tbAVC5_devAlrmInDelay)
        tpAVC5_devAlrm.Controls.Add(tbAVC5_devAlrmOutDelay)
        tpAVC5_devAlrm.Controls.Add(Label587)
        tpAVC5_devAlrm.Controls.Add(Label586)
        tpAVC5_devAlrm.Controls.Add(Label585)
        tpAVC5_devAlrm.Controls.Add(Label584)
        tpAVC5_devAlrm.Controls.Add(Label583)
        tpAVC5_devAlrm.Controls.Add(Label575)
        tpAVC5_devAlrm.Controls.Add(Label571)
        tpAVC5_devAlrm.Location = New System.Drawing.Point(4, 25)
        tpAVC5_devAlrm.Name = "tpAVC5_devAlrm"
        tpAVC5_devAlrm.Padding = New System.Windows.Forms.Padding(3)
        tpAVC5_devAlrm.Size = New System.Drawing.Size(494, 594)
        tpAVC5_devAlrm.TabIndex = 5
        tpAVC5_devAlrm.Text = "Deviation Alarm"
        '
        'Label590
        '
        Label590.AutoSize = True
        Label590.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label590.Location = New System.Drawing.Point(268, 174)
        Label590.Name = "Label590"
        Label590.Size = New System.Drawing.Size(206, 13)
        Label590.TabIndex = 29
        Label590.Text = "(If the controller is currently in alarm status)"
        '
        'Label591
        '
        Label591.AutoSize = True
        Label591.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label591.Location = New System.Drawing.Point(268, 148)
        Label591.Name = "Label591"
        Label591.Size = New System.Drawing.Size(106, 13)
        Label591.TabIndex = 28
        Label591.Text = "(1 if enabled, 0 if not)"
        '
        'Label592
        '
        Label592.AutoSize = True
        Label592.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label592.Location = New System.Drawing.Point(268, 122)
        Label592.Name = "Label592"
        Label592.Size = New System.Drawing.Size(105, 13)
        Label592.TabIndex = 27
        Label592.Text = "(Polarity of the alarm)"
        '
        'Label593
        '
        Label593.AutoSize = True
        Label593.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label593.Location = New System.Drawing.Point(268, 96)
        Label593.Name = "Label593"
        Label593.Size = New System.Drawing.Size(128, 13)
        Label593.TabIndex = 26
        Label593.Text = "(Alarm triggers above this)"
        '
        'Label594
        '
        Label594.AutoSize = True
        Label594.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label594.Location = New System.Drawing.Point(268, 70)
        Label594.Name = "Label594"
        Label594.Size = New System.Drawing.Size(126, 13)
        Label594.TabIndex = 25
        Label594.Text = "(Alarm triggers below this)"
        '
        'Label595
        '
        Label595.AutoSize = True
        Label595.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label595.Location = New System.Drawing.Point(268, 44)
        Label595.Name = "Label595"
        Label595.Size = New System.Drawing.Size(135, 13)
        Label595.TabIndex = 24
        Label595.Text = "(Delay before alarm begins)"
        '
        'Label596
        '
        Label596.AutoSize = True
        Label596.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label596.Location = New System.Drawing.Point(268, 18)
        Label596.Name = "Label596"
        Label596.Size = New System.Drawing.Size(129, 13)
        Label596.TabIndex = 23
        Label596.Text = "(Delay before alarm stops)"
        '
        'tbAVC5_devAlrmStatus
        '
        tbAVC5_devAlrmStatus.Location = New System.Drawing.Point(162, 171)
        tbAVC5_devAlrmStatus.Name = "tbAVC5_devAlrmStatus"
        tbAVC5_devAlrmStatus.ReadOnly = True
        tbAVC5_devAlrmStatus.Size = New System.Drawing.Size(100, 20)
        tbAVC5_devAlrmStatus.TabIndex = 22
        tbAVC5_devAlrmStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_devAlrmEnabled
        '
        tbAVC5_devAlrmEnabled.Location = New System.Drawing.Point(162, 145)
        tbAVC5_devAlrmEnabled.Name = "tbAVC5_devAlrmEnabled"
        tbAVC5_devAlrmEnabled.ReadOnly = True
        tbAVC5_devAlrmEnabled.Size = New System.Drawing.Size(100, 20)
        tbAVC5_devAlrmEnabled.TabIndex = 21
        tbAVC5_devAlrmEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_devAlrmPolarity
        '
        tbAVC5_devAlrmPolarity.Location = New System.Drawing.Point(162, 119)
        tbAVC5_devAlrmPolarity.Name = "tbAVC5_devAlrmPolarity"
        tbAVC5_devAlrmPolarity.ReadOnly = True
        tbAVC5_devAlrmPolarity.Size = New System.Drawing.Size(100, 20)
        tbAVC5_devAlrmPolarity.TabIndex = 20
        tbAVC5_devAlrmPolarity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_devAlrmUpperThreshold
        '
        tbAVC5_devAlrmUpperThreshold.Location = New System.Drawing.Point(162, 93)
        tbAVC5_devAlrmUpperThreshold.Name = "tbAVC5_devAlrmUpperThreshold"
        tbAVC5_devAlrmUpperThreshold.ReadOnly = True
        tbAVC5_devAlrmUpperThreshold.Size = New System.Drawing.Size(100, 20)
        tbAVC5_devAlrmUpperThreshold.TabIndex = 19
        tbAVC5_devAlrmUpperThreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_devAlrmLowerThreshold
        '
        tbAVC5_devAlrmLowerThreshold.Location = New System.Drawing.Point(162, 67)
        tbAVC5_devAlrmLowerThreshold.Name = "tbAVC5_devAlrmLowerThreshold"
        tbAVC5_devAlrmLowerThreshold.ReadOnly = True
        tbAVC5_devAlrmLowerThreshold.Size = New System.Drawing.Size(100, 20)
        tbAVC5_devAlrmLowerThreshold.TabIndex = 18
        tbAVC5_devAlrmLowerThreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_devAlrmInDelay
        '
        tbAVC5_devAlrmInDelay.Location = New System.Drawing.Point(162, 41)
        tbAVC5_devAlrmInDelay.Name = "tbAVC5_devAlrmInDelay"
        tbAVC5_devAlrmInDelay.ReadOnly = True
        tbAVC5_devAlrmInDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_devAlrmInDelay.TabIndex = 17
        tbAVC5_devAlrmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_devAlrmOutDelay
        '
        tbAVC5_devAlrmOutDelay.Location = New System.Drawing.Point(162, 15)
        tbAVC5_devAlrmOutDelay.Name = "tbAVC5_devAlrmOutDelay"
        tbAVC5_devAlrmOutDelay.ReadOnly = True
        tbAVC5_devAlrmOutDelay.Size = New System.Drawing.Size(100, 20)
        tbAVC5_devAlrmOutDelay.TabIndex = 16
        tbAVC5_devAlrmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label587
        '
        Label587.AutoSize = True
        Label587.Location = New System.Drawing.Point(87, 174)
        Label587.Name = "Label587"
        Label587.Size = New System.Drawing.Size(69, 13)
        Label587.TabIndex = 6
        Label587.Text = "Alarm Status:"
        '
        'Label586
        '
        Label586.AutoSize = True
        Label586.Location = New System.Drawing.Point(78, 148)
        Label586.Name = "Label586"
        Label586.Size = New System.Drawing.Size(78, 13)
        Label586.TabIndex = 5
        Label586.Text = "Alarm Enabled:"
        '
        'Label585
        '
        Label585.AutoSize = True
        Label585.Location = New System.Drawing.Point(83, 122)
        Label585.Name = "Label585"
        Label585.Size = New System.Drawing.Size(73, 13)
        Label585.TabIndex = 4
        Label585.Text = "Alarm Polarity:"
        '
        'Label584
        '
        Label584.AutoSize = True
        Label584.Location = New System.Drawing.Point(38, 96)
        Label584.Name = "Label584"
        Label584.Size = New System.Drawing.Size(118, 13)
        Label584.TabIndex = 3
        Label584.Text = "Alarm Upper Threshold:"
        '
        'Label583
        '
        Label583.AutoSize = True
        Label583.Location = New System.Drawing.Point(38, 70)
        Label583.Name = "Label583"
        Label583.Size = New System.Drawing.Size(118, 13)
        Label583.TabIndex = 2
        Label583.Text = "Alarm Lower Threshold:"
        '
        'Label575
        '
        Label575.AutoSize = True
        Label575.Location = New System.Drawing.Point(81, 44)
        Label575.Name = "Label575"
        Label575.Size = New System.Drawing.Size(75, 13)
        Label575.TabIndex = 1
        Label575.Text = "Alarm InDelay:"
        '
        'Label571
        '
        Label571.AutoSize = True
        Label571.Location = New System.Drawing.Point(73, 18)
        Label571.Name = "Label571"
        Label571.Size = New System.Drawing.Size(83, 13)
        Label571.TabIndex = 0
        Label571.Text = "Alarm OutDelay:"
        '
        'tpAVC5_LFEC
        '
        tpAVC5_LFEC.BackColor = System.Drawing.Color.Cornsilk
        tpAVC5_LFEC.Controls.Add(Label736)
        tpAVC5_LFEC.Controls.Add(Label737)
        tpAVC5_LFEC.Controls.Add(Label738)
        tpAVC5_LFEC.Controls.Add(Label739)
        tpAVC5_LFEC.Controls.Add(tbAVC5_MinFreq3_4)
        tpAVC5_LFEC.Controls.Add(tbAVC5_MinFreq1_2)
        tpAVC5_LFEC.Controls.Add(tbAVC5_Hi_LoCutoffRatio3_4)
        tpAVC5_LFEC.Controls.Add(tbAVC5_Hi_LoCutoffRatio1_2)
        tpAVC5_LFEC.Controls.Add(Label694)
        tpAVC5_LFEC.Controls.Add(Label635)
        tpAVC5_LFEC.Controls.Add(Label636)
        tpAVC5_LFEC.Controls.Add(Label634)
        tpAVC5_LFEC.Controls.Add(Label527)
        tpAVC5_LFEC.Controls.Add(Label526)
        tpAVC5_LFEC.Controls.Add(Label525)
        tpAVC5_LFEC.Controls.Add(Label524)
        tpAVC5_LFEC.Controls.Add(Label523)
        tpAVC5_LFEC.Controls.Add(Label522)
        tpAVC5_LFEC.Controls.Add(Label521)
        tpAVC5_LFEC.Controls.Add(Label531)
        tpAVC5_LFEC.Controls.Add(Label532)
        tpAVC5_LFEC.Controls.Add(Label528)
        tpAVC5_LFEC.Controls.Add(Label529)
        tpAVC5_LFEC.Controls.Add(Label530)
        tpAVC5_LFEC.Controls.Add(Label533)
        tpAVC5_LFEC.Controls.Add(Label534)

    End Sub

End Class
