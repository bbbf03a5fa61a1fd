Partial Class frmAVCViewer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.tpAVC6_aoScale4.Controls.Add(Me.tbAVC6_aoScale4Cal1y)
        Me.tpAVC6_aoScale4.Controls.Add(Me.tbAVC6_aoScale4Cal1x)
        Me.tpAVC6_aoScale4.Controls.Add(Me.tbAVC6_aoScale4FullScaleOutput)
        Me.tpAVC6_aoScale4.Controls.Add(Me.Label1024)
        Me.tpAVC6_aoScale4.Controls.Add(Me.Label1025)
        Me.tpAVC6_aoScale4.Controls.Add(Me.Label1026)
        Me.tpAVC6_aoScale4.Controls.Add(Me.Label1027)
        Me.tpAVC6_aoScale4.Controls.Add(Me.Label1028)
        Me.tpAVC6_aoScale4.Controls.Add(Me.Label1029)
        Me.tpAVC6_aoScale4.Controls.Add(Me.Label1030)
        Me.tpAVC6_aoScale4.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC6_aoScale4.Name = "tpAVC6_aoScale4"
        Me.tpAVC6_aoScale4.Size = New System.Drawing.Size(494, 571)
        Me.tpAVC6_aoScale4.TabIndex = 3
        Me.tpAVC6_aoScale4.Text = "Analog Output 4 Scale"
        '
        'Label1015
        '
        Me.Label1015.AutoSize = True
        Me.Label1015.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1015.Location = New System.Drawing.Point(281, 151)
        Me.Label1015.Name = "Label1015"
        Me.Label1015.Size = New System.Drawing.Size(116, 13)
        Me.Label1015.TabIndex = 246
        Me.Label1015.Text = "(Point 2 - Y Coordinate)"
        '
        'tbAVC6_aoScale4Cal2y
        '
        Me.tbAVC6_aoScale4Cal2y.Location = New System.Drawing.Point(163, 145)
        Me.tbAVC6_aoScale4Cal2y.Name = "tbAVC6_aoScale4Cal2y"
        Me.tbAVC6_aoScale4Cal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale4Cal2y.TabIndex = 245
        Me.tbAVC6_aoScale4Cal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1016
        '
        Me.Label1016.AutoSize = True
        Me.Label1016.Location = New System.Drawing.Point(62, 145)
        Me.Label1016.Name = "Label1016"
        Me.Label1016.Size = New System.Drawing.Size(100, 13)
        Me.Label1016.TabIndex = 244
        Me.Label1016.Text = "Calibration Point 2y:"
        '
        'Label1017
        '
        Me.Label1017.AutoSize = True
        Me.Label1017.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1017.Location = New System.Drawing.Point(281, 18)
        Me.Label1017.Name = "Label1017"
        Me.Label1017.Size = New System.Drawing.Size(52, 13)
        Me.Label1017.TabIndex = 243
        Me.Label1017.Text = "(Channel)"
        '
        'Label1018
        '
        Me.Label1018.AutoSize = True
        Me.Label1018.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1018.Location = New System.Drawing.Point(281, 203)
        Me.Label1018.Name = "Label1018"
        Me.Label1018.Size = New System.Drawing.Size(170, 13)
        Me.Label1018.TabIndex = 242
        Me.Label1018.Text = "(Maximum Bit Value on the Output)"
        '
        'Label1019
        '
        Me.Label1019.AutoSize = True
        Me.Label1019.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1019.Location = New System.Drawing.Point(281, 177)
        Me.Label1019.Name = "Label1019"
        Me.Label1019.Size = New System.Drawing.Size(167, 13)
        Me.Label1019.TabIndex = 241
        Me.Label1019.Text = "(Minimum Bit Value on the Output)"
        '
        'Label1020
        '
        Me.Label1020.AutoSize = True
        Me.Label1020.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1020.Location = New System.Drawing.Point(281, 125)
        Me.Label1020.Name = "Label1020"
        Me.Label1020.Size = New System.Drawing.Size(116, 13)
        Me.Label1020.TabIndex = 240
        Me.Label1020.Text = "(Point 2 - X Coordinate)"
        '
        'Label1021
        '
        Me.Label1021.AutoSize = True
        Me.Label1021.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1021.Location = New System.Drawing.Point(281, 99)
        Me.Label1021.Name = "Label1021"
        Me.Label1021.Size = New System.Drawing.Size(116, 13)
        Me.Label1021.TabIndex = 239
        Me.Label1021.Text = "(Point 1 - Y Coordinate)"
        '
        'Label1022
        '
        Me.Label1022.AutoSize = True
        Me.Label1022.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1022.Location = New System.Drawing.Point(281, 73)
        Me.Label1022.Name = "Label1022"
        Me.Label1022.Size = New System.Drawing.Size(116, 13)
        Me.Label1022.TabIndex = 238
        Me.Label1022.Text = "(Point 1 - X Coordinate)"
        '
        'Label1023
        '
        Me.Label1023.AutoSize = True
        Me.Label1023.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1023.Location = New System.Drawing.Point(281, 44)
        Me.Label1023.Name = "Label1023"
        Me.Label1023.Size = New System.Drawing.Size(130, 13)
        Me.Label1023.TabIndex = 237
        Me.Label1023.Text = "(Analog Output Full Scale)"
        '
        'tbAVC6_aoScale4
        '
        Me.tbAVC6_aoScale4.Location = New System.Drawing.Point(163, 15)
        Me.tbAVC6_aoScale4.Name = "tbAVC6_aoScale4"
        Me.tbAVC6_aoScale4.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale4.TabIndex = 236
        Me.tbAVC6_aoScale4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale4MaxOutput
        '
        Me.tbAVC6_aoScale4MaxOutput.Location = New System.Drawing.Point(163, 197)
        Me.tbAVC6_aoScale4MaxOutput.Name = "tbAVC6_aoScale4MaxOutput"
        Me.tbAVC6_aoScale4MaxOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale4MaxOutput.TabIndex = 235
        Me.tbAVC6_aoScale4MaxOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale4MinOutput
        '
        Me.tbAVC6_aoScale4MinOutput.Location = New System.Drawing.Point(163, 171)
        Me.tbAVC6_aoScale4MinOutput.Name = "tbAVC6_aoScale4MinOutput"
        Me.tbAVC6_aoScale4MinOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale4MinOutput.TabIndex = 234
        Me.tbAVC6_aoScale4MinOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale4Cal2x
        '
        Me.tbAVC6_aoScale4Cal2x.Location = New System.Drawing.Point(163, 119)
        Me.tbAVC6_aoScale4Cal2x.Name = "tbAVC6_aoScale4Cal2x"
        Me.tbAVC6_aoScale4Cal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale4Cal2x.TabIndex = 233
        Me.tbAVC6_aoScale4Cal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale4Cal1y
        '
        Me.tbAVC6_aoScale4Cal1y.Location = New System.Drawing.Point(163, 93)
        Me.tbAVC6_aoScale4Cal1y.Name = "tbAVC6_aoScale4Cal1y"
        Me.tbAVC6_aoScale4Cal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale4Cal1y.TabIndex = 232
        Me.tbAVC6_aoScale4Cal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale4Cal1x
        '
        Me.tbAVC6_aoScale4Cal1x.Location = New System.Drawing.Point(163, 67)
        Me.tbAVC6_aoScale4Cal1x.Name = "tbAVC6_aoScale4Cal1x"
        Me.tbAVC6_aoScale4Cal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale4Cal1x.TabIndex = 231
        Me.tbAVC6_aoScale4Cal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale4FullScaleOutput
        '
        Me.tbAVC6_aoScale4FullScaleOutput.Location = New System.Drawing.Point(163, 41)
        Me.tbAVC6_aoScale4FullScaleOutput.Name = "tbAVC6_aoScale4FullScaleOutput"
        Me.tbAVC6_aoScale4FullScaleOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale4FullScaleOutput.TabIndex = 230
        Me.tbAVC6_aoScale4FullScaleOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1024
        '
        Me.Label1024.AutoSize = True
        Me.Label1024.Location = New System.Drawing.Point(71, 44)
        Me.Label1024.Name = "Label1024"
        Me.Label1024.Size = New System.Drawing.Size(91, 13)
        Me.Label1024.TabIndex = 223
        Me.Label1024.Text = "Full Scale Output:"
        '
        'Label1025
        '
        Me.Label1025.AutoSize = True
        Me.Label1025.Location = New System.Drawing.Point(62, 70)
        Me.Label1025.Name = "Label1025"
        Me.Label1025.Size = New System.Drawing.Size(100, 13)
        Me.Label1025.TabIndex = 224
        Me.Label1025.Text = "Calibration Point 1x:"
        '
        'Label1026
        '
        Me.Label1026.AutoSize = True
        Me.Label1026.Location = New System.Drawing.Point(62, 96)
        Me.Label1026.Name = "Label1026"
        Me.Label1026.Size = New System.Drawing.Size(100, 13)
        Me.Label1026.TabIndex = 225
        Me.Label1026.Text = "Calibration Point 1y:"
        '
        'Label1027
        '
        Me.Label1027.AutoSize = True
        Me.Label1027.Location = New System.Drawing.Point(62, 121)
        Me.Label1027.Name = "Label1027"
        Me.Label1027.Size = New System.Drawing.Size(100, 13)
        Me.Label1027.TabIndex = 226
        Me.Label1027.Text = "Calibration Point 2x:"
        '
        'Label1028
        '
        Me.Label1028.AutoSize = True
        Me.Label1028.Location = New System.Drawing.Point(76, 174)
        Me.Label1028.Name = "Label1028"
        Me.Label1028.Size = New System.Drawing.Size(86, 13)
        Me.Label1028.TabIndex = 227
        Me.Label1028.Text = "Minimum Output:"
        '
        'Label1029
        '
        Me.Label1029.AutoSize = True
        Me.Label1029.Location = New System.Drawing.Point(73, 200)
        Me.Label1029.Name = "Label1029"
        Me.Label1029.Size = New System.Drawing.Size(89, 13)
        Me.Label1029.TabIndex = 228
        Me.Label1029.Text = "Maximum Output:"
        '
        'Label1030
        '
        Me.Label1030.AutoSize = True
        Me.Label1030.Location = New System.Drawing.Point(45, 18)
        Me.Label1030.Name = "Label1030"
        Me.Label1030.Size = New System.Drawing.Size(117, 13)
        Me.Label1030.TabIndex = 229
        Me.Label1030.Text = "Analog Output 4 Scale:"
        '
        'tpAVC6_aoCfg1
        '
        Me.tpAVC6_aoCfg1.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_aoCfg1.Controls.Add(Me.Label1031)
        Me.tpAVC6_aoCfg1.Controls.Add(Me.Label1032)
        Me.tpAVC6_aoCfg1.Controls.Add(Me.Label1033)
        Me.tpAVC6_aoCfg1.Controls.Add(Me.Label1034)
        Me.tpAVC6_aoCfg1.Controls.Add(Me.tbAVC6_AoCfg1UserSetting)
        Me.tpAVC6_aoCfg1.Controls.Add(Me.tbAVC6_AoCfg1Mode)
        Me.tpAVC6_aoCfg1.Controls.Add(Me.tbAVC6_AoCfg1Units)
        Me.tpAVC6_aoCfg1.Controls.Add(Me.tbAVC6_AoCfg1)
        Me.tpAVC6_aoCfg1.Controls.Add(Me.Label1035)
        Me.tpAVC6_aoCfg1.Controls.Add(Me.Label1036)
        Me.tpAVC6_aoCfg1.Controls.Add(Me.Label1037)
        Me.tpAVC6_aoCfg1.Controls.Add(Me.Label1038)
        Me.tpAVC6_aoCfg1.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC6_aoCfg1.Name = "tpAVC6_aoCfg1"
        Me.tpAVC6_aoCfg1.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_aoCfg1.Size = New System.Drawing.Size(494, 571)
        Me.tpAVC6_aoCfg1.TabIndex = 4
        Me.tpAVC6_aoCfg1.Text = "Analog Output 1 Configuration"
        '
        'Label1031
        '
        Me.Label1031.AutoSize = True
        Me.Label1031.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1031.Location = New System.Drawing.Point(268, 96)
        Me.Label1031.Name = "Label1031"
        Me.Label1031.Size = New System.Drawing.Size(196, 13)
        Me.Label1031.TabIndex = 12
        Me.Label1031.Text = "(The User Setting for the 1st analog out)"
        '
        'Label1032
        '
        Me.Label1032.AutoSize = True
        Me.Label1032.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1032.Location = New System.Drawing.Point(268, 70)
        Me.Label1032.Name = "Label1032"
        Me.Label1032.Size = New System.Drawing.Size(164, 13)
        Me.Label1032.TabIndex = 11
        Me.Label1032.Text = "(The mode for the 1st analog out)"
        '
        'Label1033
        '
        Me.Label1033.AutoSize = True
        Me.Label1033.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1033.Location = New System.Drawing.Point(268, 44)
        Me.Label1033.Name = "Label1033"
        Me.Label1033.Size = New System.Drawing.Size(160, 13)
        Me.Label1033.TabIndex = 10
        Me.Label1033.Text = "(The units for the 1st analog out)"
        '
        'Label1034
        '
        Me.Label1034.AutoSize = True
        Me.Label1034.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1034.Location = New System.Drawing.Point(268, 18)
        Me.Label1034.Name = "Label1034"
        Me.Label1034.Size = New System.Drawing.Size(52, 13)
        Me.Label1034.TabIndex = 9
        Me.Label1034.Text = "(Channel)"
        '
        'tbAVC6_AoCfg1UserSetting
        '
        Me.tbAVC6_AoCfg1UserSetting.Location = New System.Drawing.Point(162, 93)
        Me.tbAVC6_AoCfg1UserSetting.Name = "tbAVC6_AoCfg1UserSetting"
        Me.tbAVC6_AoCfg1UserSetting.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg1UserSetting.TabIndex = 8
        Me.tbAVC6_AoCfg1UserSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfg1Mode
        '
        Me.tbAVC6_AoCfg1Mode.Location = New System.Drawing.Point(162, 67)
        Me.tbAVC6_AoCfg1Mode.Name = "tbAVC6_AoCfg1Mode"
        Me.tbAVC6_AoCfg1Mode.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg1Mode.TabIndex = 7
        Me.tbAVC6_AoCfg1Mode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfg1Units
        '
        Me.tbAVC6_AoCfg1Units.Location = New System.Drawing.Point(162, 41)
        Me.tbAVC6_AoCfg1Units.Name = "tbAVC6_AoCfg1Units"
        Me.tbAVC6_AoCfg1Units.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg1Units.TabIndex = 6
        Me.tbAVC6_AoCfg1Units.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfg1
        '
        Me.tbAVC6_AoCfg1.Location = New System.Drawing.Point(162, 15)
        Me.tbAVC6_AoCfg1.Name = "tbAVC6_AoCfg1"
        Me.tbAVC6_AoCfg1.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg1.TabIndex = 4
        Me.tbAVC6_AoCfg1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1035
        '
        Me.Label1035.AutoSize = True
        Me.Label1035.Location = New System.Drawing.Point(56, 96)
        Me.Label1035.Name = "Label1035"
        Me.Label1035.Size = New System.Drawing.Size(100, 13)
        Me.Label1035.TabIndex = 3
        Me.Label1035.Text = "AoCfg1UserSetting:"
        '
        'Label1036
        '
        Me.Label1036.AutoSize = True
        Me.Label1036.Location = New System.Drawing.Point(84, 70)
        Me.Label1036.Name = "Label1036"
        Me.Label1036.Size = New System.Drawing.Size(72, 13)
        Me.Label1036.TabIndex = 2
        Me.Label1036.Text = "AoCfg1Mode:"
        '
        'Label1037
        '
        Me.Label1037.AutoSize = True
        Me.Label1037.Location = New System.Drawing.Point(87, 44)
        Me.Label1037.Name = "Label1037"
        Me.Label1037.Size = New System.Drawing.Size(69, 13)
        Me.Label1037.TabIndex = 1
        Me.Label1037.Text = "AoCfg1Units:"
        '
        'Label1038
        '
        Me.Label1038.AutoSize = True
        Me.Label1038.Location = New System.Drawing.Point(75, 18)
        Me.Label1038.Name = "Label1038"
        Me.Label1038.Size = New System.Drawing.Size(81, 13)
        Me.Label1038.TabIndex = 0
        Me.Label1038.Text = "AoCfg Channel:"
        '
        'tpAVC6_aoCfg2
        '
        Me.tpAVC6_aoCfg2.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_aoCfg2.Controls.Add(Me.Label1039)
        Me.tpAVC6_aoCfg2.Controls.Add(Me.Label1040)
        Me.tpAVC6_aoCfg2.Controls.Add(Me.Label1041)
        Me.tpAVC6_aoCfg2.Controls.Add(Me.Label1042)
        Me.tpAVC6_aoCfg2.Controls.Add(Me.tbAVC6_AoCfg2UserSetting)
        Me.tpAVC6_aoCfg2.Controls.Add(Me.tbAVC6_AoCfg2Mode)
        Me.tpAVC6_aoCfg2.Controls.Add(Me.tbAVC6_AoCfg2Units)
        Me.tpAVC6_aoCfg2.Controls.Add(Me.tbAVC6_AoCfg2)
        Me.tpAVC6_aoCfg2.Controls.Add(Me.Label1043)
        Me.tpAVC6_aoCfg2.Controls.Add(Me.Label1044)
        Me.tpAVC6_aoCfg2.Controls.Add(Me.Label1045)
        Me.tpAVC6_aoCfg2.Controls.Add(Me.Label1046)
        Me.tpAVC6_aoCfg2.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC6_aoCfg2.Name = "tpAVC6_aoCfg2"
        Me.tpAVC6_aoCfg2.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_aoCfg2.Size = New System.Drawing.Size(494, 571)
        Me.tpAVC6_aoCfg2.TabIndex = 5
        Me.tpAVC6_aoCfg2.Text = "Analog Output 2 Configuration"
        '
        'Label1039
        '
        Me.Label1039.AutoSize = True
        Me.Label1039.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1039.Location = New System.Drawing.Point(268, 96)
        Me.Label1039.Name = "Label1039"
        Me.Label1039.Size = New System.Drawing.Size(116, 13)
        Me.Label1039.TabIndex = 24
        Me.Label1039.Text = "(AAoCfg2 User Setting)"
        '
        'Label1040
        '
        Me.Label1040.AutoSize = True
        Me.Label1040.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1040.Location = New System.Drawing.Point(268, 70)
        Me.Label1040.Name = "Label1040"
        Me.Label1040.Size = New System.Drawing.Size(78, 13)
        Me.Label1040.TabIndex = 23
        Me.Label1040.Text = "(AoCfg2 Mode)"
        '
        'Label1041
        '
        Me.Label1041.AutoSize = True
        Me.Label1041.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1041.Location = New System.Drawing.Point(268, 44)
        Me.Label1041.Name = "Label1041"
        Me.Label1041.Size = New System.Drawing.Size(75, 13)
        Me.Label1041.TabIndex = 22
        Me.Label1041.Text = "(AoCfg2 Units)"
        '
        'Label1042
        '
        Me.Label1042.AutoSize = True
        Me.Label1042.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1042.Location = New System.Drawing.Point(268, 18)
        Me.Label1042.Name = "Label1042"
        Me.Label1042.Size = New System.Drawing.Size(54, 13)
        Me.Label1042.TabIndex = 21
        Me.Label1042.Text = "(CHannel)"
        '
        'tbAVC6_AoCfg2UserSetting
        '
        Me.tbAVC6_AoCfg2UserSetting.Location = New System.Drawing.Point(162, 93)
        Me.tbAVC6_AoCfg2UserSetting.Name = "tbAVC6_AoCfg2UserSetting"
        Me.tbAVC6_AoCfg2UserSetting.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg2UserSetting.TabIndex = 20
        Me.tbAVC6_AoCfg2UserSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfg2Mode
        '
        Me.tbAVC6_AoCfg2Mode.Location = New System.Drawing.Point(162, 67)
        Me.tbAVC6_AoCfg2Mode.Name = "tbAVC6_AoCfg2Mode"
        Me.tbAVC6_AoCfg2Mode.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg2Mode.TabIndex = 19
        Me.tbAVC6_AoCfg2Mode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfg2Units
        '
        Me.tbAVC6_AoCfg2Units.Location = New System.Drawing.Point(162, 41)
        Me.tbAVC6_AoCfg2Units.Name = "tbAVC6_AoCfg2Units"
        Me.tbAVC6_AoCfg2Units.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg2Units.TabIndex = 18
        Me.tbAVC6_AoCfg2Units.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfg2
        '
        Me.tbAVC6_AoCfg2.Location = New System.Drawing.Point(162, 15)
        Me.tbAVC6_AoCfg2.Name = "tbAVC6_AoCfg2"
        Me.tbAVC6_AoCfg2.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg2.TabIndex = 17
        Me.tbAVC6_AoCfg2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1043
        '
        Me.Label1043.AutoSize = True
        Me.Label1043.Location = New System.Drawing.Point(56, 96)
        Me.Label1043.Name = "Label1043"
        Me.Label1043.Size = New System.Drawing.Size(100, 13)
        Me.Label1043.TabIndex = 16
        Me.Label1043.Text = "AoCfg2UserSetting:"
        '
        'Label1044
        '
        Me.Label1044.AutoSize = True
        Me.Label1044.Location = New System.Drawing.Point(84, 70)
        Me.Label1044.Name = "Label1044"
        Me.Label1044.Size = New System.Drawing.Size(72, 13)
        Me.Label1044.TabIndex = 15
        Me.Label1044.Text = "AoCfg2Mode:"
        '
        'Label1045
        '
        Me.Label1045.AutoSize = True
        Me.Label1045.Location = New System.Drawing.Point(87, 44)
        Me.Label1045.Name = "Label1045"
        Me.Label1045.Size = New System.Drawing.Size(69, 13)
        Me.Label1045.TabIndex = 14
        Me.Label1045.Text = "AoCfg2Units:"
        '
        'Label1046
        '
        Me.Label1046.AutoSize = True
        Me.Label1046.Location = New System.Drawing.Point(111, 18)
        Me.Label1046.Name = "Label1046"
        Me.Label1046.Size = New System.Drawing.Size(45, 13)
        Me.Label1046.TabIndex = 13
        Me.Label1046.Text = "AoCfg2:"
        '
        'tpAVC6_aoCfg3
        '
        Me.tpAVC6_aoCfg3.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_aoCfg3.Controls.Add(Me.Label1047)
        Me.tpAVC6_aoCfg3.Controls.Add(Me.Label1048)
        Me.tpAVC6_aoCfg3.Controls.Add(Me.Label1049)
        Me.tpAVC6_aoCfg3.Controls.Add(Me.Label1050)
        Me.tpAVC6_aoCfg3.Controls.Add(Me.tbAVC6_AoCfg3UserSetting)
        Me.tpAVC6_aoCfg3.Controls.Add(Me.tbAVC6_AoCfg3Mode)
        Me.tpAVC6_aoCfg3.Controls.Add(Me.tbAVC6_AoCfg3Units)
        Me.tpAVC6_aoCfg3.Controls.Add(Me.tbAVC6_AoCfg3)
        Me.tpAVC6_aoCfg3.Controls.Add(Me.Label1051)
        Me.tpAVC6_aoCfg3.Controls.Add(Me.Label1052)
        Me.tpAVC6_aoCfg3.Controls.Add(Me.Label1053)
        Me.tpAVC6_aoCfg3.Controls.Add(Me.Label1054)
        Me.tpAVC6_aoCfg3.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC6_aoCfg3.Name = "tpAVC6_aoCfg3"
        Me.tpAVC6_aoCfg3.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_aoCfg3.Size = New System.Drawing.Size(494, 571)
        Me.tpAVC6_aoCfg3.TabIndex = 6
        Me.tpAVC6_aoCfg3.Text = "Analog Output 3 Configuration"
        '
        'Label1047
        '
        Me.Label1047.AutoSize = True
        Me.Label1047.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1047.Location = New System.Drawing.Point(268, 96)
        Me.Label1047.Name = "Label1047"
        Me.Label1047.Size = New System.Drawing.Size(109, 13)
        Me.Label1047.TabIndex = 24
        Me.Label1047.Text = "(AoCfg3 User Setting)"
        '
        'Label1048
        '
        Me.Label1048.AutoSize = True
        Me.Label1048.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1048.Location = New System.Drawing.Point(268, 70)
        Me.Label1048.Name = "Label1048"
        Me.Label1048.Size = New System.Drawing.Size(72, 13)
        Me.Label1048.TabIndex = 23
        Me.Label1048.Text = "(ACfg3 Mode)"
        '
        'Label1049
        '
        Me.Label1049.AutoSize = True
        Me.Label1049.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1049.Location = New System.Drawing.Point(268, 44)
        Me.Label1049.Name = "Label1049"
        Me.Label1049.Size = New System.Drawing.Size(75, 13)
        Me.Label1049.TabIndex = 22
        Me.Label1049.Text = "(AoCfg3 Units)"
        '
        'Label1050
        '
        Me.Label1050.AutoSize = True
        Me.Label1050.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1050.Location = New System.Drawing.Point(268, 18)
        Me.Label1050.Name = "Label1050"
        Me.Label1050.Size = New System.Drawing.Size(52, 13)
        Me.Label1050.TabIndex = 21
        Me.Label1050.Text = "(Channel)"
        '
        'tbAVC6_AoCfg3UserSetting
        '
        Me.tbAVC6_AoCfg3UserSetting.Location = New System.Drawing.Point(162, 93)
        Me.tbAVC6_AoCfg3UserSetting.Name = "tbAVC6_AoCfg3UserSetting"
        Me.tbAVC6_AoCfg3UserSetting.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg3UserSetting.TabIndex = 20
        Me.tbAVC6_AoCfg3UserSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfg3Mode
        '
        Me.tbAVC6_AoCfg3Mode.Location = New System.Drawing.Point(162, 67)
        Me.tbAVC6_AoCfg3Mode.Name = "tbAVC6_AoCfg3Mode"
        Me.tbAVC6_AoCfg3Mode.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg3Mode.TabIndex = 19
        Me.tbAVC6_AoCfg3Mode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfg3Units
        '
        Me.tbAVC6_AoCfg3Units.Location = New System.Drawing.Point(162, 41)
        Me.tbAVC6_AoCfg3Units.Name = "tbAVC6_AoCfg3Units"
        Me.tbAVC6_AoCfg3Units.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg3Units.TabIndex = 18
        Me.tbAVC6_AoCfg3Units.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfg3
        '
        Me.tbAVC6_AoCfg3.Location = New System.Drawing.Point(162, 15)
        Me.tbAVC6_AoCfg3.Name = "tbAVC6_AoCfg3"
        Me.tbAVC6_AoCfg3.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg3.TabIndex = 17
        Me.tbAVC6_AoCfg3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1051
        '
        Me.Label1051.AutoSize = True
        Me.Label1051.Location = New System.Drawing.Point(56, 96)
        Me.Label1051.Name = "Label1051"
        Me.Label1051.Size = New System.Drawing.Size(100, 13)
        Me.Label1051.TabIndex = 16
        Me.Label1051.Text = "AoCfg3UserSetting:"
        '
        'Label1052
        '
        Me.Label1052.AutoSize = True
        Me.Label1052.Location = New System.Drawing.Point(84, 70)
        Me.Label1052.Name = "Label1052"
        Me.Label1052.Size = New System.Drawing.Size(72, 13)
        Me.Label1052.TabIndex = 15
        Me.Label1052.Text = "AoCfg3Mode:"
        '
        'Label1053
        '
        Me.Label1053.AutoSize = True
        Me.Label1053.Location = New System.Drawing.Point(87, 44)
        Me.Label1053.Name = "Label1053"
        Me.Label1053.Size = New System.Drawing.Size(69, 13)
        Me.Label1053.TabIndex = 14
        Me.Label1053.Text = "AoCfg3Units:"
        '
        'Label1054
        '
        Me.Label1054.AutoSize = True
        Me.Label1054.Location = New System.Drawing.Point(111, 18)
        Me.Label1054.Name = "Label1054"
        Me.Label1054.Size = New System.Drawing.Size(45, 13)
        Me.Label1054.TabIndex = 13
        Me.Label1054.Text = "AoCfg3:"
        '
        'tpAVC6_aoCfg4
        '
        Me.tpAVC6_aoCfg4.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_aoCfg4.Controls.Add(Me.Label1055)
        Me.tpAVC6_aoCfg4.Controls.Add(Me.Label1056)
        Me.tpAVC6_aoCfg4.Controls.Add(Me.Label1057)
        Me.tpAVC6_aoCfg4.Controls.Add(Me.Label1058)
        Me.tpAVC6_aoCfg4.Controls.Add(Me.tbAVC6_AoCfg4UserSetting)
        Me.tpAVC6_aoCfg4.Controls.Add(Me.tbAVC6_AoCfg4Mode)
        Me.tpAVC6_aoCfg4.Controls.Add(Me.tbAVC6_AoCfg4Units)
        Me.tpAVC6_aoCfg4.Controls.Add(Me.tbAVC6_AoCfg4)
        Me.tpAVC6_aoCfg4.Controls.Add(Me.Label1059)
        Me.tpAVC6_aoCfg4.Controls.Add(Me.Label1060)
        Me.tpAVC6_aoCfg4.Controls.Add(Me.Label1061)
        Me.tpAVC6_aoCfg4.Controls.Add(Me.Label1062)
        Me.tpAVC6_aoCfg4.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC6_aoCfg4.Name = "tpAVC6_aoCfg4"
        Me.tpAVC6_aoCfg4.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_aoCfg4.Size = New System.Drawing.Size(494, 571)
        Me.tpAVC6_aoCfg4.TabIndex = 7
        Me.tpAVC6_aoCfg4.Text = "Analog Output 4 Configuration"
        '
        'Label1055
        '
        Me.Label1055.AutoSize = True
        Me.Label1055.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1055.Location = New System.Drawing.Point(268, 96)
        Me.Label1055.Name = "Label1055"
        Me.Label1055.Size = New System.Drawing.Size(112, 13)
        Me.Label1055.TabIndex = 24
        Me.Label1055.Text = "(AoCfg 4 User Setting)"
        '
        'Label1056
        '
        Me.Label1056.AutoSize = True
        Me.Label1056.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1056.Location = New System.Drawing.Point(268, 70)
        Me.Label1056.Name = "Label1056"
        Me.Label1056.Size = New System.Drawing.Size(81, 13)
        Me.Label1056.TabIndex = 23
        Me.Label1056.Text = "(AoCfg 4 Mode)"
        '
        'Label1057
        '
        Me.Label1057.AutoSize = True
        Me.Label1057.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1057.Location = New System.Drawing.Point(268, 44)
        Me.Label1057.Name = "Label1057"
        Me.Label1057.Size = New System.Drawing.Size(78, 13)
        Me.Label1057.TabIndex = 22
        Me.Label1057.Text = "(AoCfg 4 Units)"
        '
        'Label1058
        '
        Me.Label1058.AutoSize = True
        Me.Label1058.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1058.Location = New System.Drawing.Point(268, 18)
        Me.Label1058.Name = "Label1058"
        Me.Label1058.Size = New System.Drawing.Size(52, 13)
        Me.Label1058.TabIndex = 21
        Me.Label1058.Text = "(Channel)"
        '
        'tbAVC6_AoCfg4UserSetting
        '
        Me.tbAVC6_AoCfg4UserSetting.Location = New System.Drawing.Point(162, 93)
        Me.tbAVC6_AoCfg4UserSetting.Name = "tbAVC6_AoCfg4UserSetting"
        Me.tbAVC6_AoCfg4UserSetting.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg4UserSetting.TabIndex = 20
        Me.tbAVC6_AoCfg4UserSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfg4Mode
        '
        Me.tbAVC6_AoCfg4Mode.Location = New System.Drawing.Point(162, 67)
        Me.tbAVC6_AoCfg4Mode.Name = "tbAVC6_AoCfg4Mode"
        Me.tbAVC6_AoCfg4Mode.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg4Mode.TabIndex = 19
        Me.tbAVC6_AoCfg4Mode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfg4Units
        '
        Me.tbAVC6_AoCfg4Units.Location = New System.Drawing.Point(162, 41)
        Me.tbAVC6_AoCfg4Units.Name = "tbAVC6_AoCfg4Units"
        Me.tbAVC6_AoCfg4Units.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg4Units.TabIndex = 18
        Me.tbAVC6_AoCfg4Units.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfg4
        '
        Me.tbAVC6_AoCfg4.Location = New System.Drawing.Point(162, 15)
        Me.tbAVC6_AoCfg4.Name = "tbAVC6_AoCfg4"
        Me.tbAVC6_AoCfg4.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg4.TabIndex = 17
        Me.tbAVC6_AoCfg4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1059
        '
        Me.Label1059.AutoSize = True
        Me.Label1059.Location = New System.Drawing.Point(56, 96)
        Me.Label1059.Name = "Label1059"
        Me.Label1059.Size = New System.Drawing.Size(100, 13)
        Me.Label1059.TabIndex = 16
        Me.Label1059.Text = "AoCfg4UserSetting:"
        '
        'Label1060
        '
        Me.Label1060.AutoSize = True
        Me.Label1060.Location = New System.Drawing.Point(84, 70)
        Me.Label1060.Name = "Label1060"
        Me.Label1060.Size = New System.Drawing.Size(72, 13)
        Me.Label1060.TabIndex = 15
        Me.Label1060.Text = "AoCfg4Mode:"
        '
        'Label1061
        '
        Me.Label1061.AutoSize = True
        Me.Label1061.Location = New System.Drawing.Point(87, 44)
        Me.Label1061.Name = "Label1061"
        Me.Label1061.Size = New System.Drawing.Size(69, 13)
        Me.Label1061.TabIndex = 14
        Me.Label1061.Text = "AoCfg4Units:"
        '
        'Label1062
        '
        Me.Label1062.AutoSize = True
        Me.Label1062.Location = New System.Drawing.Point(111, 18)
        Me.Label1062.Name = "Label1062"
        Me.Label1062.Size = New System.Drawing.Size(45, 13)
        Me.Label1062.TabIndex = 13
        Me.Label1062.Text = "AoCfg4:"
        '
        'tpAVC6_DI
        '
        Me.tpAVC6_DI.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_DI.Controls.Add(Me.tbAVC6_cavSet4)
        Me.tpAVC6_DI.Controls.Add(Me.Label1063)
        Me.tpAVC6_DI.Controls.Add(Me.Label1064)
        Me.tpAVC6_DI.Controls.Add(Me.tbAVC6_cavSet3)
        Me.tpAVC6_DI.Controls.Add(Me.Label1065)
        Me.tpAVC6_DI.Controls.Add(Me.Label1066)
        Me.tpAVC6_DI.Controls.Add(Me.tbAVC6_cavSet2)
        Me.tpAVC6_DI.Controls.Add(Me.Label1067)
        Me.tpAVC6_DI.Controls.Add(Me.Label1068)
        Me.tpAVC6_DI.Controls.Add(Me.tbAVC6_cavSet1)
        Me.tpAVC6_DI.Controls.Add(Me.Label1069)
        Me.tpAVC6_DI.Controls.Add(Me.Label1070)
        Me.tpAVC6_DI.Controls.Add(Me.tbAVC6_diCfg1InactiveActiveDelay)
        Me.tpAVC6_DI.Controls.Add(Me.tbAVC6_diCfg0ActiveInactiveDelay)
        Me.tpAVC6_DI.Controls.Add(Me.tbAVC6_diCfg0InactiveActiveDelay)
        Me.tpAVC6_DI.Controls.Add(Me.tbAVC6_diCfg1Enable)
        Me.tpAVC6_DI.Controls.Add(Me.Label1071)
        Me.tpAVC6_DI.Controls.Add(Me.Label1072)
        Me.tpAVC6_DI.Controls.Add(Me.tbAVC6_diCfg0Enable)
        Me.tpAVC6_DI.Controls.Add(Me.tbAVC6_diCfg1LcdMessage)
        Me.tpAVC6_DI.Controls.Add(Me.Label1073)
        Me.tpAVC6_DI.Controls.Add(Me.Label1074)
        Me.tpAVC6_DI.Controls.Add(Me.tbAVC6_diCfg0LcdMessage)
        Me.tpAVC6_DI.Controls.Add(Me.tbAVC6_diCfg1ActiveInactiveDelay)
        Me.tpAVC6_DI.Controls.Add(Me.Label1075)
        Me.tpAVC6_DI.Controls.Add(Me.Label1076)
        Me.tpAVC6_DI.Controls.Add(Me.Label1077)
        Me.tpAVC6_DI.Controls.Add(Me.Label1078)
        Me.tpAVC6_DI.Controls.Add(Me.Label1079)
        Me.tpAVC6_DI.Controls.Add(Me.Label1080)
        Me.tpAVC6_DI.Controls.Add(Me.Label1081)
        Me.tpAVC6_DI.Controls.Add(Me.Label1082)
        Me.tpAVC6_DI.Controls.Add(Me.Label1083)
        Me.tpAVC6_DI.Controls.Add(Me.Label1084)
        Me.tpAVC6_DI.Controls.Add(Me.Label1085)
        Me.tpAVC6_DI.Controls.Add(Me.Label1086)
        Me.tpAVC6_DI.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC6_DI.Name = "tpAVC6_DI"
        Me.tpAVC6_DI.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_DI.Size = New System.Drawing.Size(509, 613)
        Me.tpAVC6_DI.TabIndex = 7
        Me.tpAVC6_DI.Text = "Digital Inputs"
        '
        'tbAVC6_cavSet4
        '
        Me.tbAVC6_cavSet4.Location = New System.Drawing.Point(169, 308)
        Me.tbAVC6_cavSet4.Name = "tbAVC6_cavSet4"
        Me.tbAVC6_cavSet4.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_cavSet4.TabIndex = 35
        Me.tbAVC6_cavSet4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1063
        '
        Me.Label1063.AutoSize = True
        Me.Label1063.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1063.Location = New System.Drawing.Point(275, 311)
        Me.Label1063.Name = "Label1063"
        Me.Label1063.Size = New System.Drawing.Size(159, 13)
        Me.Label1063.TabIndex = 34
        Me.Label1063.Text = "(Constant Air Volume Setpoint 4)"
        '
        'Label1064
        '
        Me.Label1064.AutoSize = True
        Me.Label1064.Location = New System.Drawing.Point(81, 311)
        Me.Label1064.Name = "Label1064"
        Me.Label1064.Size = New System.Drawing.Size(82, 13)
        Me.Label1064.TabIndex = 33
        Me.Label1064.Text = "CAV Setpoint 4:"
        '
        'tbAVC6_cavSet3
        '
        Me.tbAVC6_cavSet3.Location = New System.Drawing.Point(169, 282)
        Me.tbAVC6_cavSet3.Name = "tbAVC6_cavSet3"
        Me.tbAVC6_cavSet3.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_cavSet3.TabIndex = 32
        Me.tbAVC6_cavSet3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1065
        '
        Me.Label1065.AutoSize = True
        Me.Label1065.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1065.Location = New System.Drawing.Point(275, 287)
        Me.Label1065.Name = "Label1065"
        Me.Label1065.Size = New System.Drawing.Size(159, 13)
        Me.Label1065.TabIndex = 31
        Me.Label1065.Text = "(Constant Air Volume Setpoint 3)"
        '
        'Label1066
        '
        Me.Label1066.AutoSize = True
        Me.Label1066.Location = New System.Drawing.Point(81, 285)
        Me.Label1066.Name = "Label1066"
        Me.Label1066.Size = New System.Drawing.Size(82, 13)
        Me.Label1066.TabIndex = 30
        Me.Label1066.Text = "CAV Setpoint 3:"
        '
        'tbAVC6_cavSet2
        '
        Me.tbAVC6_cavSet2.Location = New System.Drawing.Point(169, 256)
        Me.tbAVC6_cavSet2.Name = "tbAVC6_cavSet2"
        Me.tbAVC6_cavSet2.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_cavSet2.TabIndex = 29
        Me.tbAVC6_cavSet2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1067
        '
        Me.Label1067.AutoSize = True
        Me.Label1067.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1067.Location = New System.Drawing.Point(275, 259)
        Me.Label1067.Name = "Label1067"
        Me.Label1067.Size = New System.Drawing.Size(159, 13)
        Me.Label1067.TabIndex = 28
        Me.Label1067.Text = "(Constant Air Volume Setpoint 2)"
        '
        'Label1068
        '
        Me.Label1068.AutoSize = True
        Me.Label1068.Location = New System.Drawing.Point(81, 261)
        Me.Label1068.Name = "Label1068"
        Me.Label1068.Size = New System.Drawing.Size(82, 13)
        Me.Label1068.TabIndex = 27
        Me.Label1068.Text = "CAV Setpoint 2:"
        '
        'tbAVC6_cavSet1
        '
        Me.tbAVC6_cavSet1.Location = New System.Drawing.Point(169, 230)
        Me.tbAVC6_cavSet1.Name = "tbAVC6_cavSet1"
        Me.tbAVC6_cavSet1.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_cavSet1.TabIndex = 26
        Me.tbAVC6_cavSet1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1069
        '
        Me.Label1069.AutoSize = True
        Me.Label1069.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1069.Location = New System.Drawing.Point(275, 233)
        Me.Label1069.Name = "Label1069"
        Me.Label1069.Size = New System.Drawing.Size(159, 13)
        Me.Label1069.TabIndex = 25
        Me.Label1069.Text = "(Constant Air Volume Setpoint 1)"
        '
        'Label1070
        '
        Me.Label1070.AutoSize = True
        Me.Label1070.Location = New System.Drawing.Point(81, 235)
        Me.Label1070.Name = "Label1070"
        Me.Label1070.Size = New System.Drawing.Size(82, 13)
        Me.Label1070.TabIndex = 24
        Me.Label1070.Text = "CAV Setpoint 1:"
        '
        'tbAVC6_diCfg1InactiveActiveDelay
        '
        Me.tbAVC6_diCfg1InactiveActiveDelay.Location = New System.Drawing.Point(169, 152)
        Me.tbAVC6_diCfg1InactiveActiveDelay.Name = "tbAVC6_diCfg1InactiveActiveDelay"
        Me.tbAVC6_diCfg1InactiveActiveDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_diCfg1InactiveActiveDelay.TabIndex = 23
        Me.tbAVC6_diCfg1InactiveActiveDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_diCfg0ActiveInactiveDelay
        '
        Me.tbAVC6_diCfg0ActiveInactiveDelay.Location = New System.Drawing.Point(169, 23)
        Me.tbAVC6_diCfg0ActiveInactiveDelay.Name = "tbAVC6_diCfg0ActiveInactiveDelay"
        Me.tbAVC6_diCfg0ActiveInactiveDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_diCfg0ActiveInactiveDelay.TabIndex = 8
        Me.tbAVC6_diCfg0ActiveInactiveDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_diCfg0InactiveActiveDelay
        '
        Me.tbAVC6_diCfg0InactiveActiveDelay.Location = New System.Drawing.Point(169, 49)
        Me.tbAVC6_diCfg0InactiveActiveDelay.Name = "tbAVC6_diCfg0InactiveActiveDelay"
        Me.tbAVC6_diCfg0InactiveActiveDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_diCfg0InactiveActiveDelay.TabIndex = 11
        Me.tbAVC6_diCfg0InactiveActiveDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_diCfg1Enable
        '
        Me.tbAVC6_diCfg1Enable.Location = New System.Drawing.Point(169, 178)
        Me.tbAVC6_diCfg1Enable.Name = "tbAVC6_diCfg1Enable"
        Me.tbAVC6_diCfg1Enable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_diCfg1Enable.TabIndex = 22
        Me.tbAVC6_diCfg1Enable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1071
        '
        Me.Label1071.AutoSize = True
        Me.Label1071.Location = New System.Drawing.Point(17, 130)
        Me.Label1071.Name = "Label1071"
        Me.Label1071.Size = New System.Drawing.Size(146, 13)
        Me.Label1071.TabIndex = 12
        Me.Label1071.Text = "DI-2 Active -> Inactive Delay:"
        '
        'Label1072
        '
        Me.Label1072.AutoSize = True
        Me.Label1072.Location = New System.Drawing.Point(17, 26)
        Me.Label1072.Name = "Label1072"
        Me.Label1072.Size = New System.Drawing.Size(146, 13)
        Me.Label1072.TabIndex = 0
        Me.Label1072.Text = "DI-1 Active -> Inactive Delay:"
        '
        'tbAVC6_diCfg0Enable
        '
        Me.tbAVC6_diCfg0Enable.Location = New System.Drawing.Point(169, 75)
        Me.tbAVC6_diCfg0Enable.Name = "tbAVC6_diCfg0Enable"
        Me.tbAVC6_diCfg0Enable.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_diCfg0Enable.TabIndex = 10
        Me.tbAVC6_diCfg0Enable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_diCfg1LcdMessage
        '
        Me.tbAVC6_diCfg1LcdMessage.Location = New System.Drawing.Point(169, 204)
        Me.tbAVC6_diCfg1LcdMessage.Name = "tbAVC6_diCfg1LcdMessage"
        Me.tbAVC6_diCfg1LcdMessage.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_diCfg1LcdMessage.TabIndex = 21
        Me.tbAVC6_diCfg1LcdMessage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1073
        '
        Me.Label1073.AutoSize = True
        Me.Label1073.Location = New System.Drawing.Point(17, 155)
        Me.Label1073.Name = "Label1073"
        Me.Label1073.Size = New System.Drawing.Size(146, 13)
        Me.Label1073.TabIndex = 13
        Me.Label1073.Text = "DI-2 Inactive -> Active Delay:"
        '
        'Label1074
        '
        Me.Label1074.AutoSize = True
        Me.Label1074.Location = New System.Drawing.Point(17, 52)
        Me.Label1074.Name = "Label1074"
        Me.Label1074.Size = New System.Drawing.Size(146, 13)
        Me.Label1074.TabIndex = 1
        Me.Label1074.Text = "DI-1 Inactive -> Active Delay:"
        '
        'tbAVC6_diCfg0LcdMessage
        '
        Me.tbAVC6_diCfg0LcdMessage.Location = New System.Drawing.Point(169, 101)
        Me.tbAVC6_diCfg0LcdMessage.Name = "tbAVC6_diCfg0LcdMessage"
        Me.tbAVC6_diCfg0LcdMessage.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_diCfg0LcdMessage.TabIndex = 9
        Me.tbAVC6_diCfg0LcdMessage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_diCfg1ActiveInactiveDelay
        '
        Me.tbAVC6_diCfg1ActiveInactiveDelay.Location = New System.Drawing.Point(169, 127)
        Me.tbAVC6_diCfg1ActiveInactiveDelay.Name = "tbAVC6_diCfg1ActiveInactiveDelay"
        Me.tbAVC6_diCfg1ActiveInactiveDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_diCfg1ActiveInactiveDelay.TabIndex = 20
        Me.tbAVC6_diCfg1ActiveInactiveDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1075
        '
        Me.Label1075.AutoSize = True
        Me.Label1075.Location = New System.Drawing.Point(91, 181)
        Me.Label1075.Name = "Label1075"
        Me.Label1075.Size = New System.Drawing.Size(72, 13)
        Me.Label1075.TabIndex = 14
        Me.Label1075.Text = "DI-2 Enabled:"
        '
        'Label1076
        '
        Me.Label1076.AutoSize = True
        Me.Label1076.Location = New System.Drawing.Point(91, 78)
        Me.Label1076.Name = "Label1076"
        Me.Label1076.Size = New System.Drawing.Size(72, 13)
        Me.Label1076.TabIndex = 2
        Me.Label1076.Text = "DI-1 Enabled:"
        '
        'Label1077
        '
        Me.Label1077.AutoSize = True
        Me.Label1077.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
