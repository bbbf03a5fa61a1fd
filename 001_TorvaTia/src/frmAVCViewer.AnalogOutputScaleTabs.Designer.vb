Partial Class frmAVCViewer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'tbAVC6_aiScale4_SecondaryCal2y
        '
        Me.tbAVC6_aiScale4_SecondaryCal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_SecondaryCal2y.TabIndex = 154
        Me.tbAVC6_aiScale4_SecondaryCal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_SecondaryCal2x
        '
        Me.tbAVC6_aiScale4_SecondaryCal2x.Location = New System.Drawing.Point(162, 354)
        Me.tbAVC6_aiScale4_SecondaryCal2x.Name = "tbAVC6_aiScale4_SecondaryCal2x"
        Me.tbAVC6_aiScale4_SecondaryCal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_SecondaryCal2x.TabIndex = 153
        Me.tbAVC6_aiScale4_SecondaryCal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_SecondaryCal1y
        '
        Me.tbAVC6_aiScale4_SecondaryCal1y.Location = New System.Drawing.Point(162, 328)
        Me.tbAVC6_aiScale4_SecondaryCal1y.Name = "tbAVC6_aiScale4_SecondaryCal1y"
        Me.tbAVC6_aiScale4_SecondaryCal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_SecondaryCal1y.TabIndex = 152
        Me.tbAVC6_aiScale4_SecondaryCal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_TypeP4
        '
        Me.tbAVC6_aiScale4_TypeP4.Location = New System.Drawing.Point(162, 276)
        Me.tbAVC6_aiScale4_TypeP4.Name = "tbAVC6_aiScale4_TypeP4"
        Me.tbAVC6_aiScale4_TypeP4.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_TypeP4.TabIndex = 151
        Me.tbAVC6_aiScale4_TypeP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_TypeP3
        '
        Me.tbAVC6_aiScale4_TypeP3.Location = New System.Drawing.Point(162, 250)
        Me.tbAVC6_aiScale4_TypeP3.Name = "tbAVC6_aiScale4_TypeP3"
        Me.tbAVC6_aiScale4_TypeP3.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_TypeP3.TabIndex = 150
        Me.tbAVC6_aiScale4_TypeP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_TypeP2
        '
        Me.tbAVC6_aiScale4_TypeP2.Location = New System.Drawing.Point(162, 224)
        Me.tbAVC6_aiScale4_TypeP2.Name = "tbAVC6_aiScale4_TypeP2"
        Me.tbAVC6_aiScale4_TypeP2.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_TypeP2.TabIndex = 149
        Me.tbAVC6_aiScale4_TypeP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_TypeP1
        '
        Me.tbAVC6_aiScale4_TypeP1.Location = New System.Drawing.Point(162, 198)
        Me.tbAVC6_aiScale4_TypeP1.Name = "tbAVC6_aiScale4_TypeP1"
        Me.tbAVC6_aiScale4_TypeP1.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_TypeP1.TabIndex = 148
        Me.tbAVC6_aiScale4_TypeP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_Type
        '
        Me.tbAVC6_aiScale4_Type.Location = New System.Drawing.Point(162, 172)
        Me.tbAVC6_aiScale4_Type.Name = "tbAVC6_aiScale4_Type"
        Me.tbAVC6_aiScale4_Type.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_Type.TabIndex = 147
        Me.tbAVC6_aiScale4_Type.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_PrimaryCal2x
        '
        Me.tbAVC6_aiScale4_PrimaryCal2x.Location = New System.Drawing.Point(162, 120)
        Me.tbAVC6_aiScale4_PrimaryCal2x.Name = "tbAVC6_aiScale4_PrimaryCal2x"
        Me.tbAVC6_aiScale4_PrimaryCal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_PrimaryCal2x.TabIndex = 146
        Me.tbAVC6_aiScale4_PrimaryCal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_PrimaryCal1y
        '
        Me.tbAVC6_aiScale4_PrimaryCal1y.Location = New System.Drawing.Point(162, 94)
        Me.tbAVC6_aiScale4_PrimaryCal1y.Name = "tbAVC6_aiScale4_PrimaryCal1y"
        Me.tbAVC6_aiScale4_PrimaryCal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_PrimaryCal1y.TabIndex = 145
        Me.tbAVC6_aiScale4_PrimaryCal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_PrimaryCal1x
        '
        Me.tbAVC6_aiScale4_PrimaryCal1x.Location = New System.Drawing.Point(162, 68)
        Me.tbAVC6_aiScale4_PrimaryCal1x.Name = "tbAVC6_aiScale4_PrimaryCal1x"
        Me.tbAVC6_aiScale4_PrimaryCal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_PrimaryCal1x.TabIndex = 144
        Me.tbAVC6_aiScale4_PrimaryCal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_FullScaleInput
        '
        Me.tbAVC6_aiScale4_FullScaleInput.Location = New System.Drawing.Point(162, 16)
        Me.tbAVC6_aiScale4_FullScaleInput.Name = "tbAVC6_aiScale4_FullScaleInput"
        Me.tbAVC6_aiScale4_FullScaleInput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_FullScaleInput.TabIndex = 143
        Me.tbAVC6_aiScale4_FullScaleInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_SecondaryCal1x
        '
        Me.tbAVC6_aiScale4_SecondaryCal1x.Location = New System.Drawing.Point(162, 302)
        Me.tbAVC6_aiScale4_SecondaryCal1x.Name = "tbAVC6_aiScale4_SecondaryCal1x"
        Me.tbAVC6_aiScale4_SecondaryCal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_SecondaryCal1x.TabIndex = 142
        Me.tbAVC6_aiScale4_SecondaryCal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label952
        '
        Me.Label952.AutoSize = True
        Me.Label952.Location = New System.Drawing.Point(75, 435)
        Me.Label952.Name = "Label952"
        Me.Label952.Size = New System.Drawing.Size(81, 13)
        Me.Label952.TabIndex = 141
        Me.Label952.Text = "Maximum Input:"
        '
        'Label953
        '
        Me.Label953.AutoSize = True
        Me.Label953.Location = New System.Drawing.Point(70, 19)
        Me.Label953.Name = "Label953"
        Me.Label953.Size = New System.Drawing.Size(83, 13)
        Me.Label953.TabIndex = 127
        Me.Label953.Text = "Full Scale Input:"
        '
        'Label954
        '
        Me.Label954.AutoSize = True
        Me.Label954.Location = New System.Drawing.Point(16, 71)
        Me.Label954.Name = "Label954"
        Me.Label954.Size = New System.Drawing.Size(137, 13)
        Me.Label954.TabIndex = 128
        Me.Label954.Text = "Primary Calibration Point 1x:"
        '
        'Label955
        '
        Me.Label955.AutoSize = True
        Me.Label955.Location = New System.Drawing.Point(75, 409)
        Me.Label955.Name = "Label955"
        Me.Label955.Size = New System.Drawing.Size(78, 13)
        Me.Label955.TabIndex = 140
        Me.Label955.Text = "Minimum Input:"
        '
        'Label956
        '
        Me.Label956.AutoSize = True
        Me.Label956.Location = New System.Drawing.Point(16, 97)
        Me.Label956.Name = "Label956"
        Me.Label956.Size = New System.Drawing.Size(137, 13)
        Me.Label956.TabIndex = 129
        Me.Label956.Text = "Primary Calibration Point 1y:"
        '
        'Label957
        '
        Me.Label957.AutoSize = True
        Me.Label957.Location = New System.Drawing.Point(19, 121)
        Me.Label957.Name = "Label957"
        Me.Label957.Size = New System.Drawing.Size(137, 13)
        Me.Label957.TabIndex = 130
        Me.Label957.Text = "Primary Calibration Point 2x:"
        '
        'Label958
        '
        Me.Label958.AutoSize = True
        Me.Label958.Location = New System.Drawing.Point(2, 383)
        Me.Label958.Name = "Label958"
        Me.Label958.Size = New System.Drawing.Size(154, 13)
        Me.Label958.TabIndex = 139
        Me.Label958.Text = "Secondary Calibration Point 2y:"
        '
        'Label959
        '
        Me.Label959.AutoSize = True
        Me.Label959.Location = New System.Drawing.Point(119, 175)
        Me.Label959.Name = "Label959"
        Me.Label959.Size = New System.Drawing.Size(34, 13)
        Me.Label959.TabIndex = 131
        Me.Label959.Text = "Type:"
        '
        'Label960
        '
        Me.Label960.AutoSize = True
        Me.Label960.Location = New System.Drawing.Point(59, 201)
        Me.Label960.Name = "Label960"
        Me.Label960.Size = New System.Drawing.Size(94, 13)
        Me.Label960.TabIndex = 132
        Me.Label960.Text = "Type Parameter 1:"
        '
        'Label961
        '
        Me.Label961.AutoSize = True
        Me.Label961.Location = New System.Drawing.Point(2, 357)
        Me.Label961.Name = "Label961"
        Me.Label961.Size = New System.Drawing.Size(154, 13)
        Me.Label961.TabIndex = 138
        Me.Label961.Text = "Secondary Calibration Point 2x:"
        '
        'Label962
        '
        Me.Label962.AutoSize = True
        Me.Label962.Location = New System.Drawing.Point(59, 227)
        Me.Label962.Name = "Label962"
        Me.Label962.Size = New System.Drawing.Size(94, 13)
        Me.Label962.TabIndex = 133
        Me.Label962.Text = "Type Parameter 2:"
        '
        'Label963
        '
        Me.Label963.AutoSize = True
        Me.Label963.Location = New System.Drawing.Point(59, 253)
        Me.Label963.Name = "Label963"
        Me.Label963.Size = New System.Drawing.Size(94, 13)
        Me.Label963.TabIndex = 134
        Me.Label963.Text = "Type Parameter 3:"
        '
        'Label964
        '
        Me.Label964.AutoSize = True
        Me.Label964.Location = New System.Drawing.Point(2, 331)
        Me.Label964.Name = "Label964"
        Me.Label964.Size = New System.Drawing.Size(154, 13)
        Me.Label964.TabIndex = 137
        Me.Label964.Text = "Secondary Calibration Point 1y:"
        '
        'Label965
        '
        Me.Label965.AutoSize = True
        Me.Label965.Location = New System.Drawing.Point(59, 279)
        Me.Label965.Name = "Label965"
        Me.Label965.Size = New System.Drawing.Size(94, 13)
        Me.Label965.TabIndex = 135
        Me.Label965.Text = "Type Parameter 4:"
        '
        'Label966
        '
        Me.Label966.AutoSize = True
        Me.Label966.Location = New System.Drawing.Point(2, 306)
        Me.Label966.Name = "Label966"
        Me.Label966.Size = New System.Drawing.Size(154, 13)
        Me.Label966.TabIndex = 136
        Me.Label966.Text = "Secondary Calibration Point 1x:"
        '
        'tpAVC6_AO
        '
        Me.tpAVC6_AO.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_AO.Controls.Add(Me.tcAVC6_AnalogOut)
        Me.tpAVC6_AO.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC6_AO.Name = "tpAVC6_AO"
        Me.tpAVC6_AO.Size = New System.Drawing.Size(509, 613)
        Me.tpAVC6_AO.TabIndex = 2
        Me.tpAVC6_AO.Text = "Analog Output"
        '
        'tcAVC6_AnalogOut
        '
        Me.tcAVC6_AnalogOut.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tcAVC6_AnalogOut.Controls.Add(Me.tpAVC6_aoScale1)
        Me.tcAVC6_AnalogOut.Controls.Add(Me.tpAVC6_aoScale2)
        Me.tcAVC6_AnalogOut.Controls.Add(Me.tpAVC6_aoScale3)
        Me.tcAVC6_AnalogOut.Controls.Add(Me.tpAVC6_aoScale4)
        Me.tcAVC6_AnalogOut.Controls.Add(Me.tpAVC6_aoCfg1)
        Me.tcAVC6_AnalogOut.Controls.Add(Me.tpAVC6_aoCfg2)
        Me.tcAVC6_AnalogOut.Controls.Add(Me.tpAVC6_aoCfg3)
        Me.tcAVC6_AnalogOut.Controls.Add(Me.tpAVC6_aoCfg4)
        Me.tcAVC6_AnalogOut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.tcAVC6_AnalogOut.Location = New System.Drawing.Point(3, 1)
        Me.tcAVC6_AnalogOut.Multiline = True
        Me.tcAVC6_AnalogOut.Name = "tcAVC6_AnalogOut"
        Me.tcAVC6_AnalogOut.SelectedIndex = 0
        Me.tcAVC6_AnalogOut.Size = New System.Drawing.Size(502, 648)
        Me.tcAVC6_AnalogOut.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.tcAVC6_AnalogOut.TabIndex = 1
        '
        'tpAVC6_aoScale1
        '
        Me.tpAVC6_aoScale1.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_aoScale1.Controls.Add(Me.Label967)
        Me.tpAVC6_aoScale1.Controls.Add(Me.tbAVC6_aoScale1Cal2y)
        Me.tpAVC6_aoScale1.Controls.Add(Me.Label968)
        Me.tpAVC6_aoScale1.Controls.Add(Me.Label969)
        Me.tpAVC6_aoScale1.Controls.Add(Me.Label970)
        Me.tpAVC6_aoScale1.Controls.Add(Me.Label971)
        Me.tpAVC6_aoScale1.Controls.Add(Me.Label972)
        Me.tpAVC6_aoScale1.Controls.Add(Me.Label973)
        Me.tpAVC6_aoScale1.Controls.Add(Me.Label974)
        Me.tpAVC6_aoScale1.Controls.Add(Me.Label975)
        Me.tpAVC6_aoScale1.Controls.Add(Me.tbAVC6_aoScale1)
        Me.tpAVC6_aoScale1.Controls.Add(Me.tbAVC6_aoScale1MaxOutput)
        Me.tpAVC6_aoScale1.Controls.Add(Me.tbAVC6_aoScale1MinOutput)
        Me.tpAVC6_aoScale1.Controls.Add(Me.tbAVC6_aoScale1Cal2x)
        Me.tpAVC6_aoScale1.Controls.Add(Me.tbAVC6_aoScale1Cal1y)
        Me.tpAVC6_aoScale1.Controls.Add(Me.tbAVC6_aoScale1Cal1x)
        Me.tpAVC6_aoScale1.Controls.Add(Me.tbAVC6_aoScale1FullScaleOutput)
        Me.tpAVC6_aoScale1.Controls.Add(Me.Label976)
        Me.tpAVC6_aoScale1.Controls.Add(Me.Label977)
        Me.tpAVC6_aoScale1.Controls.Add(Me.Label978)
        Me.tpAVC6_aoScale1.Controls.Add(Me.Label979)
        Me.tpAVC6_aoScale1.Controls.Add(Me.Label980)
        Me.tpAVC6_aoScale1.Controls.Add(Me.Label981)
        Me.tpAVC6_aoScale1.Controls.Add(Me.Label982)
        Me.tpAVC6_aoScale1.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC6_aoScale1.Name = "tpAVC6_aoScale1"
        Me.tpAVC6_aoScale1.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_aoScale1.Size = New System.Drawing.Size(494, 571)
        Me.tpAVC6_aoScale1.TabIndex = 0
        Me.tpAVC6_aoScale1.Text = "Analog Output 1 Scale"
        '
        'Label967
        '
        Me.Label967.AutoSize = True
        Me.Label967.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label967.Location = New System.Drawing.Point(281, 151)
        Me.Label967.Name = "Label967"
        Me.Label967.Size = New System.Drawing.Size(116, 13)
        Me.Label967.TabIndex = 198
        Me.Label967.Text = "(Point 2 - Y Coordinate)"
        '
        'tbAVC6_aoScale1Cal2y
        '
        Me.tbAVC6_aoScale1Cal2y.Location = New System.Drawing.Point(163, 145)
        Me.tbAVC6_aoScale1Cal2y.Name = "tbAVC6_aoScale1Cal2y"
        Me.tbAVC6_aoScale1Cal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale1Cal2y.TabIndex = 197
        Me.tbAVC6_aoScale1Cal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label968
        '
        Me.Label968.AutoSize = True
        Me.Label968.Location = New System.Drawing.Point(62, 145)
        Me.Label968.Name = "Label968"
        Me.Label968.Size = New System.Drawing.Size(100, 13)
        Me.Label968.TabIndex = 196
        Me.Label968.Text = "Calibration Point 2y:"
        '
        'Label969
        '
        Me.Label969.AutoSize = True
        Me.Label969.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label969.Location = New System.Drawing.Point(281, 18)
        Me.Label969.Name = "Label969"
        Me.Label969.Size = New System.Drawing.Size(52, 13)
        Me.Label969.TabIndex = 195
        Me.Label969.Text = "(Channel)"
        '
        'Label970
        '
        Me.Label970.AutoSize = True
        Me.Label970.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label970.Location = New System.Drawing.Point(281, 203)
        Me.Label970.Name = "Label970"
        Me.Label970.Size = New System.Drawing.Size(170, 13)
        Me.Label970.TabIndex = 194
        Me.Label970.Text = "(Maximum Bit Value on the Output)"
        '
        'Label971
        '
        Me.Label971.AutoSize = True
        Me.Label971.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label971.Location = New System.Drawing.Point(281, 177)
        Me.Label971.Name = "Label971"
        Me.Label971.Size = New System.Drawing.Size(167, 13)
        Me.Label971.TabIndex = 193
        Me.Label971.Text = "(Minimum Bit Value on the Output)"
        '
        'Label972
        '
        Me.Label972.AutoSize = True
        Me.Label972.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label972.Location = New System.Drawing.Point(281, 125)
        Me.Label972.Name = "Label972"
        Me.Label972.Size = New System.Drawing.Size(116, 13)
        Me.Label972.TabIndex = 192
        Me.Label972.Text = "(Point 2 - X Coordinate)"
        '
        'Label973
        '
        Me.Label973.AutoSize = True
        Me.Label973.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label973.Location = New System.Drawing.Point(281, 99)
        Me.Label973.Name = "Label973"
        Me.Label973.Size = New System.Drawing.Size(116, 13)
        Me.Label973.TabIndex = 191
        Me.Label973.Text = "(Point 1 - Y Coordinate)"
        '
        'Label974
        '
        Me.Label974.AutoSize = True
        Me.Label974.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label974.Location = New System.Drawing.Point(281, 73)
        Me.Label974.Name = "Label974"
        Me.Label974.Size = New System.Drawing.Size(116, 13)
        Me.Label974.TabIndex = 190
        Me.Label974.Text = "(Point 1 - X Coordinate)"
        '
        'Label975
        '
        Me.Label975.AutoSize = True
        Me.Label975.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label975.Location = New System.Drawing.Point(281, 44)
        Me.Label975.Name = "Label975"
        Me.Label975.Size = New System.Drawing.Size(130, 13)
        Me.Label975.TabIndex = 189
        Me.Label975.Text = "(Analog Output Full Scale)"
        '
        'tbAVC6_aoScale1
        '
        Me.tbAVC6_aoScale1.Location = New System.Drawing.Point(163, 15)
        Me.tbAVC6_aoScale1.Name = "tbAVC6_aoScale1"
        Me.tbAVC6_aoScale1.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale1.TabIndex = 188
        Me.tbAVC6_aoScale1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale1MaxOutput
        '
        Me.tbAVC6_aoScale1MaxOutput.Location = New System.Drawing.Point(163, 197)
        Me.tbAVC6_aoScale1MaxOutput.Name = "tbAVC6_aoScale1MaxOutput"
        Me.tbAVC6_aoScale1MaxOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale1MaxOutput.TabIndex = 187
        Me.tbAVC6_aoScale1MaxOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale1MinOutput
        '
        Me.tbAVC6_aoScale1MinOutput.Location = New System.Drawing.Point(163, 171)
        Me.tbAVC6_aoScale1MinOutput.Name = "tbAVC6_aoScale1MinOutput"
        Me.tbAVC6_aoScale1MinOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale1MinOutput.TabIndex = 186
        Me.tbAVC6_aoScale1MinOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale1Cal2x
        '
        Me.tbAVC6_aoScale1Cal2x.Location = New System.Drawing.Point(163, 119)
        Me.tbAVC6_aoScale1Cal2x.Name = "tbAVC6_aoScale1Cal2x"
        Me.tbAVC6_aoScale1Cal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale1Cal2x.TabIndex = 185
        Me.tbAVC6_aoScale1Cal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale1Cal1y
        '
        Me.tbAVC6_aoScale1Cal1y.Location = New System.Drawing.Point(163, 93)
        Me.tbAVC6_aoScale1Cal1y.Name = "tbAVC6_aoScale1Cal1y"
        Me.tbAVC6_aoScale1Cal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale1Cal1y.TabIndex = 184
        Me.tbAVC6_aoScale1Cal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale1Cal1x
        '
        Me.tbAVC6_aoScale1Cal1x.Location = New System.Drawing.Point(163, 67)
        Me.tbAVC6_aoScale1Cal1x.Name = "tbAVC6_aoScale1Cal1x"
        Me.tbAVC6_aoScale1Cal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale1Cal1x.TabIndex = 183
        Me.tbAVC6_aoScale1Cal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale1FullScaleOutput
        '
        Me.tbAVC6_aoScale1FullScaleOutput.Location = New System.Drawing.Point(163, 41)
        Me.tbAVC6_aoScale1FullScaleOutput.Name = "tbAVC6_aoScale1FullScaleOutput"
        Me.tbAVC6_aoScale1FullScaleOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale1FullScaleOutput.TabIndex = 182
        Me.tbAVC6_aoScale1FullScaleOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label976
        '
        Me.Label976.AutoSize = True
        Me.Label976.Location = New System.Drawing.Point(71, 44)
        Me.Label976.Name = "Label976"
        Me.Label976.Size = New System.Drawing.Size(91, 13)
        Me.Label976.TabIndex = 175
        Me.Label976.Text = "Full Scale Output:"
        '
        'Label977
        '
        Me.Label977.AutoSize = True
        Me.Label977.Location = New System.Drawing.Point(62, 70)
        Me.Label977.Name = "Label977"
        Me.Label977.Size = New System.Drawing.Size(100, 13)
        Me.Label977.TabIndex = 176
        Me.Label977.Text = "Calibration Point 1x:"
        '
        'Label978
        '
        Me.Label978.AutoSize = True
        Me.Label978.Location = New System.Drawing.Point(62, 96)
        Me.Label978.Name = "Label978"
        Me.Label978.Size = New System.Drawing.Size(100, 13)
        Me.Label978.TabIndex = 177
        Me.Label978.Text = "Calibration Point 1y:"
        '
        'Label979
        '
        Me.Label979.AutoSize = True
        Me.Label979.Location = New System.Drawing.Point(62, 121)
        Me.Label979.Name = "Label979"
        Me.Label979.Size = New System.Drawing.Size(100, 13)
        Me.Label979.TabIndex = 178
        Me.Label979.Text = "Calibration Point 2x:"
        '
        'Label980
        '
        Me.Label980.AutoSize = True
        Me.Label980.Location = New System.Drawing.Point(76, 174)
        Me.Label980.Name = "Label980"
        Me.Label980.Size = New System.Drawing.Size(86, 13)
        Me.Label980.TabIndex = 179
        Me.Label980.Text = "Minimum Output:"
        '
        'Label981
        '
        Me.Label981.AutoSize = True
        Me.Label981.Location = New System.Drawing.Point(73, 200)
        Me.Label981.Name = "Label981"
        Me.Label981.Size = New System.Drawing.Size(89, 13)
        Me.Label981.TabIndex = 180
        Me.Label981.Text = "Maximum Output:"
        '
        'Label982
        '
        Me.Label982.AutoSize = True
        Me.Label982.Location = New System.Drawing.Point(45, 18)
        Me.Label982.Name = "Label982"
        Me.Label982.Size = New System.Drawing.Size(117, 13)
        Me.Label982.TabIndex = 181
        Me.Label982.Text = "Analog Output 1 Scale:"
        '
        'tpAVC6_aoScale2
        '
        Me.tpAVC6_aoScale2.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_aoScale2.Controls.Add(Me.Label983)
        Me.tpAVC6_aoScale2.Controls.Add(Me.tbAVC6_aoScale2Cal2y)
        Me.tpAVC6_aoScale2.Controls.Add(Me.Label984)
        Me.tpAVC6_aoScale2.Controls.Add(Me.Label985)
        Me.tpAVC6_aoScale2.Controls.Add(Me.Label986)
        Me.tpAVC6_aoScale2.Controls.Add(Me.Label987)
        Me.tpAVC6_aoScale2.Controls.Add(Me.Label988)
        Me.tpAVC6_aoScale2.Controls.Add(Me.Label989)
        Me.tpAVC6_aoScale2.Controls.Add(Me.Label990)
        Me.tpAVC6_aoScale2.Controls.Add(Me.Label991)
        Me.tpAVC6_aoScale2.Controls.Add(Me.tbAVC6_aoScale2)
        Me.tpAVC6_aoScale2.Controls.Add(Me.tbAVC6_aoScale2MaxOutput)
        Me.tpAVC6_aoScale2.Controls.Add(Me.tbAVC6_aoScale2MinOutput)
        Me.tpAVC6_aoScale2.Controls.Add(Me.tbAVC6_aoScale2Cal2x)
        Me.tpAVC6_aoScale2.Controls.Add(Me.tbAVC6_aoScale2Cal1y)
        Me.tpAVC6_aoScale2.Controls.Add(Me.tbAVC6_aoScale2Cal1x)
        Me.tpAVC6_aoScale2.Controls.Add(Me.tbAVC6_aoScale2FullScaleOutput)
        Me.tpAVC6_aoScale2.Controls.Add(Me.Label992)
        Me.tpAVC6_aoScale2.Controls.Add(Me.Label993)
        Me.tpAVC6_aoScale2.Controls.Add(Me.Label994)
        Me.tpAVC6_aoScale2.Controls.Add(Me.Label995)
        Me.tpAVC6_aoScale2.Controls.Add(Me.Label996)
        Me.tpAVC6_aoScale2.Controls.Add(Me.Label997)
        Me.tpAVC6_aoScale2.Controls.Add(Me.Label998)
        Me.tpAVC6_aoScale2.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC6_aoScale2.Name = "tpAVC6_aoScale2"
        Me.tpAVC6_aoScale2.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_aoScale2.Size = New System.Drawing.Size(494, 571)
        Me.tpAVC6_aoScale2.TabIndex = 1
        Me.tpAVC6_aoScale2.Text = "Analog Output 2 Scale"
        '
        'Label983
        '
        Me.Label983.AutoSize = True
        Me.Label983.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label983.Location = New System.Drawing.Point(281, 151)
        Me.Label983.Name = "Label983"
        Me.Label983.Size = New System.Drawing.Size(116, 13)
        Me.Label983.TabIndex = 222
        Me.Label983.Text = "(Point 2 - Y Coordinate)"
        '
        'tbAVC6_aoScale2Cal2y
        '
        Me.tbAVC6_aoScale2Cal2y.Location = New System.Drawing.Point(163, 145)
        Me.tbAVC6_aoScale2Cal2y.Name = "tbAVC6_aoScale2Cal2y"
        Me.tbAVC6_aoScale2Cal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale2Cal2y.TabIndex = 221
        Me.tbAVC6_aoScale2Cal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label984
        '
        Me.Label984.AutoSize = True
        Me.Label984.Location = New System.Drawing.Point(62, 145)
        Me.Label984.Name = "Label984"
        Me.Label984.Size = New System.Drawing.Size(100, 13)
        Me.Label984.TabIndex = 220
        Me.Label984.Text = "Calibration Point 2y:"
        '
        'Label985
        '
        Me.Label985.AutoSize = True
        Me.Label985.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label985.Location = New System.Drawing.Point(281, 18)
        Me.Label985.Name = "Label985"
        Me.Label985.Size = New System.Drawing.Size(52, 13)
        Me.Label985.TabIndex = 219
        Me.Label985.Text = "(Channel)"
        '
        'Label986
        '
        Me.Label986.AutoSize = True
        Me.Label986.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label986.Location = New System.Drawing.Point(281, 203)
        Me.Label986.Name = "Label986"
        Me.Label986.Size = New System.Drawing.Size(170, 13)
        Me.Label986.TabIndex = 218
        Me.Label986.Text = "(Maximum Bit Value on the Output)"
        '
        'Label987
        '
        Me.Label987.AutoSize = True
        Me.Label987.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label987.Location = New System.Drawing.Point(281, 177)
        Me.Label987.Name = "Label987"
        Me.Label987.Size = New System.Drawing.Size(167, 13)
        Me.Label987.TabIndex = 217
        Me.Label987.Text = "(Minimum Bit Value on the Output)"
        '
        'Label988
        '
        Me.Label988.AutoSize = True
        Me.Label988.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label988.Location = New System.Drawing.Point(281, 125)
        Me.Label988.Name = "Label988"
        Me.Label988.Size = New System.Drawing.Size(116, 13)
        Me.Label988.TabIndex = 216
        Me.Label988.Text = "(Point 2 - X Coordinate)"
        '
        'Label989
        '
        Me.Label989.AutoSize = True
        Me.Label989.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label989.Location = New System.Drawing.Point(281, 99)
        Me.Label989.Name = "Label989"
        Me.Label989.Size = New System.Drawing.Size(116, 13)
        Me.Label989.TabIndex = 215
        Me.Label989.Text = "(Point 1 - Y Coordinate)"
        '
        'Label990
        '
        Me.Label990.AutoSize = True
        Me.Label990.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label990.Location = New System.Drawing.Point(281, 73)
        Me.Label990.Name = "Label990"
        Me.Label990.Size = New System.Drawing.Size(116, 13)
        Me.Label990.TabIndex = 214
        Me.Label990.Text = "(Point 1 - X Coordinate)"
        '
        'Label991
        '
        Me.Label991.AutoSize = True
        Me.Label991.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label991.Location = New System.Drawing.Point(281, 44)
        Me.Label991.Name = "Label991"
        Me.Label991.Size = New System.Drawing.Size(130, 13)
        Me.Label991.TabIndex = 213
        Me.Label991.Text = "(Analog Output Full Scale)"
        '
        'tbAVC6_aoScale2
        '
        Me.tbAVC6_aoScale2.Location = New System.Drawing.Point(163, 15)
        Me.tbAVC6_aoScale2.Name = "tbAVC6_aoScale2"
        Me.tbAVC6_aoScale2.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale2.TabIndex = 212
        Me.tbAVC6_aoScale2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale2MaxOutput
        '
        Me.tbAVC6_aoScale2MaxOutput.Location = New System.Drawing.Point(163, 197)
        Me.tbAVC6_aoScale2MaxOutput.Name = "tbAVC6_aoScale2MaxOutput"
        Me.tbAVC6_aoScale2MaxOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale2MaxOutput.TabIndex = 211
        Me.tbAVC6_aoScale2MaxOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale2MinOutput
        '
        Me.tbAVC6_aoScale2MinOutput.Location = New System.Drawing.Point(163, 171)
        Me.tbAVC6_aoScale2MinOutput.Name = "tbAVC6_aoScale2MinOutput"
        Me.tbAVC6_aoScale2MinOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale2MinOutput.TabIndex = 210
        Me.tbAVC6_aoScale2MinOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale2Cal2x
        '
        Me.tbAVC6_aoScale2Cal2x.Location = New System.Drawing.Point(163, 119)
        Me.tbAVC6_aoScale2Cal2x.Name = "tbAVC6_aoScale2Cal2x"
        Me.tbAVC6_aoScale2Cal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale2Cal2x.TabIndex = 209
        Me.tbAVC6_aoScale2Cal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale2Cal1y
        '
        Me.tbAVC6_aoScale2Cal1y.Location = New System.Drawing.Point(163, 93)
        Me.tbAVC6_aoScale2Cal1y.Name = "tbAVC6_aoScale2Cal1y"
        Me.tbAVC6_aoScale2Cal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale2Cal1y.TabIndex = 208
        Me.tbAVC6_aoScale2Cal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale2Cal1x
        '
        Me.tbAVC6_aoScale2Cal1x.Location = New System.Drawing.Point(163, 67)
        Me.tbAVC6_aoScale2Cal1x.Name = "tbAVC6_aoScale2Cal1x"
        Me.tbAVC6_aoScale2Cal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale2Cal1x.TabIndex = 207
        Me.tbAVC6_aoScale2Cal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale2FullScaleOutput
        '
        Me.tbAVC6_aoScale2FullScaleOutput.Location = New System.Drawing.Point(163, 41)
        Me.tbAVC6_aoScale2FullScaleOutput.Name = "tbAVC6_aoScale2FullScaleOutput"
        Me.tbAVC6_aoScale2FullScaleOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale2FullScaleOutput.TabIndex = 206
        Me.tbAVC6_aoScale2FullScaleOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label992
        '
        Me.Label992.AutoSize = True
        Me.Label992.Location = New System.Drawing.Point(71, 44)
        Me.Label992.Name = "Label992"
        Me.Label992.Size = New System.Drawing.Size(91, 13)
        Me.Label992.TabIndex = 199
        Me.Label992.Text = "Full Scale Output:"
        '
        'Label993
        '
        Me.Label993.AutoSize = True
        Me.Label993.Location = New System.Drawing.Point(62, 70)
        Me.Label993.Name = "Label993"
        Me.Label993.Size = New System.Drawing.Size(100, 13)
        Me.Label993.TabIndex = 200
        Me.Label993.Text = "Calibration Point 1x:"
        '
        'Label994
        '
        Me.Label994.AutoSize = True
        Me.Label994.Location = New System.Drawing.Point(62, 96)
        Me.Label994.Name = "Label994"
        Me.Label994.Size = New System.Drawing.Size(100, 13)
        Me.Label994.TabIndex = 201
        Me.Label994.Text = "Calibration Point 1y:"
        '
        'Label995
        '
        Me.Label995.AutoSize = True
        Me.Label995.Location = New System.Drawing.Point(62, 121)
        Me.Label995.Name = "Label995"
        Me.Label995.Size = New System.Drawing.Size(100, 13)
        Me.Label995.TabIndex = 202
        Me.Label995.Text = "Calibration Point 2x:"
        '
        'Label996
        '
        Me.Label996.AutoSize = True
        Me.Label996.Location = New System.Drawing.Point(76, 174)
        Me.Label996.Name = "Label996"
        Me.Label996.Size = New System.Drawing.Size(86, 13)
        Me.Label996.TabIndex = 203
        Me.Label996.Text = "Minimum Output:"
        '
        'Label997
        '
        Me.Label997.AutoSize = True
        Me.Label997.Location = New System.Drawing.Point(73, 200)
        Me.Label997.Name = "Label997"
        Me.Label997.Size = New System.Drawing.Size(89, 13)
        Me.Label997.TabIndex = 204
        Me.Label997.Text = "Maximum Output:"
        '
        'Label998
        '
        Me.Label998.AutoSize = True
        Me.Label998.Location = New System.Drawing.Point(45, 18)
        Me.Label998.Name = "Label998"
        Me.Label998.Size = New System.Drawing.Size(117, 13)
        Me.Label998.TabIndex = 205
        Me.Label998.Text = "Analog Output 2 Scale:"
        '
        'tpAVC6_aoScale3
        '
        Me.tpAVC6_aoScale3.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_aoScale3.Controls.Add(Me.Label999)
        Me.tpAVC6_aoScale3.Controls.Add(Me.tbAVC6_aoScale3Cal2y)
        Me.tpAVC6_aoScale3.Controls.Add(Me.Label1000)
        Me.tpAVC6_aoScale3.Controls.Add(Me.Label1001)
        Me.tpAVC6_aoScale3.Controls.Add(Me.Label1002)
        Me.tpAVC6_aoScale3.Controls.Add(Me.Label1003)
        Me.tpAVC6_aoScale3.Controls.Add(Me.Label1004)
        Me.tpAVC6_aoScale3.Controls.Add(Me.Label1005)
        Me.tpAVC6_aoScale3.Controls.Add(Me.Label1006)
        Me.tpAVC6_aoScale3.Controls.Add(Me.Label1007)
        Me.tpAVC6_aoScale3.Controls.Add(Me.tbAVC6_aoScale3)
        Me.tpAVC6_aoScale3.Controls.Add(Me.tbAVC6_aoScale3MaxOutput)
        Me.tpAVC6_aoScale3.Controls.Add(Me.tbAVC6_aoScale3MinOutput)
        Me.tpAVC6_aoScale3.Controls.Add(Me.tbAVC6_aoScale3Cal2x)
        Me.tpAVC6_aoScale3.Controls.Add(Me.tbAVC6_aoScale3Cal1y)
        Me.tpAVC6_aoScale3.Controls.Add(Me.tbAVC6_aoScale3Cal1x)
        Me.tpAVC6_aoScale3.Controls.Add(Me.tbAVC6_aoScale3FullScaleOutput)
        Me.tpAVC6_aoScale3.Controls.Add(Me.Label1008)
        Me.tpAVC6_aoScale3.Controls.Add(Me.Label1009)
        Me.tpAVC6_aoScale3.Controls.Add(Me.Label1010)
        Me.tpAVC6_aoScale3.Controls.Add(Me.Label1011)
        Me.tpAVC6_aoScale3.Controls.Add(Me.Label1012)
        Me.tpAVC6_aoScale3.Controls.Add(Me.Label1013)
        Me.tpAVC6_aoScale3.Controls.Add(Me.Label1014)
        Me.tpAVC6_aoScale3.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC6_aoScale3.Name = "tpAVC6_aoScale3"
        Me.tpAVC6_aoScale3.Size = New System.Drawing.Size(494, 571)
        Me.tpAVC6_aoScale3.TabIndex = 2
        Me.tpAVC6_aoScale3.Text = "Analog Output 3 Scale"
        '
        'Label999
        '
        Me.Label999.AutoSize = True
        Me.Label999.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label999.Location = New System.Drawing.Point(281, 151)
        Me.Label999.Name = "Label999"
        Me.Label999.Size = New System.Drawing.Size(116, 13)
        Me.Label999.TabIndex = 246
        Me.Label999.Text = "(Point 2 - Y Coordinate)"
        '
        'tbAVC6_aoScale3Cal2y
        '
        Me.tbAVC6_aoScale3Cal2y.Location = New System.Drawing.Point(163, 145)
        Me.tbAVC6_aoScale3Cal2y.Name = "tbAVC6_aoScale3Cal2y"
        Me.tbAVC6_aoScale3Cal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale3Cal2y.TabIndex = 245
        Me.tbAVC6_aoScale3Cal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1000
        '
        Me.Label1000.AutoSize = True
        Me.Label1000.Location = New System.Drawing.Point(62, 145)
        Me.Label1000.Name = "Label1000"
        Me.Label1000.Size = New System.Drawing.Size(100, 13)
        Me.Label1000.TabIndex = 244
        Me.Label1000.Text = "Calibration Point 2y:"
        '
        'Label1001
        '
        Me.Label1001.AutoSize = True
        Me.Label1001.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1001.Location = New System.Drawing.Point(281, 18)
        Me.Label1001.Name = "Label1001"
        Me.Label1001.Size = New System.Drawing.Size(52, 13)
        Me.Label1001.TabIndex = 243
        Me.Label1001.Text = "(Channel)"
        '
        'Label1002
        '
        Me.Label1002.AutoSize = True
        Me.Label1002.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1002.Location = New System.Drawing.Point(281, 203)
        Me.Label1002.Name = "Label1002"
        Me.Label1002.Size = New System.Drawing.Size(170, 13)
        Me.Label1002.TabIndex = 242
        Me.Label1002.Text = "(Maximum Bit Value on the Output)"
        '
        'Label1003
        '
        Me.Label1003.AutoSize = True
        Me.Label1003.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1003.Location = New System.Drawing.Point(281, 177)
        Me.Label1003.Name = "Label1003"
        Me.Label1003.Size = New System.Drawing.Size(167, 13)
        Me.Label1003.TabIndex = 241
        Me.Label1003.Text = "(Minimum Bit Value on the Output)"
        '
        'Label1004
        '
        Me.Label1004.AutoSize = True
        Me.Label1004.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1004.Location = New System.Drawing.Point(281, 125)
        Me.Label1004.Name = "Label1004"
        Me.Label1004.Size = New System.Drawing.Size(116, 13)
        Me.Label1004.TabIndex = 240
        Me.Label1004.Text = "(Point 2 - X Coordinate)"
        '
        'Label1005
        '
        Me.Label1005.AutoSize = True
        Me.Label1005.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1005.Location = New System.Drawing.Point(281, 99)
        Me.Label1005.Name = "Label1005"
        Me.Label1005.Size = New System.Drawing.Size(116, 13)
        Me.Label1005.TabIndex = 239
        Me.Label1005.Text = "(Point 1 - Y Coordinate)"
        '
        'Label1006
        '
        Me.Label1006.AutoSize = True
        Me.Label1006.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1006.Location = New System.Drawing.Point(281, 73)
        Me.Label1006.Name = "Label1006"
        Me.Label1006.Size = New System.Drawing.Size(116, 13)
        Me.Label1006.TabIndex = 238
        Me.Label1006.Text = "(Point 1 - X Coordinate)"
        '
        'Label1007
        '
        Me.Label1007.AutoSize = True
        Me.Label1007.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1007.Location = New System.Drawing.Point(281, 44)
        Me.Label1007.Name = "Label1007"
        Me.Label1007.Size = New System.Drawing.Size(130, 13)
        Me.Label1007.TabIndex = 237
        Me.Label1007.Text = "(Analog Output Full Scale)"
        '
        'tbAVC6_aoScale3
        '
        Me.tbAVC6_aoScale3.Location = New System.Drawing.Point(163, 15)
        Me.tbAVC6_aoScale3.Name = "tbAVC6_aoScale3"
        Me.tbAVC6_aoScale3.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale3.TabIndex = 236
        Me.tbAVC6_aoScale3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale3MaxOutput
        '
        Me.tbAVC6_aoScale3MaxOutput.Location = New System.Drawing.Point(163, 197)
        Me.tbAVC6_aoScale3MaxOutput.Name = "tbAVC6_aoScale3MaxOutput"
        Me.tbAVC6_aoScale3MaxOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale3MaxOutput.TabIndex = 235
        Me.tbAVC6_aoScale3MaxOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale3MinOutput
        '
        Me.tbAVC6_aoScale3MinOutput.Location = New System.Drawing.Point(163, 171)
        Me.tbAVC6_aoScale3MinOutput.Name = "tbAVC6_aoScale3MinOutput"
        Me.tbAVC6_aoScale3MinOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale3MinOutput.TabIndex = 234
        Me.tbAVC6_aoScale3MinOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale3Cal2x
        '
        Me.tbAVC6_aoScale3Cal2x.Location = New System.Drawing.Point(163, 119)
        Me.tbAVC6_aoScale3Cal2x.Name = "tbAVC6_aoScale3Cal2x"
        Me.tbAVC6_aoScale3Cal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale3Cal2x.TabIndex = 233
        Me.tbAVC6_aoScale3Cal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale3Cal1y
        '
        Me.tbAVC6_aoScale3Cal1y.Location = New System.Drawing.Point(163, 93)
        Me.tbAVC6_aoScale3Cal1y.Name = "tbAVC6_aoScale3Cal1y"
        Me.tbAVC6_aoScale3Cal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale3Cal1y.TabIndex = 232
        Me.tbAVC6_aoScale3Cal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale3Cal1x
        '
        Me.tbAVC6_aoScale3Cal1x.Location = New System.Drawing.Point(163, 67)
        Me.tbAVC6_aoScale3Cal1x.Name = "tbAVC6_aoScale3Cal1x"
        Me.tbAVC6_aoScale3Cal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale3Cal1x.TabIndex = 231
        Me.tbAVC6_aoScale3Cal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale3FullScaleOutput
        '
        Me.tbAVC6_aoScale3FullScaleOutput.Location = New System.Drawing.Point(163, 41)
        Me.tbAVC6_aoScale3FullScaleOutput.Name = "tbAVC6_aoScale3FullScaleOutput"
        Me.tbAVC6_aoScale3FullScaleOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale3FullScaleOutput.TabIndex = 230
        Me.tbAVC6_aoScale3FullScaleOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1008
        '
        Me.Label1008.AutoSize = True
        Me.Label1008.Location = New System.Drawing.Point(71, 44)
        Me.Label1008.Name = "Label1008"
        Me.Label1008.Size = New System.Drawing.Size(91, 13)
        Me.Label1008.TabIndex = 223
        Me.Label1008.Text = "Full Scale Output:"
        '
        'Label1009
        '
        Me.Label1009.AutoSize = True
        Me.Label1009.Location = New System.Drawing.Point(62, 70)
        Me.Label1009.Name = "Label1009"
        Me.Label1009.Size = New System.Drawing.Size(100, 13)
        Me.Label1009.TabIndex = 224
        Me.Label1009.Text = "Calibration Point 1x:"
        '
        'Label1010
        '
        Me.Label1010.AutoSize = True
        Me.Label1010.Location = New System.Drawing.Point(62, 96)
        Me.Label1010.Name = "Label1010"
        Me.Label1010.Size = New System.Drawing.Size(100, 13)
        Me.Label1010.TabIndex = 225
        Me.Label1010.Text = "Calibration Point 1y:"
        '
        'Label1011
        '
        Me.Label1011.AutoSize = True
        Me.Label1011.Location = New System.Drawing.Point(62, 121)
        Me.Label1011.Name = "Label1011"
        Me.Label1011.Size = New System.Drawing.Size(100, 13)
        Me.Label1011.TabIndex = 226
        Me.Label1011.Text = "Calibration Point 2x:"
        '
        'Label1012
        '
        Me.Label1012.AutoSize = True
        Me.Label1012.Location = New System.Drawing.Point(76, 174)
        Me.Label1012.Name = "Label1012"
        Me.Label1012.Size = New System.Drawing.Size(86, 13)
        Me.Label1012.TabIndex = 227
        Me.Label1012.Text = "Minimum Output:"
        '
        'Label1013
        '
        Me.Label1013.AutoSize = True
        Me.Label1013.Location = New System.Drawing.Point(73, 200)
        Me.Label1013.Name = "Label1013"
        Me.Label1013.Size = New System.Drawing.Size(89, 13)
        Me.Label1013.TabIndex = 228
        Me.Label1013.Text = "Maximum Output:"
        '
        'Label1014
        '
        Me.Label1014.AutoSize = True
        Me.Label1014.Location = New System.Drawing.Point(45, 18)
        Me.Label1014.Name = "Label1014"
        Me.Label1014.Size = New System.Drawing.Size(117, 13)
        Me.Label1014.TabIndex = 229
        Me.Label1014.Text = "Analog Output 3 Scale:"
        '
        'tpAVC6_aoScale4
        '
        Me.tpAVC6_aoScale4.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_aoScale4.Controls.Add(Me.Label1015)
        Me.tpAVC6_aoScale4.Controls.Add(Me.tbAVC6_aoScale4Cal2y)
        Me.tpAVC6_aoScale4.Controls.Add(Me.Label1016)
        Me.tpAVC6_aoScale4.Controls.Add(Me.Label1017)
        Me.tpAVC6_aoScale4.Controls.Add(Me.Label1018)
        Me.tpAVC6_aoScale4.Controls.Add(Me.Label1019)
        Me.tpAVC6_aoScale4.Controls.Add(Me.Label1020)
        Me.tpAVC6_aoScale4.Controls.Add(Me.Label1021)
        Me.tpAVC6_aoScale4.Controls.Add(Me.Label1022)
        Me.tpAVC6_aoScale4.Controls.Add(Me.Label1023)
        Me.tpAVC6_aoScale4.Controls.Add(Me.tbAVC6_aoScale4)
        Me.tpAVC6_aoScale4.Controls.Add(Me.tbAVC6_aoScale4MaxOutput)
        Me.tpAVC6_aoScale4.Controls.Add(Me.tbAVC6_aoScale4MinOutput)
        Me.tpAVC6_aoScale4.Controls.Add(Me.tbAVC6_aoScale4Cal2x)
    End Sub

End Class
