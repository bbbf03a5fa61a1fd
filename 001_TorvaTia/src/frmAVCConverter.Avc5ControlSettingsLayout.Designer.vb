Partial Class frmAVCConverter
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.Label711.Location = New System.Drawing.Point(52, 538)
        Me.Label711.Name = "Label711"
        Me.Label711.Size = New System.Drawing.Size(111, 13)
        Me.Label711.TabIndex = 120
        Me.Label711.Text = "FTune F At Filter Max:"
        '
        'Label712
        '
        Me.Label712.AutoSize = True
        Me.Label712.Location = New System.Drawing.Point(74, 512)
        Me.Label712.Name = "Label712"
        Me.Label712.Size = New System.Drawing.Size(89, 13)
        Me.Label712.TabIndex = 119
        Me.Label712.Text = "FTune Filter Max:"
        '
        'Label740
        '
        Me.Label740.AutoSize = True
        Me.Label740.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label740.Location = New System.Drawing.Point(275, 486)
        Me.Label740.Name = "Label740"
        Me.Label740.Size = New System.Drawing.Size(91, 13)
        Me.Label740.TabIndex = 118
        Me.Label740.Text = "(Area of the Duct)"
        '
        'tbAVC5_DuctArea
        '
        Me.tbAVC5_DuctArea.Location = New System.Drawing.Point(169, 483)
        Me.tbAVC5_DuctArea.Name = "tbAVC5_DuctArea"
        Me.tbAVC5_DuctArea.ReadOnly = True
        Me.tbAVC5_DuctArea.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_DuctArea.TabIndex = 117
        Me.tbAVC5_DuctArea.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label633
        '
        Me.Label633.AutoSize = True
        Me.Label633.Location = New System.Drawing.Point(105, 486)
        Me.Label633.Name = "Label633"
        Me.Label633.Size = New System.Drawing.Size(58, 13)
        Me.Label633.TabIndex = 116
        Me.Label633.Text = "Duct Area:"
        '
        'Label728
        '
        Me.Label728.AutoSize = True
        Me.Label728.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label728.Location = New System.Drawing.Point(275, 460)
        Me.Label728.Name = "Label728"
        Me.Label728.Size = New System.Drawing.Size(142, 13)
        Me.Label728.TabIndex = 115
        Me.Label728.Text = "(Face Velocity Second Filter)"
        '
        'Label729
        '
        Me.Label729.AutoSize = True
        Me.Label729.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label729.Location = New System.Drawing.Point(275, 434)
        Me.Label729.Name = "Label729"
        Me.Label729.Size = New System.Drawing.Size(145, 13)
        Me.Label729.TabIndex = 114
        Me.Label729.Text = "(Analog Out Open Area Filter)"
        '
        'Label730
        '
        Me.Label730.AutoSize = True
        Me.Label730.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label730.Location = New System.Drawing.Point(275, 408)
        Me.Label730.Name = "Label730"
        Me.Label730.Size = New System.Drawing.Size(116, 13)
        Me.Label730.TabIndex = 113
        Me.Label730.Text = "(Face Open Area Filter)"
        '
        'Label731
        '
        Me.Label731.AutoSize = True
        Me.Label731.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label731.Location = New System.Drawing.Point(275, 382)
        Me.Label731.Name = "Label731"
        Me.Label731.Size = New System.Drawing.Size(158, 13)
        Me.Label731.TabIndex = 112
        Me.Label731.Text = "(Analog Out Face Velocity Filter)"
        '
        'Label732
        '
        Me.Label732.AutoSize = True
        Me.Label732.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label732.Location = New System.Drawing.Point(275, 356)
        Me.Label732.Name = "Label732"
        Me.Label732.Size = New System.Drawing.Size(102, 13)
        Me.Label732.TabIndex = 111
        Me.Label732.Text = "(Face Velocity Filter)"
        '
        'Label733
        '
        Me.Label733.AutoSize = True
        Me.Label733.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label733.Location = New System.Drawing.Point(275, 330)
        Me.Label733.Name = "Label733"
        Me.Label733.Size = New System.Drawing.Size(100, 13)
        Me.Label733.TabIndex = 110
        Me.Label733.Text = "(Analog Out 1 Filter)"
        '
        'Label734
        '
        Me.Label734.AutoSize = True
        Me.Label734.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label734.Location = New System.Drawing.Point(275, 304)
        Me.Label734.Name = "Label734"
        Me.Label734.Size = New System.Drawing.Size(60, 13)
        Me.Label734.TabIndex = 109
        Me.Label734.Text = "(CFM Filter)"
        '
        'Label735
        '
        Me.Label735.AutoSize = True
        Me.Label735.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label735.Location = New System.Drawing.Point(275, 278)
        Me.Label735.Name = "Label735"
        Me.Label735.Size = New System.Drawing.Size(68, 13)
        Me.Label735.TabIndex = 108
        Me.Label735.Text = "(Flow Factor)"
        '
        'tbAVC5_DisplayedFvSecondFilter
        '
        Me.tbAVC5_DisplayedFvSecondFilter.Location = New System.Drawing.Point(169, 457)
        Me.tbAVC5_DisplayedFvSecondFilter.Name = "tbAVC5_DisplayedFvSecondFilter"
        Me.tbAVC5_DisplayedFvSecondFilter.ReadOnly = True
        Me.tbAVC5_DisplayedFvSecondFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_DisplayedFvSecondFilter.TabIndex = 107
        Me.tbAVC5_DisplayedFvSecondFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_AoFaceOpenAreaFilter
        '
        Me.tbAVC5_AoFaceOpenAreaFilter.Location = New System.Drawing.Point(169, 431)
        Me.tbAVC5_AoFaceOpenAreaFilter.Name = "tbAVC5_AoFaceOpenAreaFilter"
        Me.tbAVC5_AoFaceOpenAreaFilter.ReadOnly = True
        Me.tbAVC5_AoFaceOpenAreaFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_AoFaceOpenAreaFilter.TabIndex = 106
        Me.tbAVC5_AoFaceOpenAreaFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_DisplayedFaceOpenAreaFilter
        '
        Me.tbAVC5_DisplayedFaceOpenAreaFilter.Location = New System.Drawing.Point(169, 405)
        Me.tbAVC5_DisplayedFaceOpenAreaFilter.Name = "tbAVC5_DisplayedFaceOpenAreaFilter"
        Me.tbAVC5_DisplayedFaceOpenAreaFilter.ReadOnly = True
        Me.tbAVC5_DisplayedFaceOpenAreaFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_DisplayedFaceOpenAreaFilter.TabIndex = 105
        Me.tbAVC5_DisplayedFaceOpenAreaFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_AOFvFilter
        '
        Me.tbAVC5_AOFvFilter.Location = New System.Drawing.Point(169, 379)
        Me.tbAVC5_AOFvFilter.Name = "tbAVC5_AOFvFilter"
        Me.tbAVC5_AOFvFilter.ReadOnly = True
        Me.tbAVC5_AOFvFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_AOFvFilter.TabIndex = 104
        Me.tbAVC5_AOFvFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_DisplayedFvFilter
        '
        Me.tbAVC5_DisplayedFvFilter.Location = New System.Drawing.Point(169, 353)
        Me.tbAVC5_DisplayedFvFilter.Name = "tbAVC5_DisplayedFvFilter"
        Me.tbAVC5_DisplayedFvFilter.ReadOnly = True
        Me.tbAVC5_DisplayedFvFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_DisplayedFvFilter.TabIndex = 103
        Me.tbAVC5_DisplayedFvFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_AoCfmFilter
        '
        Me.tbAVC5_AoCfmFilter.Location = New System.Drawing.Point(169, 327)
        Me.tbAVC5_AoCfmFilter.Name = "tbAVC5_AoCfmFilter"
        Me.tbAVC5_AoCfmFilter.ReadOnly = True
        Me.tbAVC5_AoCfmFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_AoCfmFilter.TabIndex = 102
        Me.tbAVC5_AoCfmFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_DisplayedCfmFilter
        '
        Me.tbAVC5_DisplayedCfmFilter.Location = New System.Drawing.Point(169, 301)
        Me.tbAVC5_DisplayedCfmFilter.Name = "tbAVC5_DisplayedCfmFilter"
        Me.tbAVC5_DisplayedCfmFilter.ReadOnly = True
        Me.tbAVC5_DisplayedCfmFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_DisplayedCfmFilter.TabIndex = 101
        Me.tbAVC5_DisplayedCfmFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_flFactor
        '
        Me.tbAVC5_flFactor.Location = New System.Drawing.Point(169, 275)
        Me.tbAVC5_flFactor.Name = "tbAVC5_flFactor"
        Me.tbAVC5_flFactor.ReadOnly = True
        Me.tbAVC5_flFactor.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_flFactor.TabIndex = 100
        Me.tbAVC5_flFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label698
        '
        Me.Label698.AutoSize = True
        Me.Label698.Location = New System.Drawing.Point(26, 460)
        Me.Label698.Name = "Label698"
        Me.Label698.Size = New System.Drawing.Size(137, 13)
        Me.Label698.TabIndex = 99
        Me.Label698.Text = "Displayed FV Second Filter:"
        '
        'Label699
        '
        Me.Label699.AutoSize = True
        Me.Label699.Location = New System.Drawing.Point(32, 434)
        Me.Label699.Name = "Label699"
        Me.Label699.Size = New System.Drawing.Size(131, 13)
        Me.Label699.TabIndex = 98
        Me.Label699.Text = "AO Face Open Area Filter:"
        '
        'Label700
        '
        Me.Label700.AutoSize = True
        Me.Label700.Location = New System.Drawing.Point(1, 409)
        Me.Label700.Name = "Label700"
        Me.Label700.Size = New System.Drawing.Size(162, 13)
        Me.Label700.TabIndex = 97
        Me.Label700.Text = "Displayed Face Open Area Filter:"
        '
        'Label701
        '
        Me.Label701.AutoSize = True
        Me.Label701.Location = New System.Drawing.Point(97, 382)
        Me.Label701.Name = "Label701"
        Me.Label701.Size = New System.Drawing.Size(66, 13)
        Me.Label701.TabIndex = 96
        Me.Label701.Text = "AO FV Filter:"
        '
        'Label702
        '
        Me.Label702.AutoSize = True
        Me.Label702.Location = New System.Drawing.Point(66, 356)
        Me.Label702.Name = "Label702"
        Me.Label702.Size = New System.Drawing.Size(97, 13)
        Me.Label702.TabIndex = 95
        Me.Label702.Text = "Displayed FV Filter:"
        '
        'Label691
        '
        Me.Label691.AutoSize = True
        Me.Label691.Location = New System.Drawing.Point(107, 330)
        Me.Label691.Name = "Label691"
        Me.Label691.Size = New System.Drawing.Size(56, 13)
        Me.Label691.TabIndex = 94
        Me.Label691.Text = "AO1 Filter:"
        '
        'Label692
        '
        Me.Label692.AutoSize = True
        Me.Label692.Location = New System.Drawing.Point(57, 305)
        Me.Label692.Name = "Label692"
        Me.Label692.Size = New System.Drawing.Size(106, 13)
        Me.Label692.TabIndex = 93
        Me.Label692.Text = "Displayed CFM Filter:"
        '
        'Label693
        '
        Me.Label693.AutoSize = True
        Me.Label693.Location = New System.Drawing.Point(98, 278)
        Me.Label693.Name = "Label693"
        Me.Label693.Size = New System.Drawing.Size(65, 13)
        Me.Label693.TabIndex = 92
        Me.Label693.Text = "Flow Factor:"
        '
        'Label721
        '
        Me.Label721.AutoSize = True
        Me.Label721.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label721.Location = New System.Drawing.Point(275, 252)
        Me.Label721.Name = "Label721"
        Me.Label721.Size = New System.Drawing.Size(112, 13)
        Me.Label721.TabIndex = 91
        Me.Label721.Text = "(FL Pid Minimum Flow)"
        '
        'tbAVC5_flPid_MinFlow
        '
        Me.tbAVC5_flPid_MinFlow.Location = New System.Drawing.Point(169, 249)
        Me.tbAVC5_flPid_MinFlow.Name = "tbAVC5_flPid_MinFlow"
        Me.tbAVC5_flPid_MinFlow.ReadOnly = True
        Me.tbAVC5_flPid_MinFlow.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_flPid_MinFlow.TabIndex = 90
        Me.tbAVC5_flPid_MinFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label714
        '
        Me.Label714.AutoSize = True
        Me.Label714.Location = New System.Drawing.Point(57, 252)
        Me.Label714.Name = "Label714"
        Me.Label714.Size = New System.Drawing.Size(106, 13)
        Me.Label714.TabIndex = 89
        Me.Label714.Text = "FLPid Minimum Flow:"
        '
        'Label723
        '
        Me.Label723.AutoSize = True
        Me.Label723.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label723.Location = New System.Drawing.Point(275, 200)
        Me.Label723.Name = "Label723"
        Me.Label723.Size = New System.Drawing.Size(97, 13)
        Me.Label723.TabIndex = 87
        Me.Label723.Text = "(FL Pid DeadBand)"
        '
        'Label724
        '
        Me.Label724.AutoSize = True
        Me.Label724.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label724.Location = New System.Drawing.Point(275, 174)
        Me.Label724.Name = "Label724"
        Me.Label724.Size = New System.Drawing.Size(76, 13)
        Me.Label724.TabIndex = 86
        Me.Label724.Text = "(FL Pid Action)"
        '
        'Label725
        '
        Me.Label725.AutoSize = True
        Me.Label725.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label725.Location = New System.Drawing.Point(275, 148)
        Me.Label725.Name = "Label725"
        Me.Label725.Size = New System.Drawing.Size(54, 13)
        Me.Label725.TabIndex = 85
        Me.Label725.Text = "(FL Pid D)"
        '
        'Label726
        '
        Me.Label726.AutoSize = True
        Me.Label726.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label726.Location = New System.Drawing.Point(275, 122)
        Me.Label726.Name = "Label726"
        Me.Label726.Size = New System.Drawing.Size(49, 13)
        Me.Label726.TabIndex = 84
        Me.Label726.Text = "(FL Pid I)"
        '
        'Label727
        '
        Me.Label727.AutoSize = True
        Me.Label727.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label727.Location = New System.Drawing.Point(275, 96)
        Me.Label727.Name = "Label727"
        Me.Label727.Size = New System.Drawing.Size(53, 13)
        Me.Label727.TabIndex = 83
        Me.Label727.Text = "(FL Pid P)"
        '
        'tbAVC5_flPid_DeadBand
        '
        Me.tbAVC5_flPid_DeadBand.Location = New System.Drawing.Point(169, 197)
        Me.tbAVC5_flPid_DeadBand.Name = "tbAVC5_flPid_DeadBand"
        Me.tbAVC5_flPid_DeadBand.ReadOnly = True
        Me.tbAVC5_flPid_DeadBand.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_flPid_DeadBand.TabIndex = 81
        Me.tbAVC5_flPid_DeadBand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_flPid_Action
        '
        Me.tbAVC5_flPid_Action.Location = New System.Drawing.Point(169, 171)
        Me.tbAVC5_flPid_Action.Name = "tbAVC5_flPid_Action"
        Me.tbAVC5_flPid_Action.ReadOnly = True
        Me.tbAVC5_flPid_Action.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_flPid_Action.TabIndex = 80
        Me.tbAVC5_flPid_Action.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_flPid_D
        '
        Me.tbAVC5_flPid_D.Location = New System.Drawing.Point(169, 145)
        Me.tbAVC5_flPid_D.Name = "tbAVC5_flPid_D"
        Me.tbAVC5_flPid_D.ReadOnly = True
        Me.tbAVC5_flPid_D.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_flPid_D.TabIndex = 79
        Me.tbAVC5_flPid_D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_flPid_I
        '
        Me.tbAVC5_flPid_I.Location = New System.Drawing.Point(169, 119)
        Me.tbAVC5_flPid_I.Name = "tbAVC5_flPid_I"
        Me.tbAVC5_flPid_I.ReadOnly = True
        Me.tbAVC5_flPid_I.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_flPid_I.TabIndex = 78
        Me.tbAVC5_flPid_I.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_flPid_P
        '
        Me.tbAVC5_flPid_P.Location = New System.Drawing.Point(169, 93)
        Me.tbAVC5_flPid_P.Name = "tbAVC5_flPid_P"
        Me.tbAVC5_flPid_P.ReadOnly = True
        Me.tbAVC5_flPid_P.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_flPid_P.TabIndex = 77
        Me.tbAVC5_flPid_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label716
        '
        Me.Label716.AutoSize = True
        Me.Label716.Location = New System.Drawing.Point(72, 200)
        Me.Label716.Name = "Label716"
        Me.Label716.Size = New System.Drawing.Size(91, 13)
        Me.Label716.TabIndex = 75
        Me.Label716.Text = "FLPid DeadBand:"
        '
        'Label718
        '
        Me.Label718.AutoSize = True
        Me.Label718.Location = New System.Drawing.Point(93, 174)
        Me.Label718.Name = "Label718"
        Me.Label718.Size = New System.Drawing.Size(70, 13)
        Me.Label718.TabIndex = 74
        Me.Label718.Text = "FLPid Action:"
        '
        'Label695
        '
        Me.Label695.AutoSize = True
        Me.Label695.Location = New System.Drawing.Point(115, 148)
        Me.Label695.Name = "Label695"
        Me.Label695.Size = New System.Drawing.Size(48, 13)
        Me.Label695.TabIndex = 73
        Me.Label695.Text = "FLPid D:"
        '
        'Label696
        '
        Me.Label696.AutoSize = True
        Me.Label696.Location = New System.Drawing.Point(120, 122)
        Me.Label696.Name = "Label696"
        Me.Label696.Size = New System.Drawing.Size(43, 13)
        Me.Label696.TabIndex = 72
        Me.Label696.Text = "FLPid I:"
        '
        'Label697
        '
        Me.Label697.AutoSize = True
        Me.Label697.Location = New System.Drawing.Point(116, 96)
        Me.Label697.Name = "Label697"
        Me.Label697.Size = New System.Drawing.Size(47, 13)
        Me.Label697.TabIndex = 71
        Me.Label697.Text = "FLPid P:"
        '
        'Label1493
        '
        Me.Label1493.AutoSize = True
        Me.Label1493.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1493.Location = New System.Drawing.Point(275, 70)
        Me.Label1493.Name = "Label1493"
        Me.Label1493.Size = New System.Drawing.Size(189, 13)
        Me.Label1493.TabIndex = 8
        Me.Label1493.Text = "(Number of Times Flash was written to)"
        '
        'tbAVC5_FlashCount
        '
        Me.tbAVC5_FlashCount.Location = New System.Drawing.Point(169, 67)
        Me.tbAVC5_FlashCount.Name = "tbAVC5_FlashCount"
        Me.tbAVC5_FlashCount.ReadOnly = True
        Me.tbAVC5_FlashCount.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_FlashCount.TabIndex = 7
        Me.tbAVC5_FlashCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1503
        '
        Me.Label1503.AutoSize = True
        Me.Label1503.Location = New System.Drawing.Point(95, 70)
        Me.Label1503.Name = "Label1503"
        Me.Label1503.Size = New System.Drawing.Size(68, 13)
        Me.Label1503.TabIndex = 6
        Me.Label1503.Text = "Flash Writes:"
        '
        'Label764
        '
        Me.Label764.AutoSize = True
        Me.Label764.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label764.Location = New System.Drawing.Point(275, 41)
        Me.Label764.Name = "Label764"
        Me.Label764.Size = New System.Drawing.Size(200, 26)
        Me.Label764.TabIndex = 2
        Me.Label764.Text = "[0 = Analog Input 1, 1 = Digital Input 1/2," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 3 = FH Mode, 4 = Hibernate Mode" & _
            "]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'tbAVC5_avSet1_Mode
        '
        Me.tbAVC5_avSet1_Mode.Location = New System.Drawing.Point(169, 41)
        Me.tbAVC5_avSet1_Mode.Name = "tbAVC5_avSet1_Mode"
        Me.tbAVC5_avSet1_Mode.ReadOnly = True
        Me.tbAVC5_avSet1_Mode.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_avSet1_Mode.TabIndex = 1
        Me.tbAVC5_avSet1_Mode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label763
        '
        Me.Label763.AutoSize = True
        Me.Label763.Location = New System.Drawing.Point(92, 44)
        Me.Label763.Name = "Label763"
        Me.Label763.Size = New System.Drawing.Size(71, 13)
        Me.Label763.TabIndex = 0
        Me.Label763.Text = "Airflow Mode:"
        '
        'tpAVC5_EPI
        '
        Me.tpAVC5_EPI.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC5_EPI.Controls.Add(Me.tbAVC5_KpCalFilter)
        Me.tpAVC5_EPI.Controls.Add(Me.tbAVC5_KpCalHighIntegral)
        Me.tpAVC5_EPI.Controls.Add(Me.tbAVC5_KpCalHighDp)
        Me.tpAVC5_EPI.Controls.Add(Me.tbAVC5_KpCalLowIntegral)
        Me.tpAVC5_EPI.Controls.Add(Me.tbAVC5_KpCalLowDp)
        Me.tpAVC5_EPI.Controls.Add(Me.tbAVC5_KiCalFilter)
        Me.tpAVC5_EPI.Controls.Add(Me.tbAVC5_KiCalHighIntegral)
        Me.tpAVC5_EPI.Controls.Add(Me.tbAVC5_KiCalHighDp)
        Me.tpAVC5_EPI.Controls.Add(Me.tbAVC5_KiCalLowIntegral)
        Me.tpAVC5_EPI.Controls.Add(Me.tbAVC5_KiCalLowDp)
        Me.tpAVC5_EPI.Controls.Add(Me.Label671)
        Me.tpAVC5_EPI.Controls.Add(Me.Label672)
        Me.tpAVC5_EPI.Controls.Add(Me.Label673)
        Me.tpAVC5_EPI.Controls.Add(Me.Label674)
        Me.tpAVC5_EPI.Controls.Add(Me.Label675)
        Me.tpAVC5_EPI.Controls.Add(Me.Label676)
        Me.tpAVC5_EPI.Controls.Add(Me.Label677)
        Me.tpAVC5_EPI.Controls.Add(Me.Label678)
        Me.tpAVC5_EPI.Controls.Add(Me.Label679)
        Me.tpAVC5_EPI.Controls.Add(Me.Label680)
        Me.tpAVC5_EPI.Controls.Add(Me.Label670)
        Me.tpAVC5_EPI.Controls.Add(Me.Label669)
        Me.tpAVC5_EPI.Controls.Add(Me.Label668)
        Me.tpAVC5_EPI.Controls.Add(Me.Label667)
        Me.tpAVC5_EPI.Controls.Add(Me.Label666)
        Me.tpAVC5_EPI.Controls.Add(Me.Label665)
        Me.tpAVC5_EPI.Controls.Add(Me.Label664)
        Me.tpAVC5_EPI.Controls.Add(Me.Label663)
        Me.tpAVC5_EPI.Controls.Add(Me.Label662)
        Me.tpAVC5_EPI.Controls.Add(Me.Label661)
        Me.tpAVC5_EPI.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC5_EPI.Name = "tpAVC5_EPI"
        Me.tpAVC5_EPI.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC5_EPI.Size = New System.Drawing.Size(509, 600)
        Me.tpAVC5_EPI.TabIndex = 14
        Me.tpAVC5_EPI.Text = "EPI"
        '
        'tbAVC5_KpCalFilter
        '
        Me.tbAVC5_KpCalFilter.Location = New System.Drawing.Point(169, 257)
        Me.tbAVC5_KpCalFilter.Name = "tbAVC5_KpCalFilter"
        Me.tbAVC5_KpCalFilter.ReadOnly = True
        Me.tbAVC5_KpCalFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_KpCalFilter.TabIndex = 59
        Me.tbAVC5_KpCalFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_KpCalHighIntegral
        '
        Me.tbAVC5_KpCalHighIntegral.Location = New System.Drawing.Point(169, 231)
        Me.tbAVC5_KpCalHighIntegral.Name = "tbAVC5_KpCalHighIntegral"
        Me.tbAVC5_KpCalHighIntegral.ReadOnly = True
        Me.tbAVC5_KpCalHighIntegral.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_KpCalHighIntegral.TabIndex = 58
        Me.tbAVC5_KpCalHighIntegral.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_KpCalHighDp
        '
        Me.tbAVC5_KpCalHighDp.Location = New System.Drawing.Point(169, 205)
        Me.tbAVC5_KpCalHighDp.Name = "tbAVC5_KpCalHighDp"
        Me.tbAVC5_KpCalHighDp.ReadOnly = True
        Me.tbAVC5_KpCalHighDp.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_KpCalHighDp.TabIndex = 57
        Me.tbAVC5_KpCalHighDp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_KpCalLowIntegral
        '
        Me.tbAVC5_KpCalLowIntegral.Location = New System.Drawing.Point(169, 179)
        Me.tbAVC5_KpCalLowIntegral.Name = "tbAVC5_KpCalLowIntegral"
        Me.tbAVC5_KpCalLowIntegral.ReadOnly = True
        Me.tbAVC5_KpCalLowIntegral.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_KpCalLowIntegral.TabIndex = 56
        Me.tbAVC5_KpCalLowIntegral.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_KpCalLowDp
        '
        Me.tbAVC5_KpCalLowDp.Location = New System.Drawing.Point(169, 153)
        Me.tbAVC5_KpCalLowDp.Name = "tbAVC5_KpCalLowDp"
        Me.tbAVC5_KpCalLowDp.ReadOnly = True
        Me.tbAVC5_KpCalLowDp.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_KpCalLowDp.TabIndex = 55
        Me.tbAVC5_KpCalLowDp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_KiCalFilter
        '
        Me.tbAVC5_KiCalFilter.Location = New System.Drawing.Point(169, 127)
        Me.tbAVC5_KiCalFilter.Name = "tbAVC5_KiCalFilter"
        Me.tbAVC5_KiCalFilter.ReadOnly = True
        Me.tbAVC5_KiCalFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_KiCalFilter.TabIndex = 54
        Me.tbAVC5_KiCalFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_KiCalHighIntegral
        '
        Me.tbAVC5_KiCalHighIntegral.Location = New System.Drawing.Point(169, 101)
        Me.tbAVC5_KiCalHighIntegral.Name = "tbAVC5_KiCalHighIntegral"
        Me.tbAVC5_KiCalHighIntegral.ReadOnly = True
        Me.tbAVC5_KiCalHighIntegral.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_KiCalHighIntegral.TabIndex = 53
        Me.tbAVC5_KiCalHighIntegral.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_KiCalHighDp
        '
        Me.tbAVC5_KiCalHighDp.Location = New System.Drawing.Point(169, 75)
        Me.tbAVC5_KiCalHighDp.Name = "tbAVC5_KiCalHighDp"
        Me.tbAVC5_KiCalHighDp.ReadOnly = True
        Me.tbAVC5_KiCalHighDp.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_KiCalHighDp.TabIndex = 52
        Me.tbAVC5_KiCalHighDp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_KiCalLowIntegral
        '
        Me.tbAVC5_KiCalLowIntegral.Location = New System.Drawing.Point(169, 49)
        Me.tbAVC5_KiCalLowIntegral.Name = "tbAVC5_KiCalLowIntegral"
        Me.tbAVC5_KiCalLowIntegral.ReadOnly = True
        Me.tbAVC5_KiCalLowIntegral.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_KiCalLowIntegral.TabIndex = 51
        Me.tbAVC5_KiCalLowIntegral.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_KiCalLowDp
        '
        Me.tbAVC5_KiCalLowDp.Location = New System.Drawing.Point(169, 23)
        Me.tbAVC5_KiCalLowDp.Name = "tbAVC5_KiCalLowDp"
        Me.tbAVC5_KiCalLowDp.ReadOnly = True
        Me.tbAVC5_KiCalLowDp.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_KiCalLowDp.TabIndex = 50
        Me.tbAVC5_KiCalLowDp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label671
        '
        Me.Label671.AutoSize = True
        Me.Label671.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label671.Location = New System.Drawing.Point(275, 260)
        Me.Label671.Name = "Label671"
        Me.Label671.Size = New System.Drawing.Size(66, 13)
        Me.Label671.TabIndex = 49
        Me.Label671.Text = "(Kp Cal filter)"
        '
        'Label672
        '
        Me.Label672.AutoSize = True
        Me.Label672.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label672.Location = New System.Drawing.Point(275, 234)
        Me.Label672.Name = "Label672"
        Me.Label672.Size = New System.Drawing.Size(107, 13)
        Me.Label672.TabIndex = 48
        Me.Label672.Text = "(Kp Cal High Integral)"
        '
        'Label673
        '
        Me.Label673.AutoSize = True
        Me.Label673.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label673.Location = New System.Drawing.Point(275, 208)
        Me.Label673.Name = "Label673"
        Me.Label673.Size = New System.Drawing.Size(86, 13)
        Me.Label673.TabIndex = 47
        Me.Label673.Text = "(Kp Cal High Dp)"
        '
        'Label674
        '
        Me.Label674.AutoSize = True
        Me.Label674.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label674.Location = New System.Drawing.Point(275, 182)
        Me.Label674.Name = "Label674"
        Me.Label674.Size = New System.Drawing.Size(105, 13)
        Me.Label674.TabIndex = 46
        Me.Label674.Text = "(Kp Cal Low Integral)"
        '
        'Label675
        '
        Me.Label675.AutoSize = True
        Me.Label675.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label675.Location = New System.Drawing.Point(275, 156)
        Me.Label675.Name = "Label675"
        Me.Label675.Size = New System.Drawing.Size(84, 13)
        Me.Label675.TabIndex = 45
        Me.Label675.Text = "(Kp Cal Low Dp)"
        '
        'Label676
        '
        Me.Label676.AutoSize = True
        Me.Label676.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label676.Location = New System.Drawing.Point(275, 130)
        Me.Label676.Name = "Label676"
        Me.Label676.Size = New System.Drawing.Size(65, 13)
        Me.Label676.TabIndex = 44
        Me.Label676.Text = "(Ki Cal Filter)"
        '
        'Label677
        '
        Me.Label677.AutoSize = True
        Me.Label677.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label677.Location = New System.Drawing.Point(275, 104)
        Me.Label677.Name = "Label677"
        Me.Label677.Size = New System.Drawing.Size(103, 13)
        Me.Label677.TabIndex = 43
        Me.Label677.Text = "(Ki Cal High Integral)"
        '
        'Label678
        '
        Me.Label678.AutoSize = True
        Me.Label678.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label678.Location = New System.Drawing.Point(275, 78)
        Me.Label678.Name = "Label678"
        Me.Label678.Size = New System.Drawing.Size(82, 13)
        Me.Label678.TabIndex = 42
        Me.Label678.Text = "(Ki Cal High Dp)"
        '
        'Label679
        '
        Me.Label679.AutoSize = True
        Me.Label679.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label679.Location = New System.Drawing.Point(275, 52)
        Me.Label679.Name = "Label679"
        Me.Label679.Size = New System.Drawing.Size(101, 13)
        Me.Label679.TabIndex = 41
        Me.Label679.Text = "(Ki Cal Low Integral)"
        '
        'Label680
        '
        Me.Label680.AutoSize = True
        Me.Label680.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label680.Location = New System.Drawing.Point(275, 26)
        Me.Label680.Name = "Label680"
        Me.Label680.Size = New System.Drawing.Size(80, 13)
        Me.Label680.TabIndex = 40
        Me.Label680.Text = "(Ki Cal Low Dp)"
        '
        'Label670
        '
        Me.Label670.AutoSize = True
        Me.Label670.Location = New System.Drawing.Point(97, 260)
        Me.Label670.Name = "Label670"
        Me.Label670.Size = New System.Drawing.Size(66, 13)
        Me.Label670.TabIndex = 39
        Me.Label670.Text = "Kp Cal Filter:"
        '
        'Label669
        '
        Me.Label669.AutoSize = True
        Me.Label669.Location = New System.Drawing.Point(59, 234)
        Me.Label669.Name = "Label669"
        Me.Label669.Size = New System.Drawing.Size(104, 13)
        Me.Label669.TabIndex = 38
        Me.Label669.Text = "Kp Cal High Integral:"
        '
        'Label668
        '
        Me.Label668.AutoSize = True
        Me.Label668.Location = New System.Drawing.Point(80, 208)
        Me.Label668.Name = "Label668"
        Me.Label668.Size = New System.Drawing.Size(83, 13)
        Me.Label668.TabIndex = 37
        Me.Label668.Text = "Kp Cal High Dp:"
        '
        'Label667
        '
        Me.Label667.AutoSize = True
        Me.Label667.Location = New System.Drawing.Point(61, 182)
        Me.Label667.Name = "Label667"
        Me.Label667.Size = New System.Drawing.Size(102, 13)
        Me.Label667.TabIndex = 36
        Me.Label667.Text = "Kp Cal Low Integral:"
        '
        'Label666
        '
        Me.Label666.AutoSize = True
        Me.Label666.Location = New System.Drawing.Point(82, 156)
        Me.Label666.Name = "Label666"
        Me.Label666.Size = New System.Drawing.Size(81, 13)
        Me.Label666.TabIndex = 35
        Me.Label666.Text = "Kp Cal Low Dp:"
        '
        'Label665
        '
        Me.Label665.AutoSize = True
        Me.Label665.Location = New System.Drawing.Point(101, 130)
        Me.Label665.Name = "Label665"
        Me.Label665.Size = New System.Drawing.Size(62, 13)
        Me.Label665.TabIndex = 34
        Me.Label665.Text = "Ki Cal Filter:"
        '
        'Label664
        '
        Me.Label664.AutoSize = True
        Me.Label664.Location = New System.Drawing.Point(63, 104)
        Me.Label664.Name = "Label664"
        Me.Label664.Size = New System.Drawing.Size(100, 13)
        Me.Label664.TabIndex = 33
        Me.Label664.Text = "Ki Cal High Integral:"
        '
        'Label663
        '
        Me.Label663.AutoSize = True
        Me.Label663.Location = New System.Drawing.Point(84, 78)
        Me.Label663.Name = "Label663"
        Me.Label663.Size = New System.Drawing.Size(79, 13)
        Me.Label663.TabIndex = 32
        Me.Label663.Text = "Ki Cal High Dp:"
        '
        'Label662
        '
        Me.Label662.AutoSize = True
        Me.Label662.Location = New System.Drawing.Point(65, 52)
        Me.Label662.Name = "Label662"
        Me.Label662.Size = New System.Drawing.Size(98, 13)
        Me.Label662.TabIndex = 31
        Me.Label662.Text = "Ki Cal Low Integral:"
        '
        'Label661
        '
        Me.Label661.AutoSize = True
        Me.Label661.Location = New System.Drawing.Point(86, 26)
        Me.Label661.Name = "Label661"
        Me.Label661.Size = New System.Drawing.Size(77, 13)
        Me.Label661.TabIndex = 30
        Me.Label661.Text = "Ki Cal Low Dp:"
        '
        'tpAVC5_FHPurge
        '
        Me.tpAVC5_FHPurge.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC5_FHPurge.Controls.Add(Me.tbAVC5_purgeCfgPurgeActive)
        Me.tpAVC5_FHPurge.Controls.Add(Me.tbAVC5_purgeCfgPurgeCfm)
        Me.tpAVC5_FHPurge.Controls.Add(Me.tbAVC5_purgeCfgPurgeAct)
        Me.tpAVC5_FHPurge.Controls.Add(Me.tbAVC5_purgeCfgHowPurge)
        Me.tpAVC5_FHPurge.Controls.Add(Me.Label769)
        Me.tpAVC5_FHPurge.Controls.Add(Me.Label770)
        Me.tpAVC5_FHPurge.Controls.Add(Me.Label771)
        Me.tpAVC5_FHPurge.Controls.Add(Me.Label772)
        Me.tpAVC5_FHPurge.Controls.Add(Me.Label767)
        Me.tpAVC5_FHPurge.Controls.Add(Me.Label768)
        Me.tpAVC5_FHPurge.Controls.Add(Me.Label766)
        Me.tpAVC5_FHPurge.Controls.Add(Me.Label765)
        Me.tpAVC5_FHPurge.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC5_FHPurge.Name = "tpAVC5_FHPurge"
        Me.tpAVC5_FHPurge.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC5_FHPurge.Size = New System.Drawing.Size(509, 600)
        Me.tpAVC5_FHPurge.TabIndex = 12
        Me.tpAVC5_FHPurge.Text = "Hood Purge"
        '
        'tbAVC5_purgeCfgPurgeActive
        '
        Me.tbAVC5_purgeCfgPurgeActive.Location = New System.Drawing.Point(170, 99)
        Me.tbAVC5_purgeCfgPurgeActive.Name = "tbAVC5_purgeCfgPurgeActive"
        Me.tbAVC5_purgeCfgPurgeActive.ReadOnly = True
        Me.tbAVC5_purgeCfgPurgeActive.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_purgeCfgPurgeActive.TabIndex = 11
        Me.tbAVC5_purgeCfgPurgeActive.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_purgeCfgPurgeCfm
        '
        Me.tbAVC5_purgeCfgPurgeCfm.Location = New System.Drawing.Point(169, 73)
        Me.tbAVC5_purgeCfgPurgeCfm.Name = "tbAVC5_purgeCfgPurgeCfm"
        Me.tbAVC5_purgeCfgPurgeCfm.ReadOnly = True
        Me.tbAVC5_purgeCfgPurgeCfm.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_purgeCfgPurgeCfm.TabIndex = 10
        Me.tbAVC5_purgeCfgPurgeCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_purgeCfgPurgeAct
        '
        Me.tbAVC5_purgeCfgPurgeAct.Location = New System.Drawing.Point(169, 47)
        Me.tbAVC5_purgeCfgPurgeAct.Name = "tbAVC5_purgeCfgPurgeAct"
        Me.tbAVC5_purgeCfgPurgeAct.ReadOnly = True
        Me.tbAVC5_purgeCfgPurgeAct.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_purgeCfgPurgeAct.TabIndex = 9
        Me.tbAVC5_purgeCfgPurgeAct.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_purgeCfgHowPurge
        '
        Me.tbAVC5_purgeCfgHowPurge.Location = New System.Drawing.Point(169, 23)
        Me.tbAVC5_purgeCfgHowPurge.Name = "tbAVC5_purgeCfgHowPurge"
        Me.tbAVC5_purgeCfgHowPurge.ReadOnly = True
        Me.tbAVC5_purgeCfgHowPurge.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_purgeCfgHowPurge.TabIndex = 8
        Me.tbAVC5_purgeCfgHowPurge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label769
        '
        Me.Label769.AutoSize = True
        Me.Label769.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label769.Location = New System.Drawing.Point(276, 102)
        Me.Label769.Name = "Label769"
        Me.Label769.Size = New System.Drawing.Size(74, 13)
        Me.Label769.TabIndex = 7
        Me.Label769.Text = "(Purge Active)"
        '
        'Label770
        '
        Me.Label770.AutoSize = True
        Me.Label770.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label770.Location = New System.Drawing.Point(275, 76)
        Me.Label770.Name = "Label770"
        Me.Label770.Size = New System.Drawing.Size(66, 13)
        Me.Label770.TabIndex = 6
        Me.Label770.Text = "(Purge CFM)"
        '
        'Label771
        '
        Me.Label771.AutoSize = True
        Me.Label771.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label771.Location = New System.Drawing.Point(275, 50)
        Me.Label771.Name = "Label771"
        Me.Label771.Size = New System.Drawing.Size(60, 13)
        Me.Label771.TabIndex = 5
        Me.Label771.Text = "(Purge Act)"
        '
        'Label772
        '
        Me.Label772.AutoSize = True
        Me.Label772.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label772.Location = New System.Drawing.Point(275, 26)
        Me.Label772.Name = "Label772"
        Me.Label772.Size = New System.Drawing.Size(66, 13)
        Me.Label772.TabIndex = 4
        Me.Label772.Text = "(How Purge)"
        '
        'Label767
        '
        Me.Label767.AutoSize = True
        Me.Label767.Location = New System.Drawing.Point(93, 102)
        Me.Label767.Name = "Label767"
        Me.Label767.Size = New System.Drawing.Size(71, 13)
        Me.Label767.TabIndex = 3
        Me.Label767.Text = "Purge Active:"
        '
        'Label768
        '
        Me.Label768.AutoSize = True
        Me.Label768.Location = New System.Drawing.Point(101, 76)
        Me.Label768.Name = "Label768"
        Me.Label768.Size = New System.Drawing.Size(63, 13)
        Me.Label768.TabIndex = 2
        Me.Label768.Text = "Purge CFM:"
        '
        'Label766
        '
        Me.Label766.AutoSize = True
        Me.Label766.Location = New System.Drawing.Point(106, 50)
        Me.Label766.Name = "Label766"
        Me.Label766.Size = New System.Drawing.Size(57, 13)
        Me.Label766.TabIndex = 1
        Me.Label766.Text = "Purge Act:"
        '
        'Label765
        '
        Me.Label765.AutoSize = True
        Me.Label765.Location = New System.Drawing.Point(101, 26)
        Me.Label765.Name = "Label765"
        Me.Label765.Size = New System.Drawing.Size(63, 13)
        Me.Label765.TabIndex = 0
        Me.Label765.Text = "How Purge:"
        '
        'tpAVC5_sashDef
        '
        Me.tpAVC5_sashDef.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC5_sashDef.Controls.Add(Me.lblAVC5_MaxHorzSashHeightUnits)
        Me.tpAVC5_sashDef.Controls.Add(Me.lblAVC5_MaxHorzSashWidthUnits)
        Me.tpAVC5_sashDef.Controls.Add(Me.lblAVC5_BypassSlotHeightUnits)
        Me.tpAVC5_sashDef.Controls.Add(Me.lblAVC5_AirfoilSlotHeightUnits)
        Me.tpAVC5_sashDef.Controls.Add(Me.lblAVC5_MaxVertSashHeightUnits)
        Me.tpAVC5_sashDef.Controls.Add(Me.lblAVC5_MaxVertSashWidthUnits)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label795)
        Me.tpAVC5_sashDef.Controls.Add(Me.tbAVC5_avSet3_oosVolCtrlStpt)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label796)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label793)
        Me.tpAVC5_sashDef.Controls.Add(Me.tbAVC5_avSet2_oosMinSashPercent)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label794)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label51)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label496)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label497)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label498)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label499)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label500)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label501)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label502)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label503)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label504)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label505)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label506)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label507)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label508)
        Me.tpAVC5_sashDef.Controls.Add(Me.tbAVC5_sashDefMinHorzOpenRaw)
        Me.tpAVC5_sashDef.Controls.Add(Me.tbAVC5_sashDefMaxHorzOpenRaw)
        Me.tpAVC5_sashDef.Controls.Add(Me.tbAVC5_sashDefMinVertOpenRaw)
        Me.tpAVC5_sashDef.Controls.Add(Me.tbAVC5_sashDefMaxVertOpenRaw)
        Me.tpAVC5_sashDef.Controls.Add(Me.tbAVC5_sashDefSashSensorFaultEnable)
        Me.tpAVC5_sashDef.Controls.Add(Me.tbAVC5_sashDefFvOpenAreaAdjust)
        Me.tpAVC5_sashDef.Controls.Add(Me.tbAVC5_sashDefSashMode)
        Me.tpAVC5_sashDef.Controls.Add(Me.tbAVC5_sashDefMaxHorzHeightFt)
        Me.tpAVC5_sashDef.Controls.Add(Me.tbAVC5_sashDefMaxHorzWidthFt)
        Me.tpAVC5_sashDef.Controls.Add(Me.tbAVC5_sashDefBypassSlotHeightFt)
        Me.tpAVC5_sashDef.Controls.Add(Me.tbAVC5_sashDefAirFoilSlotHeightFt)
        Me.tpAVC5_sashDef.Controls.Add(Me.tbAVC5_sashDefMaxVertHeightFt)
        Me.tpAVC5_sashDef.Controls.Add(Me.tbAVC5_sashDefMaxVertWidthFt)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label488)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label489)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label490)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label491)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label492)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label481)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label482)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label483)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label484)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label479)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label480)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label478)
        Me.tpAVC5_sashDef.Controls.Add(Me.Label477)
        Me.tpAVC5_sashDef.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC5_sashDef.Name = "tpAVC5_sashDef"
        Me.tpAVC5_sashDef.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC5_sashDef.Size = New System.Drawing.Size(509, 600)
        Me.tpAVC5_sashDef.TabIndex = 4
        Me.tpAVC5_sashDef.Text = "Sashes"
        '
        'lblAVC5_MaxHorzSashHeightUnits
        '
        Me.lblAVC5_MaxHorzSashHeightUnits.AutoSize = True
        Me.lblAVC5_MaxHorzSashHeightUnits.Location = New System.Drawing.Point(275, 171)
        Me.lblAVC5_MaxHorzSashHeightUnits.Name = "lblAVC5_MaxHorzSashHeightUnits"
        Me.lblAVC5_MaxHorzSashHeightUnits.Size = New System.Drawing.Size(18, 13)
        Me.lblAVC5_MaxHorzSashHeightUnits.TabIndex = 56
        Me.lblAVC5_MaxHorzSashHeightUnits.Text = "in."
        '
        'lblAVC5_MaxHorzSashWidthUnits
        '
        Me.lblAVC5_MaxHorzSashWidthUnits.AutoSize = True
        Me.lblAVC5_MaxHorzSashWidthUnits.Location = New System.Drawing.Point(275, 146)
        Me.lblAVC5_MaxHorzSashWidthUnits.Name = "lblAVC5_MaxHorzSashWidthUnits"
        Me.lblAVC5_MaxHorzSashWidthUnits.Size = New System.Drawing.Size(18, 13)
        Me.lblAVC5_MaxHorzSashWidthUnits.TabIndex = 55
        Me.lblAVC5_MaxHorzSashWidthUnits.Text = "in."
        '
        'lblAVC5_BypassSlotHeightUnits
        '
        Me.lblAVC5_BypassSlotHeightUnits.AutoSize = True
        Me.lblAVC5_BypassSlotHeightUnits.Location = New System.Drawing.Point(275, 120)
        Me.lblAVC5_BypassSlotHeightUnits.Name = "lblAVC5_BypassSlotHeightUnits"
        Me.lblAVC5_BypassSlotHeightUnits.Size = New System.Drawing.Size(18, 13)
        Me.lblAVC5_BypassSlotHeightUnits.TabIndex = 54
        Me.lblAVC5_BypassSlotHeightUnits.Text = "in."
        '
    End Sub

End Class
