Partial Class frmAVCConverter
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart20()
        '
        'Label983
        '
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
        Me.Label998.Location = New System.Drawing.Point(33, 18)
        Me.Label998.Name = "Label998"
        Me.Label998.Size = New System.Drawing.Size(129, 13)
        Me.Label998.TabIndex = 205
        Me.Label998.Text = "Analog Output 2 Channel:"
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
        Me.Label1014.Location = New System.Drawing.Point(33, 18)
        Me.Label1014.Name = "Label1014"
        Me.Label1014.Size = New System.Drawing.Size(129, 13)
        Me.Label1014.TabIndex = 229
        Me.Label1014.Text = "Analog Output 3 Channel:"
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
        Me.Label1030.Location = New System.Drawing.Point(33, 18)
        Me.Label1030.Name = "Label1030"
        Me.Label1030.Size = New System.Drawing.Size(129, 13)
        Me.Label1030.TabIndex = 229
        Me.Label1030.Text = "Analog Output 4 Channel:"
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
        Me.Label1042.Size = New System.Drawing.Size(52, 13)
        Me.Label1042.TabIndex = 21
        Me.Label1042.Text = "(Channel)"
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
        Me.Label1046.Location = New System.Drawing.Point(75, 18)
        Me.Label1046.Name = "Label1046"
        Me.Label1046.Size = New System.Drawing.Size(81, 13)
        Me.Label1046.TabIndex = 13
        Me.Label1046.Text = "AoCfg Channel:"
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
    End Sub

End Class
