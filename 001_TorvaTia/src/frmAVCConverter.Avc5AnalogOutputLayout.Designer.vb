Partial Class frmAVCConverter
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.Label210.Text = "(Analog Output Full Scale)"
        Me.tbAVC5_aoScale2.Location = New System.Drawing.Point(163, 15)
        Me.tbAVC5_aoScale2.Name = "tbAVC5_aoScale2"
        Me.tbAVC5_aoScale2.ReadOnly = True
        Me.tbAVC5_aoScale2.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale2.TabIndex = 212
        Me.tbAVC5_aoScale2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbAVC5_aoScale2MaxOutput.Location = New System.Drawing.Point(163, 197)
        Me.tbAVC5_aoScale2MaxOutput.Name = "tbAVC5_aoScale2MaxOutput"
        Me.tbAVC5_aoScale2MaxOutput.ReadOnly = True
        Me.tbAVC5_aoScale2MaxOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale2MaxOutput.TabIndex = 211
        Me.tbAVC5_aoScale2MaxOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbAVC5_aoScale2MinOutput.Location = New System.Drawing.Point(163, 171)
        Me.tbAVC5_aoScale2MinOutput.Name = "tbAVC5_aoScale2MinOutput"
        Me.tbAVC5_aoScale2MinOutput.ReadOnly = True
        Me.tbAVC5_aoScale2MinOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale2MinOutput.TabIndex = 210
        Me.tbAVC5_aoScale2MinOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbAVC5_aoScale2Cal2x.Location = New System.Drawing.Point(163, 119)
        Me.tbAVC5_aoScale2Cal2x.Name = "tbAVC5_aoScale2Cal2x"
        Me.tbAVC5_aoScale2Cal2x.ReadOnly = True
        Me.tbAVC5_aoScale2Cal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale2Cal2x.TabIndex = 209
        Me.tbAVC5_aoScale2Cal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbAVC5_aoScale2Cal1y.Location = New System.Drawing.Point(163, 93)
        Me.tbAVC5_aoScale2Cal1y.Name = "tbAVC5_aoScale2Cal1y"
        Me.tbAVC5_aoScale2Cal1y.ReadOnly = True
        Me.tbAVC5_aoScale2Cal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale2Cal1y.TabIndex = 208
        Me.tbAVC5_aoScale2Cal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbAVC5_aoScale2Cal1x.Location = New System.Drawing.Point(163, 67)
        Me.tbAVC5_aoScale2Cal1x.Name = "tbAVC5_aoScale2Cal1x"
        Me.tbAVC5_aoScale2Cal1x.ReadOnly = True
        Me.tbAVC5_aoScale2Cal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale2Cal1x.TabIndex = 207
        Me.tbAVC5_aoScale2Cal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbAVC5_aoScale2FullScaleOutput.Location = New System.Drawing.Point(163, 41)
        Me.tbAVC5_aoScale2FullScaleOutput.Name = "tbAVC5_aoScale2FullScaleOutput"
        Me.tbAVC5_aoScale2FullScaleOutput.ReadOnly = True
        Me.tbAVC5_aoScale2FullScaleOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale2FullScaleOutput.TabIndex = 206
        Me.tbAVC5_aoScale2FullScaleOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label211.AutoSize = True
        Me.Label211.Location = New System.Drawing.Point(71, 44)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(91, 13)
        Me.Label211.TabIndex = 199
        Me.Label211.Text = "Full Scale Output:"
        Me.Label212.AutoSize = True
        Me.Label212.Location = New System.Drawing.Point(62, 70)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(100, 13)
        Me.Label212.TabIndex = 200
        Me.Label212.Text = "Calibration Point 1x:"
        Me.Label213.AutoSize = True
        Me.Label213.Location = New System.Drawing.Point(62, 96)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(100, 13)
        Me.Label213.TabIndex = 201
        Me.Label213.Text = "Calibration Point 1y:"
        Me.Label214.AutoSize = True
        Me.Label214.Location = New System.Drawing.Point(62, 121)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(100, 13)
        Me.Label214.TabIndex = 202
        Me.Label214.Text = "Calibration Point 2x:"
        Me.Label215.AutoSize = True
        Me.Label215.Location = New System.Drawing.Point(76, 174)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(86, 13)
        Me.Label215.TabIndex = 203
        Me.Label215.Text = "Minimum Output:"
        Me.Label216.AutoSize = True
        Me.Label216.Location = New System.Drawing.Point(73, 200)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(89, 13)
        Me.Label216.TabIndex = 204
        Me.Label216.Text = "Maximum Output:"
        Me.Label217.AutoSize = True
        Me.Label217.Location = New System.Drawing.Point(33, 18)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(129, 13)
        Me.Label217.TabIndex = 205
        Me.Label217.Text = "Analog Output 2 Channel:"
        Me.tpAVC5_aoScale3.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC5_aoScale3.Controls.Add(Me.Label218)
        Me.tpAVC5_aoScale3.Controls.Add(Me.tbAVC5_aoScale3Cal2y)
        Me.tpAVC5_aoScale3.Controls.Add(Me.Label219)
        Me.tpAVC5_aoScale3.Controls.Add(Me.Label220)
        Me.tpAVC5_aoScale3.Controls.Add(Me.Label221)
        Me.tpAVC5_aoScale3.Controls.Add(Me.Label222)
        Me.tpAVC5_aoScale3.Controls.Add(Me.Label223)
        Me.tpAVC5_aoScale3.Controls.Add(Me.Label224)
        Me.tpAVC5_aoScale3.Controls.Add(Me.Label225)
        Me.tpAVC5_aoScale3.Controls.Add(Me.Label226)
        Me.tpAVC5_aoScale3.Controls.Add(Me.tbAVC5_aoScale3)
        Me.tpAVC5_aoScale3.Controls.Add(Me.tbAVC5_aoScale3MaxOutput)
        Me.tpAVC5_aoScale3.Controls.Add(Me.tbAVC5_aoScale3MinOutput)
        Me.tpAVC5_aoScale3.Controls.Add(Me.tbAVC5_aoScale3Cal2x)
        Me.tpAVC5_aoScale3.Controls.Add(Me.tbAVC5_aoScale3Cal1y)
        Me.tpAVC5_aoScale3.Controls.Add(Me.tbAVC5_aoScale3Cal1x)
        Me.tpAVC5_aoScale3.Controls.Add(Me.tbAVC5_aoScale3FullScaleOutput)
        Me.tpAVC5_aoScale3.Controls.Add(Me.Label227)
        Me.tpAVC5_aoScale3.Controls.Add(Me.Label228)
        Me.tpAVC5_aoScale3.Controls.Add(Me.Label229)
        Me.tpAVC5_aoScale3.Controls.Add(Me.Label230)
        Me.tpAVC5_aoScale3.Controls.Add(Me.Label231)
        Me.tpAVC5_aoScale3.Controls.Add(Me.Label232)
        Me.tpAVC5_aoScale3.Controls.Add(Me.Label233)
        Me.tpAVC5_aoScale3.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC5_aoScale3.Name = "tpAVC5_aoScale3"
        Me.tpAVC5_aoScale3.Size = New System.Drawing.Size(494, 571)
        Me.tpAVC5_aoScale3.TabIndex = 2
        Me.tpAVC5_aoScale3.Text = "Analog Output 3 Scale"
        Me.Label218.AutoSize = True
        Me.Label218.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.Location = New System.Drawing.Point(281, 151)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(116, 13)
        Me.Label218.TabIndex = 246
        Me.Label218.Text = "(Point 2 - Y Coordinate)"
        Me.tbAVC5_aoScale3Cal2y.Location = New System.Drawing.Point(163, 145)
        Me.tbAVC5_aoScale3Cal2y.Name = "tbAVC5_aoScale3Cal2y"
        Me.tbAVC5_aoScale3Cal2y.ReadOnly = True
        Me.tbAVC5_aoScale3Cal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale3Cal2y.TabIndex = 245
        Me.tbAVC5_aoScale3Cal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label219.AutoSize = True
        Me.Label219.Location = New System.Drawing.Point(62, 145)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(100, 13)
        Me.Label219.TabIndex = 244
        Me.Label219.Text = "Calibration Point 2y:"
        Me.Label220.AutoSize = True
        Me.Label220.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.Location = New System.Drawing.Point(281, 18)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(52, 13)
        Me.Label220.TabIndex = 243
        Me.Label220.Text = "(Channel)"
        Me.Label221.AutoSize = True
        Me.Label221.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.Location = New System.Drawing.Point(281, 203)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(170, 13)
        Me.Label221.TabIndex = 242
        Me.Label221.Text = "(Maximum Bit Value on the Output)"
        Me.Label222.AutoSize = True
        Me.Label222.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.Location = New System.Drawing.Point(281, 177)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(167, 13)
        Me.Label222.TabIndex = 241
        Me.Label222.Text = "(Minimum Bit Value on the Output)"
        Me.Label223.AutoSize = True
        Me.Label223.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.Location = New System.Drawing.Point(281, 125)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(116, 13)
        Me.Label223.TabIndex = 240
        Me.Label223.Text = "(Point 2 - X Coordinate)"
        Me.Label224.AutoSize = True
        Me.Label224.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.Location = New System.Drawing.Point(281, 99)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(116, 13)
        Me.Label224.TabIndex = 239
        Me.Label224.Text = "(Point 1 - Y Coordinate)"
        Me.Label225.AutoSize = True
        Me.Label225.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.Location = New System.Drawing.Point(281, 73)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(116, 13)
        Me.Label225.TabIndex = 238
        Me.Label225.Text = "(Point 1 - X Coordinate)"
        Me.Label226.AutoSize = True
        Me.Label226.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.Location = New System.Drawing.Point(281, 44)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(130, 13)
        Me.Label226.TabIndex = 237
        Me.Label226.Text = "(Analog Output Full Scale)"
        Me.tbAVC5_aoScale3.Location = New System.Drawing.Point(163, 15)
        Me.tbAVC5_aoScale3.Name = "tbAVC5_aoScale3"
        Me.tbAVC5_aoScale3.ReadOnly = True
        Me.tbAVC5_aoScale3.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale3.TabIndex = 236
        Me.tbAVC5_aoScale3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbAVC5_aoScale3MaxOutput.Location = New System.Drawing.Point(163, 197)
        Me.tbAVC5_aoScale3MaxOutput.Name = "tbAVC5_aoScale3MaxOutput"
        Me.tbAVC5_aoScale3MaxOutput.ReadOnly = True
        Me.tbAVC5_aoScale3MaxOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale3MaxOutput.TabIndex = 235
        Me.tbAVC5_aoScale3MaxOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbAVC5_aoScale3MinOutput.Location = New System.Drawing.Point(163, 171)
        Me.tbAVC5_aoScale3MinOutput.Name = "tbAVC5_aoScale3MinOutput"
        Me.tbAVC5_aoScale3MinOutput.ReadOnly = True
        Me.tbAVC5_aoScale3MinOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale3MinOutput.TabIndex = 234
        Me.tbAVC5_aoScale3MinOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbAVC5_aoScale3Cal2x.Location = New System.Drawing.Point(163, 119)
        Me.tbAVC5_aoScale3Cal2x.Name = "tbAVC5_aoScale3Cal2x"
        Me.tbAVC5_aoScale3Cal2x.ReadOnly = True
        Me.tbAVC5_aoScale3Cal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale3Cal2x.TabIndex = 233
        Me.tbAVC5_aoScale3Cal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbAVC5_aoScale3Cal1y.Location = New System.Drawing.Point(163, 93)
        Me.tbAVC5_aoScale3Cal1y.Name = "tbAVC5_aoScale3Cal1y"
        Me.tbAVC5_aoScale3Cal1y.ReadOnly = True
        Me.tbAVC5_aoScale3Cal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale3Cal1y.TabIndex = 232
        Me.tbAVC5_aoScale3Cal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbAVC5_aoScale3Cal1x.Location = New System.Drawing.Point(163, 67)
        Me.tbAVC5_aoScale3Cal1x.Name = "tbAVC5_aoScale3Cal1x"
        Me.tbAVC5_aoScale3Cal1x.ReadOnly = True
        Me.tbAVC5_aoScale3Cal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale3Cal1x.TabIndex = 231
        Me.tbAVC5_aoScale3Cal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbAVC5_aoScale3FullScaleOutput.Location = New System.Drawing.Point(163, 41)
        Me.tbAVC5_aoScale3FullScaleOutput.Name = "tbAVC5_aoScale3FullScaleOutput"
        Me.tbAVC5_aoScale3FullScaleOutput.ReadOnly = True
        Me.tbAVC5_aoScale3FullScaleOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale3FullScaleOutput.TabIndex = 230
        Me.tbAVC5_aoScale3FullScaleOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label227.AutoSize = True
        Me.Label227.Location = New System.Drawing.Point(71, 44)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(91, 13)
        Me.Label227.TabIndex = 223
        Me.Label227.Text = "Full Scale Output:"
        Me.Label228.AutoSize = True
        Me.Label228.Location = New System.Drawing.Point(62, 70)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(100, 13)
        Me.Label228.TabIndex = 224
        Me.Label228.Text = "Calibration Point 1x:"
        Me.Label229.AutoSize = True
        Me.Label229.Location = New System.Drawing.Point(62, 96)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(100, 13)
        Me.Label229.TabIndex = 225
        Me.Label229.Text = "Calibration Point 1y:"
        Me.Label230.AutoSize = True
        Me.Label230.Location = New System.Drawing.Point(62, 121)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(100, 13)
        Me.Label230.TabIndex = 226
        Me.Label230.Text = "Calibration Point 2x:"
        Me.Label231.AutoSize = True
        Me.Label231.Location = New System.Drawing.Point(76, 174)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(86, 13)
        Me.Label231.TabIndex = 227
        Me.Label231.Text = "Minimum Output:"
        Me.Label232.AutoSize = True
        Me.Label232.Location = New System.Drawing.Point(73, 200)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(89, 13)
        Me.Label232.TabIndex = 228
        Me.Label232.Text = "Maximum Output:"
        Me.Label233.AutoSize = True
        Me.Label233.Location = New System.Drawing.Point(33, 18)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(129, 13)
        Me.Label233.TabIndex = 229
        Me.Label233.Text = "Analog Output 3 Channel:"
        Me.tpAVC5_aoScale4.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC5_aoScale4.Controls.Add(Me.Label234)
        Me.tpAVC5_aoScale4.Controls.Add(Me.tbAVC5_aoScale4Cal2y)
        Me.tpAVC5_aoScale4.Controls.Add(Me.Label235)
        Me.tpAVC5_aoScale4.Controls.Add(Me.Label236)
        Me.tpAVC5_aoScale4.Controls.Add(Me.Label237)
        Me.tpAVC5_aoScale4.Controls.Add(Me.Label238)
        Me.tpAVC5_aoScale4.Controls.Add(Me.Label239)
        Me.tpAVC5_aoScale4.Controls.Add(Me.Label240)
        Me.tpAVC5_aoScale4.Controls.Add(Me.Label241)
        Me.tpAVC5_aoScale4.Controls.Add(Me.Label242)
        Me.tpAVC5_aoScale4.Controls.Add(Me.tbAVC5_aoScale4)
        Me.tpAVC5_aoScale4.Controls.Add(Me.tbAVC5_aoScale4MaxOutput)
        Me.tpAVC5_aoScale4.Controls.Add(Me.tbAVC5_aoScale4MinOutput)
        Me.tpAVC5_aoScale4.Controls.Add(Me.tbAVC5_aoScale4Cal2x)
        Me.tpAVC5_aoScale4.Controls.Add(Me.tbAVC5_aoScale4Cal1y)
        Me.tpAVC5_aoScale4.Controls.Add(Me.tbAVC5_aoScale4Cal1x)
        Me.tpAVC5_aoScale4.Controls.Add(Me.tbAVC5_aoScale4FullScaleOutput)
        Me.tpAVC5_aoScale4.Controls.Add(Me.Label243)
        Me.tpAVC5_aoScale4.Controls.Add(Me.Label244)
        Me.tpAVC5_aoScale4.Controls.Add(Me.Label245)
        Me.tpAVC5_aoScale4.Controls.Add(Me.Label246)
        Me.tpAVC5_aoScale4.Controls.Add(Me.Label247)
        Me.tpAVC5_aoScale4.Controls.Add(Me.Label248)
        Me.tpAVC5_aoScale4.Controls.Add(Me.Label249)
        Me.tpAVC5_aoScale4.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC5_aoScale4.Name = "tpAVC5_aoScale4"
        Me.tpAVC5_aoScale4.Size = New System.Drawing.Size(494, 571)
        Me.tpAVC5_aoScale4.TabIndex = 3
        Me.tpAVC5_aoScale4.Text = "Analog Output 4 Scale"
        Me.Label234.AutoSize = True
        Me.Label234.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.Location = New System.Drawing.Point(281, 151)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(116, 13)
        Me.Label234.TabIndex = 246
        Me.Label234.Text = "(Point 2 - Y Coordinate)"
        Me.tbAVC5_aoScale4Cal2y.Location = New System.Drawing.Point(163, 145)
        Me.tbAVC5_aoScale4Cal2y.Name = "tbAVC5_aoScale4Cal2y"
        Me.tbAVC5_aoScale4Cal2y.ReadOnly = True
        Me.tbAVC5_aoScale4Cal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale4Cal2y.TabIndex = 245
        Me.tbAVC5_aoScale4Cal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label235.AutoSize = True
        Me.Label235.Location = New System.Drawing.Point(62, 145)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(100, 13)
        Me.Label235.TabIndex = 244
        Me.Label235.Text = "Calibration Point 2y:"
        Me.Label236.AutoSize = True
        Me.Label236.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.Location = New System.Drawing.Point(281, 18)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(52, 13)
        Me.Label236.TabIndex = 243
        Me.Label236.Text = "(Channel)"
        Me.Label237.AutoSize = True
        Me.Label237.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.Location = New System.Drawing.Point(281, 203)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(170, 13)
        Me.Label237.TabIndex = 242
        Me.Label237.Text = "(Maximum Bit Value on the Output)"
        Me.Label238.AutoSize = True
        Me.Label238.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.Location = New System.Drawing.Point(281, 177)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(167, 13)
        Me.Label238.TabIndex = 241
        Me.Label238.Text = "(Minimum Bit Value on the Output)"
        Me.Label239.AutoSize = True
        Me.Label239.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.Location = New System.Drawing.Point(281, 125)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(116, 13)
        Me.Label239.TabIndex = 240
        Me.Label239.Text = "(Point 2 - X Coordinate)"
        Me.Label240.AutoSize = True
        Me.Label240.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.Location = New System.Drawing.Point(281, 99)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(116, 13)
        Me.Label240.TabIndex = 239
        Me.Label240.Text = "(Point 1 - Y Coordinate)"
        Me.Label241.AutoSize = True
        Me.Label241.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.Location = New System.Drawing.Point(281, 73)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(116, 13)
        Me.Label241.TabIndex = 238
        Me.Label241.Text = "(Point 1 - X Coordinate)"
        Me.Label242.AutoSize = True
        Me.Label242.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.Location = New System.Drawing.Point(281, 44)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(130, 13)
        Me.Label242.TabIndex = 237
        Me.Label242.Text = "(Analog Output Full Scale)"
        Me.tbAVC5_aoScale4.Location = New System.Drawing.Point(163, 15)
        Me.tbAVC5_aoScale4.Name = "tbAVC5_aoScale4"
        Me.tbAVC5_aoScale4.ReadOnly = True
        Me.tbAVC5_aoScale4.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale4.TabIndex = 236
        Me.tbAVC5_aoScale4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbAVC5_aoScale4MaxOutput.Location = New System.Drawing.Point(163, 197)
        Me.tbAVC5_aoScale4MaxOutput.Name = "tbAVC5_aoScale4MaxOutput"
        Me.tbAVC5_aoScale4MaxOutput.ReadOnly = True
        Me.tbAVC5_aoScale4MaxOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale4MaxOutput.TabIndex = 235
        Me.tbAVC5_aoScale4MaxOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbAVC5_aoScale4MinOutput.Location = New System.Drawing.Point(163, 171)
        Me.tbAVC5_aoScale4MinOutput.Name = "tbAVC5_aoScale4MinOutput"
        Me.tbAVC5_aoScale4MinOutput.ReadOnly = True
        Me.tbAVC5_aoScale4MinOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale4MinOutput.TabIndex = 234
        Me.tbAVC5_aoScale4MinOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbAVC5_aoScale4Cal2x.Location = New System.Drawing.Point(163, 119)
        Me.tbAVC5_aoScale4Cal2x.Name = "tbAVC5_aoScale4Cal2x"
        Me.tbAVC5_aoScale4Cal2x.ReadOnly = True
        Me.tbAVC5_aoScale4Cal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale4Cal2x.TabIndex = 233
        Me.tbAVC5_aoScale4Cal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbAVC5_aoScale4Cal1y.Location = New System.Drawing.Point(163, 93)
        Me.tbAVC5_aoScale4Cal1y.Name = "tbAVC5_aoScale4Cal1y"
        Me.tbAVC5_aoScale4Cal1y.ReadOnly = True
        Me.tbAVC5_aoScale4Cal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale4Cal1y.TabIndex = 232
        Me.tbAVC5_aoScale4Cal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbAVC5_aoScale4Cal1x.Location = New System.Drawing.Point(163, 67)
        Me.tbAVC5_aoScale4Cal1x.Name = "tbAVC5_aoScale4Cal1x"
        Me.tbAVC5_aoScale4Cal1x.ReadOnly = True
        Me.tbAVC5_aoScale4Cal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale4Cal1x.TabIndex = 231
        Me.tbAVC5_aoScale4Cal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbAVC5_aoScale4FullScaleOutput.Location = New System.Drawing.Point(163, 41)
        Me.tbAVC5_aoScale4FullScaleOutput.Name = "tbAVC5_aoScale4FullScaleOutput"
        Me.tbAVC5_aoScale4FullScaleOutput.ReadOnly = True
        Me.tbAVC5_aoScale4FullScaleOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale4FullScaleOutput.TabIndex = 230
        Me.tbAVC5_aoScale4FullScaleOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label243.AutoSize = True
        Me.Label243.Location = New System.Drawing.Point(71, 44)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(91, 13)
        Me.Label243.TabIndex = 223
        Me.Label243.Text = "Full Scale Output:"
        Me.Label244.AutoSize = True
        Me.Label244.Location = New System.Drawing.Point(62, 70)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(100, 13)
        Me.Label244.TabIndex = 224
        Me.Label244.Text = "Calibration Point 1x:"
        Me.Label245.AutoSize = True
        Me.Label245.Location = New System.Drawing.Point(62, 96)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(100, 13)
        Me.Label245.TabIndex = 225
        Me.Label245.Text = "Calibration Point 1y:"
        Me.Label246.AutoSize = True
        Me.Label246.Location = New System.Drawing.Point(62, 121)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(100, 13)
        Me.Label246.TabIndex = 226
        Me.Label246.Text = "Calibration Point 2x:"
        Me.Label247.AutoSize = True
        Me.Label247.Location = New System.Drawing.Point(76, 174)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(86, 13)
        Me.Label247.TabIndex = 227
        Me.Label247.Text = "Minimum Output:"
        Me.Label248.AutoSize = True
        Me.Label248.Location = New System.Drawing.Point(73, 200)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(89, 13)
        Me.Label248.TabIndex = 228
        Me.Label248.Text = "Maximum Output:"
        Me.Label249.AutoSize = True
        Me.Label249.Location = New System.Drawing.Point(33, 18)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(129, 13)
        Me.Label249.TabIndex = 229
        Me.Label249.Text = "Analog Output 4 Channel:"
        Me.tpAVC5_aoCfg1.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC5_aoCfg1.Controls.Add(Me.Label539)
        Me.tpAVC5_aoCfg1.Controls.Add(Me.Label540)
        Me.tpAVC5_aoCfg1.Controls.Add(Me.Label541)
        Me.tpAVC5_aoCfg1.Controls.Add(Me.Label542)
        Me.tpAVC5_aoCfg1.Controls.Add(Me.tbAVC5_AoCfg1UserSetting)
        Me.tpAVC5_aoCfg1.Controls.Add(Me.tbAVC5_AoCfg1Mode)
        Me.tpAVC5_aoCfg1.Controls.Add(Me.tbAVC5_AoCfg1Units)
        Me.tpAVC5_aoCfg1.Controls.Add(Me.tbAVC5_AoCfg1)
        Me.tpAVC5_aoCfg1.Controls.Add(Me.Label538)
        Me.tpAVC5_aoCfg1.Controls.Add(Me.Label537)
        Me.tpAVC5_aoCfg1.Controls.Add(Me.Label536)
        Me.tpAVC5_aoCfg1.Controls.Add(Me.Label535)
        Me.tpAVC5_aoCfg1.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC5_aoCfg1.Name = "tpAVC5_aoCfg1"
        Me.tpAVC5_aoCfg1.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC5_aoCfg1.Size = New System.Drawing.Size(494, 571)
        Me.tpAVC5_aoCfg1.TabIndex = 4
        Me.tpAVC5_aoCfg1.Text = "Analog Output 1 Configuration"
        Me.Label539.AutoSize = True
        Me.Label539.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label539.Location = New System.Drawing.Point(268, 96)
        Me.Label539.Name = "Label539"
        Me.Label539.Size = New System.Drawing.Size(196, 13)
        Me.Label539.TabIndex = 12
        Me.Label539.Text = "(The User Setting for the 1st analog out)"
        Me.Label540.AutoSize = True
        Me.Label540.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label540.Location = New System.Drawing.Point(268, 70)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(164, 13)
        Me.Label540.TabIndex = 11
        Me.Label540.Text = "(The mode for the 1st analog out)"
        Me.Label541.AutoSize = True
        Me.Label541.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label541.Location = New System.Drawing.Point(268, 44)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(160, 13)
        Me.Label541.TabIndex = 10
        Me.Label541.Text = "(The units for the 1st analog out)"
        Me.Label542.AutoSize = True
        Me.Label542.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label542.Location = New System.Drawing.Point(268, 18)
        Me.Label542.Name = "Label542"
        Me.Label542.Size = New System.Drawing.Size(52, 13)
        Me.Label542.TabIndex = 9
        Me.Label542.Text = "(Channel)"
        Me.tbAVC5_AoCfg1UserSetting.Location = New System.Drawing.Point(162, 93)
        Me.tbAVC5_AoCfg1UserSetting.Name = "tbAVC5_AoCfg1UserSetting"
        Me.tbAVC5_AoCfg1UserSetting.ReadOnly = True
        Me.tbAVC5_AoCfg1UserSetting.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_AoCfg1UserSetting.TabIndex = 8
        Me.tbAVC5_AoCfg1UserSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbAVC5_AoCfg1Mode.Location = New System.Drawing.Point(162, 67)
        Me.tbAVC5_AoCfg1Mode.Name = "tbAVC5_AoCfg1Mode"
        Me.tbAVC5_AoCfg1Mode.ReadOnly = True
        Me.tbAVC5_AoCfg1Mode.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_AoCfg1Mode.TabIndex = 7
        Me.tbAVC5_AoCfg1Mode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbAVC5_AoCfg1Units.Location = New System.Drawing.Point(162, 41)
        Me.tbAVC5_AoCfg1Units.Name = "tbAVC5_AoCfg1Units"
        Me.tbAVC5_AoCfg1Units.ReadOnly = True
        Me.tbAVC5_AoCfg1Units.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_AoCfg1Units.TabIndex = 6
        Me.tbAVC5_AoCfg1Units.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbAVC5_AoCfg1.Location = New System.Drawing.Point(162, 15)
        Me.tbAVC5_AoCfg1.Name = "tbAVC5_AoCfg1"
        Me.tbAVC5_AoCfg1.ReadOnly = True
        Me.tbAVC5_AoCfg1.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_AoCfg1.TabIndex = 4
        Me.tbAVC5_AoCfg1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label538.AutoSize = True
        Me.Label538.Location = New System.Drawing.Point(56, 96)
        Me.Label538.Name = "Label538"
        Me.Label538.Size = New System.Drawing.Size(100, 13)
        Me.Label538.TabIndex = 3
        Me.Label538.Text = "AoCfg1UserSetting:"
        Me.Label537.AutoSize = True
        Me.Label537.Location = New System.Drawing.Point(84, 70)
        Me.Label537.Name = "Label537"
        Me.Label537.Size = New System.Drawing.Size(72, 13)
        Me.Label537.TabIndex = 2
        Me.Label537.Text = "AoCfg1Mode:"
        Me.Label536.AutoSize = True
        Me.Label536.Location = New System.Drawing.Point(87, 44)
        Me.Label536.Name = "Label536"
        Me.Label536.Size = New System.Drawing.Size(69, 13)
        Me.Label536.TabIndex = 1
        Me.Label536.Text = "AoCfg1Units:"
        Me.Label535.AutoSize = True
        Me.Label535.Location = New System.Drawing.Point(75, 18)
        Me.Label535.Name = "Label535"
        Me.Label535.Size = New System.Drawing.Size(81, 13)
        Me.Label535.TabIndex = 0
        Me.Label535.Text = "AoCfg Channel:"
        Me.tpAVC5_aoCfg2.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC5_aoCfg2.Controls.Add(Me.Label543)
        Me.tpAVC5_aoCfg2.Controls.Add(Me.Label544)
        Me.tpAVC5_aoCfg2.Controls.Add(Me.Label545)
        Me.tpAVC5_aoCfg2.Controls.Add(Me.Label546)
        Me.tpAVC5_aoCfg2.Controls.Add(Me.tbAVC5_AoCfg2UserSetting)
        Me.tpAVC5_aoCfg2.Controls.Add(Me.tbAVC5_AoCfg2Mode)
        Me.tpAVC5_aoCfg2.Controls.Add(Me.tbAVC5_AoCfg2Units)
        Me.tpAVC5_aoCfg2.Controls.Add(Me.tbAVC5_AoCfg2)
        Me.tpAVC5_aoCfg2.Controls.Add(Me.Label547)
        Me.tpAVC5_aoCfg2.Controls.Add(Me.Label548)
        Me.tpAVC5_aoCfg2.Controls.Add(Me.Label549)
        Me.tpAVC5_aoCfg2.Controls.Add(Me.Label550)
        Me.tpAVC5_aoCfg2.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC5_aoCfg2.Name = "tpAVC5_aoCfg2"
        Me.tpAVC5_aoCfg2.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC5_aoCfg2.Size = New System.Drawing.Size(494, 571)
        Me.tpAVC5_aoCfg2.TabIndex = 5
        Me.tpAVC5_aoCfg2.Text = "Analog Output 2 Configuration"
        Me.Label543.AutoSize = True
        Me.Label543.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label543.Location = New System.Drawing.Point(268, 96)
        Me.Label543.Name = "Label543"
        Me.Label543.Size = New System.Drawing.Size(116, 13)
        Me.Label543.TabIndex = 24
        Me.Label543.Text = "(AAoCfg2 User Setting)"
        Me.Label544.AutoSize = True
        Me.Label544.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label544.Location = New System.Drawing.Point(268, 70)
        Me.Label544.Name = "Label544"
        Me.Label544.Size = New System.Drawing.Size(78, 13)
        Me.Label544.TabIndex = 23
        Me.Label544.Text = "(AoCfg2 Mode)"
        Me.Label545.AutoSize = True
        Me.Label545.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label545.Location = New System.Drawing.Point(268, 44)
        Me.Label545.Name = "Label545"
        Me.Label545.Size = New System.Drawing.Size(75, 13)
        Me.Label545.TabIndex = 22
        Me.Label545.Text = "(AoCfg2 Units)"
        Me.Label546.AutoSize = True
        Me.Label546.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label546.Location = New System.Drawing.Point(268, 18)
        Me.Label546.Name = "Label546"
        Me.Label546.Size = New System.Drawing.Size(52, 13)
        Me.Label546.TabIndex = 21
        Me.Label546.Text = "(Channel)"
        Me.tbAVC5_AoCfg2UserSetting.Location = New System.Drawing.Point(162, 93)
        Me.tbAVC5_AoCfg2UserSetting.Name = "tbAVC5_AoCfg2UserSetting"
        Me.tbAVC5_AoCfg2UserSetting.ReadOnly = True
        Me.tbAVC5_AoCfg2UserSetting.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_AoCfg2UserSetting.TabIndex = 20
        Me.tbAVC5_AoCfg2UserSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbAVC5_AoCfg2Mode.Location = New System.Drawing.Point(162, 67)
        Me.tbAVC5_AoCfg2Mode.Name = "tbAVC5_AoCfg2Mode"
        Me.tbAVC5_AoCfg2Mode.ReadOnly = True
        Me.tbAVC5_AoCfg2Mode.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_AoCfg2Mode.TabIndex = 19
        Me.tbAVC5_AoCfg2Mode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbAVC5_AoCfg2Units.Location = New System.Drawing.Point(162, 41)
        Me.tbAVC5_AoCfg2Units.Name = "tbAVC5_AoCfg2Units"
        Me.tbAVC5_AoCfg2Units.ReadOnly = True
        Me.tbAVC5_AoCfg2Units.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_AoCfg2Units.TabIndex = 18
        Me.tbAVC5_AoCfg2Units.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbAVC5_AoCfg2.Location = New System.Drawing.Point(162, 15)
        Me.tbAVC5_AoCfg2.Name = "tbAVC5_AoCfg2"
        Me.tbAVC5_AoCfg2.ReadOnly = True
        Me.tbAVC5_AoCfg2.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_AoCfg2.TabIndex = 17
        Me.tbAVC5_AoCfg2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label547.AutoSize = True
        Me.Label547.Location = New System.Drawing.Point(56, 96)
        Me.Label547.Name = "Label547"
        Me.Label547.Size = New System.Drawing.Size(100, 13)
        Me.Label547.TabIndex = 16
        Me.Label547.Text = "AoCfg2UserSetting:"
        Me.Label548.AutoSize = True
        Me.Label548.Location = New System.Drawing.Point(84, 70)
        Me.Label548.Name = "Label548"
        Me.Label548.Size = New System.Drawing.Size(72, 13)
        Me.Label548.TabIndex = 15
        Me.Label548.Text = "AoCfg2Mode:"
        Me.Label549.AutoSize = True
        Me.Label549.Location = New System.Drawing.Point(87, 44)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(69, 13)
        Me.Label549.TabIndex = 14
        Me.Label549.Text = "AoCfg2Units:"
        Me.Label550.AutoSize = True
        Me.Label550.Location = New System.Drawing.Point(75, 18)
        Me.Label550.Name = "Label550"
        Me.Label550.Size = New System.Drawing.Size(81, 13)
        Me.Label550.TabIndex = 13
        Me.Label550.Text = "AoCfg Channel:"
        Me.tpAVC5_aoCfg3.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC5_aoCfg3.Controls.Add(Me.Label551)
        Me.tpAVC5_aoCfg3.Controls.Add(Me.Label552)
        Me.tpAVC5_aoCfg3.Controls.Add(Me.Label553)
        Me.tpAVC5_aoCfg3.Controls.Add(Me.Label554)
        Me.tpAVC5_aoCfg3.Controls.Add(Me.tbAVC5_AoCfg3UserSetting)
        Me.tpAVC5_aoCfg3.Controls.Add(Me.tbAVC5_AoCfg3Mode)
        Me.tpAVC5_aoCfg3.Controls.Add(Me.tbAVC5_AoCfg3Units)
        Me.tpAVC5_aoCfg3.Controls.Add(Me.tbAVC5_AoCfg3)
        Me.tpAVC5_aoCfg3.Controls.Add(Me.Label555)
        Me.tpAVC5_aoCfg3.Controls.Add(Me.Label556)
        Me.tpAVC5_aoCfg3.Controls.Add(Me.Label557)
        Me.tpAVC5_aoCfg3.Controls.Add(Me.Label558)
        Me.tpAVC5_aoCfg3.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC5_aoCfg3.Name = "tpAVC5_aoCfg3"
        Me.tpAVC5_aoCfg3.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC5_aoCfg3.Size = New System.Drawing.Size(494, 571)
        Me.tpAVC5_aoCfg3.TabIndex = 6
        Me.tpAVC5_aoCfg3.Text = "Analog Output 3 Configuration"
        Me.Label551.AutoSize = True
        Me.Label551.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label551.Location = New System.Drawing.Point(268, 96)
        Me.Label551.Name = "Label551"
        Me.Label551.Size = New System.Drawing.Size(109, 13)
        Me.Label551.TabIndex = 24
        Me.Label551.Text = "(AoCfg3 User Setting)"
        Me.Label552.AutoSize = True
        Me.Label552.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label552.Location = New System.Drawing.Point(268, 70)
        Me.Label552.Name = "Label552"
        Me.Label552.Size = New System.Drawing.Size(72, 13)
        Me.Label552.TabIndex = 23
        Me.Label552.Text = "(ACfg3 Mode)"
        Me.Label553.AutoSize = True
        Me.Label553.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label553.Location = New System.Drawing.Point(268, 44)
        Me.Label553.Name = "Label553"
        Me.Label553.Size = New System.Drawing.Size(75, 13)
        Me.Label553.TabIndex = 22
        Me.Label553.Text = "(AoCfg3 Units)"
        Me.Label554.AutoSize = True
        Me.Label554.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label554.Location = New System.Drawing.Point(268, 18)
        Me.Label554.Name = "Label554"
        Me.Label554.Size = New System.Drawing.Size(52, 13)
        Me.Label554.TabIndex = 21
        Me.Label554.Text = "(Channel)"
        Me.tbAVC5_AoCfg3UserSetting.Location = New System.Drawing.Point(162, 93)
        Me.tbAVC5_AoCfg3UserSetting.Name = "tbAVC5_AoCfg3UserSetting"
        Me.tbAVC5_AoCfg3UserSetting.ReadOnly = True
        Me.tbAVC5_AoCfg3UserSetting.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_AoCfg3UserSetting.TabIndex = 20
        Me.tbAVC5_AoCfg3UserSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbAVC5_AoCfg3Mode.Location = New System.Drawing.Point(162, 67)
        Me.tbAVC5_AoCfg3Mode.Name = "tbAVC5_AoCfg3Mode"
        Me.tbAVC5_AoCfg3Mode.ReadOnly = True
        Me.tbAVC5_AoCfg3Mode.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_AoCfg3Mode.TabIndex = 19
        Me.tbAVC5_AoCfg3Mode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbAVC5_AoCfg3Units.Location = New System.Drawing.Point(162, 41)
        Me.tbAVC5_AoCfg3Units.Name = "tbAVC5_AoCfg3Units"
        Me.tbAVC5_AoCfg3Units.ReadOnly = True
        Me.tbAVC5_AoCfg3Units.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_AoCfg3Units.TabIndex = 18
        Me.tbAVC5_AoCfg3Units.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbAVC5_AoCfg3.Location = New System.Drawing.Point(162, 15)
        Me.tbAVC5_AoCfg3.Name = "tbAVC5_AoCfg3"
        Me.tbAVC5_AoCfg3.ReadOnly = True
        Me.tbAVC5_AoCfg3.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC5_AoCfg3.TabIndex = 17
        Me.tbAVC5_AoCfg3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label555.AutoSize = True
        Me.Label555.Location = New System.Drawing.Point(56, 96)
        Me.Label555.Name = "Label555"
        Me.Label555.Size = New System.Drawing.Size(100, 13)
        Me.Label555.TabIndex = 16
        Me.Label555.Text = "AoCfg3UserSetting:"
        Me.Label556.AutoSize = True
        Me.Label556.Location = New System.Drawing.Point(84, 70)
        Me.Label556.Name = "Label556"
        Me.Label556.Size = New System.Drawing.Size(72, 13)
        Me.Label556.TabIndex = 15
        Me.Label556.Text = "AoCfg3Mode:"
        Me.Label557.AutoSize = True
        Me.Label557.Location = New System.Drawing.Point(87, 44)
        Me.Label557.Name = "Label557"
        Me.Label557.Size = New System.Drawing.Size(69, 13)
        Me.Label557.TabIndex = 14
        Me.Label557.Text = "AoCfg3Units:"
        Me.Label558.AutoSize = True
        Me.Label558.Location = New System.Drawing.Point(75, 18)
        Me.Label558.Name = "Label558"
        Me.Label558.Size = New System.Drawing.Size(81, 13)
        Me.Label558.TabIndex = 13
        Me.Label558.Text = "AoCfg Channel:"
        Me.tpAVC5_aoCfg4.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC5_aoCfg4.Controls.Add(Me.Label559)
    End Sub

End Class
