Partial Class frmAVR6Print
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.Label936.BackColor = System.Drawing.SystemColors.Window
        Me.Label936.Location = New System.Drawing.Point(56, 150)
        Me.Label936.Name = "Label936"
        Me.Label936.Size = New System.Drawing.Size(137, 13)
        Me.Label936.TabIndex = 223
        Me.Label936.Text = "Primary Calibration Point 2y:"
        '
        'Label937
        '
        Me.Label937.AutoSize = True
        Me.Label937.BackColor = System.Drawing.SystemColors.Window
        Me.Label937.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label937.Location = New System.Drawing.Point(317, 441)
        Me.Label937.Name = "Label937"
        Me.Label937.Size = New System.Drawing.Size(206, 13)
        Me.Label937.TabIndex = 222
        Me.Label937.Text = "(Max. Input on the Analog Input 4 channel)"
        '
        'Label938
        '
        Me.Label938.AutoSize = True
        Me.Label938.BackColor = System.Drawing.SystemColors.Window
        Me.Label938.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label938.Location = New System.Drawing.Point(317, 415)
        Me.Label938.Name = "Label938"
        Me.Label938.Size = New System.Drawing.Size(206, 13)
        Me.Label938.TabIndex = 221
        Me.Label938.Text = "(Min. Input on the Analog Input 4 channel)"
        '
        'Label939
        '
        Me.Label939.AutoSize = True
        Me.Label939.BackColor = System.Drawing.SystemColors.Window
        Me.Label939.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label939.Location = New System.Drawing.Point(317, 389)
        Me.Label939.Name = "Label939"
        Me.Label939.Size = New System.Drawing.Size(170, 13)
        Me.Label939.TabIndex = 220
        Me.Label939.Text = "(Secondary Point 2 - Y Coordinate)"
        '
        'Label940
        '
        Me.Label940.AutoSize = True
        Me.Label940.BackColor = System.Drawing.SystemColors.Window
        Me.Label940.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label940.Location = New System.Drawing.Point(317, 363)
        Me.Label940.Name = "Label940"
        Me.Label940.Size = New System.Drawing.Size(170, 13)
        Me.Label940.TabIndex = 219
        Me.Label940.Text = "(Secondary Point 2 - X Coordinate)"
        '
        'Label941
        '
        Me.Label941.AutoSize = True
        Me.Label941.BackColor = System.Drawing.SystemColors.Window
        Me.Label941.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label941.Location = New System.Drawing.Point(317, 337)
        Me.Label941.Name = "Label941"
        Me.Label941.Size = New System.Drawing.Size(170, 13)
        Me.Label941.TabIndex = 218
        Me.Label941.Text = "(Secondary Point 1 - Y Coordinate)"
        '
        'Label942
        '
        Me.Label942.AutoSize = True
        Me.Label942.BackColor = System.Drawing.SystemColors.Window
        Me.Label942.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label942.Location = New System.Drawing.Point(317, 285)
        Me.Label942.Name = "Label942"
        Me.Label942.Size = New System.Drawing.Size(166, 13)
        Me.Label942.TabIndex = 216
        Me.Label942.Text = "(Parameter 4 for the Analog Input)"
        '
        'Label943
        '
        Me.Label943.AutoSize = True
        Me.Label943.BackColor = System.Drawing.SystemColors.Window
        Me.Label943.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label943.Location = New System.Drawing.Point(317, 259)
        Me.Label943.Name = "Label943"
        Me.Label943.Size = New System.Drawing.Size(166, 13)
        Me.Label943.TabIndex = 215
        Me.Label943.Text = "(Parameter 3 for the Analog Input)"
        '
        'Label944
        '
        Me.Label944.AutoSize = True
        Me.Label944.BackColor = System.Drawing.SystemColors.Window
        Me.Label944.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label944.Location = New System.Drawing.Point(317, 233)
        Me.Label944.Name = "Label944"
        Me.Label944.Size = New System.Drawing.Size(166, 13)
        Me.Label944.TabIndex = 214
        Me.Label944.Text = "(Parameter 2 for the Analog Input)"
        '
        'Label945
        '
        Me.Label945.AutoSize = True
        Me.Label945.BackColor = System.Drawing.SystemColors.Window
        Me.Label945.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label945.Location = New System.Drawing.Point(317, 207)
        Me.Label945.Name = "Label945"
        Me.Label945.Size = New System.Drawing.Size(166, 13)
        Me.Label945.TabIndex = 213
        Me.Label945.Text = "(Parameter 1 for the Analog Input)"
        '
        'Label946
        '
        Me.Label946.AutoSize = True
        Me.Label946.BackColor = System.Drawing.SystemColors.Window
        Me.Label946.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label946.Location = New System.Drawing.Point(317, 181)
        Me.Label946.Name = "Label946"
        Me.Label946.Size = New System.Drawing.Size(197, 13)
        Me.Label946.TabIndex = 212
        Me.Label946.Text = "(Type of Input [Volts, Amps, Ohms, etc.])"
        '
        'Label947
        '
        Me.Label947.AutoSize = True
        Me.Label947.BackColor = System.Drawing.SystemColors.Window
        Me.Label947.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label947.Location = New System.Drawing.Point(317, 129)
        Me.Label947.Name = "Label947"
        Me.Label947.Size = New System.Drawing.Size(153, 13)
        Me.Label947.TabIndex = 211
        Me.Label947.Text = "(Primary Point 2 - X Coordinate)"
        '
        'Label948
        '
        Me.Label948.AutoSize = True
        Me.Label948.BackColor = System.Drawing.SystemColors.Window
        Me.Label948.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label948.Location = New System.Drawing.Point(317, 103)
        Me.Label948.Name = "Label948"
        Me.Label948.Size = New System.Drawing.Size(153, 13)
        Me.Label948.TabIndex = 210
        Me.Label948.Text = "(Primary Point 1 - Y Coordinate)"
        '
        'Label949
        '
        Me.Label949.AutoSize = True
        Me.Label949.BackColor = System.Drawing.SystemColors.Window
        Me.Label949.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label949.Location = New System.Drawing.Point(317, 77)
        Me.Label949.Name = "Label949"
        Me.Label949.Size = New System.Drawing.Size(153, 13)
        Me.Label949.TabIndex = 209
        Me.Label949.Text = "(Primary Point 1 - X Coordinate)"
        '
        'Label950
        '
        Me.Label950.AutoSize = True
        Me.Label950.BackColor = System.Drawing.SystemColors.Window
        Me.Label950.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label950.Location = New System.Drawing.Point(317, 22)
        Me.Label950.Name = "Label950"
        Me.Label950.Size = New System.Drawing.Size(122, 13)
        Me.Label950.TabIndex = 208
        Me.Label950.Text = "(Analog Input Full Scale)"
        '
        'Label951
        '
        Me.Label951.AutoSize = True
        Me.Label951.BackColor = System.Drawing.SystemColors.Window
        Me.Label951.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label951.Location = New System.Drawing.Point(317, 311)
        Me.Label951.Name = "Label951"
        Me.Label951.Size = New System.Drawing.Size(170, 13)
        Me.Label951.TabIndex = 217
        Me.Label951.Text = "(Secondary Point 1 - X Coordinate)"
        '
        'tbAVC6_aiScale4_MaxInput
        '
        Me.tbAVC6_aiScale4_MaxInput.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_aiScale4_MaxInput.Location = New System.Drawing.Point(199, 435)
        Me.tbAVC6_aiScale4_MaxInput.Name = "tbAVC6_aiScale4_MaxInput"
        Me.tbAVC6_aiScale4_MaxInput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_MaxInput.TabIndex = 207
        Me.tbAVC6_aiScale4_MaxInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_MinInput
        '
        Me.tbAVC6_aiScale4_MinInput.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_aiScale4_MinInput.Location = New System.Drawing.Point(199, 409)
        Me.tbAVC6_aiScale4_MinInput.Name = "tbAVC6_aiScale4_MinInput"
        Me.tbAVC6_aiScale4_MinInput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_MinInput.TabIndex = 206
        Me.tbAVC6_aiScale4_MinInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_SecondaryCal2y
        '
        Me.tbAVC6_aiScale4_SecondaryCal2y.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_aiScale4_SecondaryCal2y.Location = New System.Drawing.Point(199, 383)
        Me.tbAVC6_aiScale4_SecondaryCal2y.Name = "tbAVC6_aiScale4_SecondaryCal2y"
        Me.tbAVC6_aiScale4_SecondaryCal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_SecondaryCal2y.TabIndex = 205
        Me.tbAVC6_aiScale4_SecondaryCal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_SecondaryCal2x
        '
        Me.tbAVC6_aiScale4_SecondaryCal2x.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_aiScale4_SecondaryCal2x.Location = New System.Drawing.Point(199, 357)
        Me.tbAVC6_aiScale4_SecondaryCal2x.Name = "tbAVC6_aiScale4_SecondaryCal2x"
        Me.tbAVC6_aiScale4_SecondaryCal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_SecondaryCal2x.TabIndex = 204
        Me.tbAVC6_aiScale4_SecondaryCal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_SecondaryCal1y
        '
        Me.tbAVC6_aiScale4_SecondaryCal1y.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_aiScale4_SecondaryCal1y.Location = New System.Drawing.Point(199, 331)
        Me.tbAVC6_aiScale4_SecondaryCal1y.Name = "tbAVC6_aiScale4_SecondaryCal1y"
        Me.tbAVC6_aiScale4_SecondaryCal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_SecondaryCal1y.TabIndex = 203
        Me.tbAVC6_aiScale4_SecondaryCal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_TypeP4
        '
        Me.tbAVC6_aiScale4_TypeP4.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_aiScale4_TypeP4.Location = New System.Drawing.Point(199, 279)
        Me.tbAVC6_aiScale4_TypeP4.Name = "tbAVC6_aiScale4_TypeP4"
        Me.tbAVC6_aiScale4_TypeP4.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_TypeP4.TabIndex = 202
        Me.tbAVC6_aiScale4_TypeP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_TypeP3
        '
        Me.tbAVC6_aiScale4_TypeP3.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_aiScale4_TypeP3.Location = New System.Drawing.Point(199, 253)
        Me.tbAVC6_aiScale4_TypeP3.Name = "tbAVC6_aiScale4_TypeP3"
        Me.tbAVC6_aiScale4_TypeP3.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_TypeP3.TabIndex = 201
        Me.tbAVC6_aiScale4_TypeP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_TypeP2
        '
        Me.tbAVC6_aiScale4_TypeP2.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_aiScale4_TypeP2.Location = New System.Drawing.Point(199, 227)
        Me.tbAVC6_aiScale4_TypeP2.Name = "tbAVC6_aiScale4_TypeP2"
        Me.tbAVC6_aiScale4_TypeP2.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_TypeP2.TabIndex = 200
        Me.tbAVC6_aiScale4_TypeP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_TypeP1
        '
        Me.tbAVC6_aiScale4_TypeP1.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_aiScale4_TypeP1.Location = New System.Drawing.Point(199, 201)
        Me.tbAVC6_aiScale4_TypeP1.Name = "tbAVC6_aiScale4_TypeP1"
        Me.tbAVC6_aiScale4_TypeP1.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_TypeP1.TabIndex = 199
        Me.tbAVC6_aiScale4_TypeP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_Type
        '
        Me.tbAVC6_aiScale4_Type.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_aiScale4_Type.Location = New System.Drawing.Point(199, 175)
        Me.tbAVC6_aiScale4_Type.Name = "tbAVC6_aiScale4_Type"
        Me.tbAVC6_aiScale4_Type.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_Type.TabIndex = 198
        Me.tbAVC6_aiScale4_Type.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_PrimaryCal2x
        '
        Me.tbAVC6_aiScale4_PrimaryCal2x.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_aiScale4_PrimaryCal2x.Location = New System.Drawing.Point(199, 123)
        Me.tbAVC6_aiScale4_PrimaryCal2x.Name = "tbAVC6_aiScale4_PrimaryCal2x"
        Me.tbAVC6_aiScale4_PrimaryCal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_PrimaryCal2x.TabIndex = 197
        Me.tbAVC6_aiScale4_PrimaryCal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_PrimaryCal1y
        '
        Me.tbAVC6_aiScale4_PrimaryCal1y.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_aiScale4_PrimaryCal1y.Location = New System.Drawing.Point(199, 97)
        Me.tbAVC6_aiScale4_PrimaryCal1y.Name = "tbAVC6_aiScale4_PrimaryCal1y"
        Me.tbAVC6_aiScale4_PrimaryCal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_PrimaryCal1y.TabIndex = 196
        Me.tbAVC6_aiScale4_PrimaryCal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_PrimaryCal1x
        '
        Me.tbAVC6_aiScale4_PrimaryCal1x.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_aiScale4_PrimaryCal1x.Location = New System.Drawing.Point(199, 71)
        Me.tbAVC6_aiScale4_PrimaryCal1x.Name = "tbAVC6_aiScale4_PrimaryCal1x"
        Me.tbAVC6_aiScale4_PrimaryCal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_PrimaryCal1x.TabIndex = 195
        Me.tbAVC6_aiScale4_PrimaryCal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_FullScaleInput
        '
        Me.tbAVC6_aiScale4_FullScaleInput.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_aiScale4_FullScaleInput.Location = New System.Drawing.Point(199, 19)
        Me.tbAVC6_aiScale4_FullScaleInput.Name = "tbAVC6_aiScale4_FullScaleInput"
        Me.tbAVC6_aiScale4_FullScaleInput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_FullScaleInput.TabIndex = 194
        Me.tbAVC6_aiScale4_FullScaleInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_SecondaryCal1x
        '
        Me.tbAVC6_aiScale4_SecondaryCal1x.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_aiScale4_SecondaryCal1x.Location = New System.Drawing.Point(199, 305)
        Me.tbAVC6_aiScale4_SecondaryCal1x.Name = "tbAVC6_aiScale4_SecondaryCal1x"
        Me.tbAVC6_aiScale4_SecondaryCal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_SecondaryCal1x.TabIndex = 193
        Me.tbAVC6_aiScale4_SecondaryCal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label952
        '
        Me.Label952.AutoSize = True
        Me.Label952.BackColor = System.Drawing.SystemColors.Window
        Me.Label952.Location = New System.Drawing.Point(112, 438)
        Me.Label952.Name = "Label952"
        Me.Label952.Size = New System.Drawing.Size(81, 13)
        Me.Label952.TabIndex = 192
        Me.Label952.Text = "Maximum Input:"
        '
        'Label953
        '
        Me.Label953.AutoSize = True
        Me.Label953.BackColor = System.Drawing.SystemColors.Window
        Me.Label953.Location = New System.Drawing.Point(107, 22)
        Me.Label953.Name = "Label953"
        Me.Label953.Size = New System.Drawing.Size(83, 13)
        Me.Label953.TabIndex = 178
        Me.Label953.Text = "Full Scale Input:"
        '
        'Label954
        '
        Me.Label954.AutoSize = True
        Me.Label954.BackColor = System.Drawing.SystemColors.Window
        Me.Label954.Location = New System.Drawing.Point(53, 74)
        Me.Label954.Name = "Label954"
        Me.Label954.Size = New System.Drawing.Size(137, 13)
        Me.Label954.TabIndex = 179
        Me.Label954.Text = "Primary Calibration Point 1x:"
        '
        'Label955
        '
        Me.Label955.AutoSize = True
        Me.Label955.BackColor = System.Drawing.SystemColors.Window
        Me.Label955.Location = New System.Drawing.Point(112, 412)
        Me.Label955.Name = "Label955"
        Me.Label955.Size = New System.Drawing.Size(78, 13)
        Me.Label955.TabIndex = 191
        Me.Label955.Text = "Minimum Input:"
        '
        'Label956
        '
        Me.Label956.AutoSize = True
        Me.Label956.BackColor = System.Drawing.SystemColors.Window
        Me.Label956.Location = New System.Drawing.Point(53, 100)
        Me.Label956.Name = "Label956"
        Me.Label956.Size = New System.Drawing.Size(137, 13)
        Me.Label956.TabIndex = 180
        Me.Label956.Text = "Primary Calibration Point 1y:"
        '
        'Label957
        '
        Me.Label957.AutoSize = True
        Me.Label957.BackColor = System.Drawing.SystemColors.Window
        Me.Label957.Location = New System.Drawing.Point(56, 124)
        Me.Label957.Name = "Label957"
        Me.Label957.Size = New System.Drawing.Size(137, 13)
        Me.Label957.TabIndex = 181
        Me.Label957.Text = "Primary Calibration Point 2x:"
        '
        'Label958
        '
        Me.Label958.AutoSize = True
        Me.Label958.BackColor = System.Drawing.SystemColors.Window
        Me.Label958.Location = New System.Drawing.Point(39, 386)
        Me.Label958.Name = "Label958"
        Me.Label958.Size = New System.Drawing.Size(154, 13)
        Me.Label958.TabIndex = 190
        Me.Label958.Text = "Secondary Calibration Point 2y:"
        '
        'Label959
        '
        Me.Label959.AutoSize = True
        Me.Label959.BackColor = System.Drawing.SystemColors.Window
        Me.Label959.Location = New System.Drawing.Point(156, 178)
        Me.Label959.Name = "Label959"
        Me.Label959.Size = New System.Drawing.Size(34, 13)
        Me.Label959.TabIndex = 182
        Me.Label959.Text = "Type:"
        '
        'Label960
        '
        Me.Label960.AutoSize = True
        Me.Label960.BackColor = System.Drawing.SystemColors.Window
        Me.Label960.Location = New System.Drawing.Point(96, 204)
        Me.Label960.Name = "Label960"
        Me.Label960.Size = New System.Drawing.Size(94, 13)
        Me.Label960.TabIndex = 183
        Me.Label960.Text = "Type Parameter 1:"
        '
        'Label961
        '
        Me.Label961.AutoSize = True
        Me.Label961.BackColor = System.Drawing.SystemColors.Window
        Me.Label961.Location = New System.Drawing.Point(39, 360)
        Me.Label961.Name = "Label961"
        Me.Label961.Size = New System.Drawing.Size(154, 13)
        Me.Label961.TabIndex = 189
        Me.Label961.Text = "Secondary Calibration Point 2x:"
        '
        'Label962
        '
        Me.Label962.AutoSize = True
        Me.Label962.BackColor = System.Drawing.SystemColors.Window
        Me.Label962.Location = New System.Drawing.Point(96, 230)
        Me.Label962.Name = "Label962"
        Me.Label962.Size = New System.Drawing.Size(94, 13)
        Me.Label962.TabIndex = 184
        Me.Label962.Text = "Type Parameter 2:"
        '
        'Label963
        '
        Me.Label963.AutoSize = True
        Me.Label963.BackColor = System.Drawing.SystemColors.Window
        Me.Label963.Location = New System.Drawing.Point(96, 256)
        Me.Label963.Name = "Label963"
        Me.Label963.Size = New System.Drawing.Size(94, 13)
        Me.Label963.TabIndex = 185
        Me.Label963.Text = "Type Parameter 3:"
        '
        'Label964
        '
        Me.Label964.AutoSize = True
        Me.Label964.BackColor = System.Drawing.SystemColors.Window
        Me.Label964.Location = New System.Drawing.Point(39, 334)
        Me.Label964.Name = "Label964"
        Me.Label964.Size = New System.Drawing.Size(154, 13)
        Me.Label964.TabIndex = 188
        Me.Label964.Text = "Secondary Calibration Point 1y:"
        '
        'Label965
        '
        Me.Label965.AutoSize = True
        Me.Label965.BackColor = System.Drawing.SystemColors.Window
        Me.Label965.Location = New System.Drawing.Point(96, 282)
        Me.Label965.Name = "Label965"
        Me.Label965.Size = New System.Drawing.Size(94, 13)
        Me.Label965.TabIndex = 186
        Me.Label965.Text = "Type Parameter 4:"
        '
        'Label966
        '
        Me.Label966.AutoSize = True
        Me.Label966.BackColor = System.Drawing.SystemColors.Window
        Me.Label966.Location = New System.Drawing.Point(39, 309)
        Me.Label966.Name = "Label966"
        Me.Label966.Size = New System.Drawing.Size(154, 13)
        Me.Label966.TabIndex = 187
        Me.Label966.Text = "Secondary Calibration Point 1x:"
        '
        'gbAoScale1
        '
        Me.gbAoScale1.BackColor = System.Drawing.SystemColors.Window
        Me.gbAoScale1.Controls.Add(Me.Label967)
        Me.gbAoScale1.Controls.Add(Me.tbAVC6_aoScale1Cal2y)
        Me.gbAoScale1.Controls.Add(Me.Label968)
        Me.gbAoScale1.Controls.Add(Me.Label969)
        Me.gbAoScale1.Controls.Add(Me.Label970)
        Me.gbAoScale1.Controls.Add(Me.Label971)
        Me.gbAoScale1.Controls.Add(Me.Label972)
        Me.gbAoScale1.Controls.Add(Me.Label973)
        Me.gbAoScale1.Controls.Add(Me.Label974)
        Me.gbAoScale1.Controls.Add(Me.Label975)
        Me.gbAoScale1.Controls.Add(Me.tbAVC6_aoScale1)
        Me.gbAoScale1.Controls.Add(Me.tbAVC6_aoScale1MaxOutput)
        Me.gbAoScale1.Controls.Add(Me.tbAVC6_aoScale1MinOutput)
        Me.gbAoScale1.Controls.Add(Me.tbAVC6_aoScale1Cal2x)
        Me.gbAoScale1.Controls.Add(Me.tbAVC6_aoScale1Cal1y)
        Me.gbAoScale1.Controls.Add(Me.tbAVC6_aoScale1Cal1x)
        Me.gbAoScale1.Controls.Add(Me.tbAVC6_aoScale1FullScaleOutput)
        Me.gbAoScale1.Controls.Add(Me.Label976)
        Me.gbAoScale1.Controls.Add(Me.Label977)
        Me.gbAoScale1.Controls.Add(Me.Label978)
        Me.gbAoScale1.Controls.Add(Me.Label979)
        Me.gbAoScale1.Controls.Add(Me.Label980)
        Me.gbAoScale1.Controls.Add(Me.Label981)
        Me.gbAoScale1.Controls.Add(Me.Label982)
        Me.gbAoScale1.Location = New System.Drawing.Point(125, 96)
        Me.gbAoScale1.Name = "gbAoScale1"
        Me.gbAoScale1.Size = New System.Drawing.Size(543, 246)
        Me.gbAoScale1.TabIndex = 4
        Me.gbAoScale1.TabStop = False
        Me.gbAoScale1.Text = "Analog Output 1 Scale"
        Me.gbAoScale1.Visible = False
        '
        'Label967
        '
        Me.Label967.AutoSize = True
        Me.Label967.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label967.Location = New System.Drawing.Point(317, 155)
        Me.Label967.Name = "Label967"
        Me.Label967.Size = New System.Drawing.Size(116, 13)
        Me.Label967.TabIndex = 222
        Me.Label967.Text = "(Point 2 - Y Coordinate)"
        '
        'tbAVC6_aoScale1Cal2y
        '
        Me.tbAVC6_aoScale1Cal2y.Location = New System.Drawing.Point(199, 149)
        Me.tbAVC6_aoScale1Cal2y.Name = "tbAVC6_aoScale1Cal2y"
        Me.tbAVC6_aoScale1Cal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale1Cal2y.TabIndex = 221
        Me.tbAVC6_aoScale1Cal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label968
        '
        Me.Label968.AutoSize = True
        Me.Label968.Location = New System.Drawing.Point(98, 149)
        Me.Label968.Name = "Label968"
        Me.Label968.Size = New System.Drawing.Size(100, 13)
        Me.Label968.TabIndex = 220
        Me.Label968.Text = "Calibration Point 2y:"
        '
        'Label969
        '
        Me.Label969.AutoSize = True
        Me.Label969.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label969.Location = New System.Drawing.Point(317, 22)
        Me.Label969.Name = "Label969"
        Me.Label969.Size = New System.Drawing.Size(52, 13)
        Me.Label969.TabIndex = 219
        Me.Label969.Text = "(Channel)"
        '
        'Label970
        '
        Me.Label970.AutoSize = True
        Me.Label970.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label970.Location = New System.Drawing.Point(317, 207)
        Me.Label970.Name = "Label970"
        Me.Label970.Size = New System.Drawing.Size(170, 13)
        Me.Label970.TabIndex = 218
        Me.Label970.Text = "(Maximum Bit Value on the Output)"
        '
        'Label971
        '
        Me.Label971.AutoSize = True
        Me.Label971.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label971.Location = New System.Drawing.Point(317, 181)
        Me.Label971.Name = "Label971"
        Me.Label971.Size = New System.Drawing.Size(167, 13)
        Me.Label971.TabIndex = 217
        Me.Label971.Text = "(Minimum Bit Value on the Output)"
        '
        'Label972
        '
        Me.Label972.AutoSize = True
        Me.Label972.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label972.Location = New System.Drawing.Point(317, 129)
        Me.Label972.Name = "Label972"
        Me.Label972.Size = New System.Drawing.Size(116, 13)
        Me.Label972.TabIndex = 216
        Me.Label972.Text = "(Point 2 - X Coordinate)"
        '
        'Label973
        '
        Me.Label973.AutoSize = True
        Me.Label973.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label973.Location = New System.Drawing.Point(317, 103)
        Me.Label973.Name = "Label973"
        Me.Label973.Size = New System.Drawing.Size(116, 13)
        Me.Label973.TabIndex = 215
        Me.Label973.Text = "(Point 1 - Y Coordinate)"
        '
        'Label974
        '
        Me.Label974.AutoSize = True
        Me.Label974.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label974.Location = New System.Drawing.Point(317, 77)
        Me.Label974.Name = "Label974"
        Me.Label974.Size = New System.Drawing.Size(116, 13)
        Me.Label974.TabIndex = 214
        Me.Label974.Text = "(Point 1 - X Coordinate)"
        '
        'Label975
        '
        Me.Label975.AutoSize = True
        Me.Label975.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label975.Location = New System.Drawing.Point(317, 48)
        Me.Label975.Name = "Label975"
        Me.Label975.Size = New System.Drawing.Size(130, 13)
        Me.Label975.TabIndex = 213
        Me.Label975.Text = "(Analog Output Full Scale)"
        '
        'tbAVC6_aoScale1
        '
        Me.tbAVC6_aoScale1.Location = New System.Drawing.Point(199, 19)
        Me.tbAVC6_aoScale1.Name = "tbAVC6_aoScale1"
        Me.tbAVC6_aoScale1.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale1.TabIndex = 212
        Me.tbAVC6_aoScale1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale1MaxOutput
        '
        Me.tbAVC6_aoScale1MaxOutput.Location = New System.Drawing.Point(199, 201)
        Me.tbAVC6_aoScale1MaxOutput.Name = "tbAVC6_aoScale1MaxOutput"
        Me.tbAVC6_aoScale1MaxOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale1MaxOutput.TabIndex = 211
        Me.tbAVC6_aoScale1MaxOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale1MinOutput
        '
        Me.tbAVC6_aoScale1MinOutput.Location = New System.Drawing.Point(199, 175)
        Me.tbAVC6_aoScale1MinOutput.Name = "tbAVC6_aoScale1MinOutput"
        Me.tbAVC6_aoScale1MinOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale1MinOutput.TabIndex = 210
        Me.tbAVC6_aoScale1MinOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale1Cal2x
        '
        Me.tbAVC6_aoScale1Cal2x.Location = New System.Drawing.Point(199, 123)
        Me.tbAVC6_aoScale1Cal2x.Name = "tbAVC6_aoScale1Cal2x"
        Me.tbAVC6_aoScale1Cal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale1Cal2x.TabIndex = 209
        Me.tbAVC6_aoScale1Cal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale1Cal1y
        '
        Me.tbAVC6_aoScale1Cal1y.Location = New System.Drawing.Point(199, 97)
        Me.tbAVC6_aoScale1Cal1y.Name = "tbAVC6_aoScale1Cal1y"
        Me.tbAVC6_aoScale1Cal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale1Cal1y.TabIndex = 208
        Me.tbAVC6_aoScale1Cal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale1Cal1x
        '
        Me.tbAVC6_aoScale1Cal1x.Location = New System.Drawing.Point(199, 71)
        Me.tbAVC6_aoScale1Cal1x.Name = "tbAVC6_aoScale1Cal1x"
        Me.tbAVC6_aoScale1Cal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale1Cal1x.TabIndex = 207
        Me.tbAVC6_aoScale1Cal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale1FullScaleOutput
        '
        Me.tbAVC6_aoScale1FullScaleOutput.Location = New System.Drawing.Point(199, 45)
        Me.tbAVC6_aoScale1FullScaleOutput.Name = "tbAVC6_aoScale1FullScaleOutput"
        Me.tbAVC6_aoScale1FullScaleOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale1FullScaleOutput.TabIndex = 206
        Me.tbAVC6_aoScale1FullScaleOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label976
        '
        Me.Label976.AutoSize = True
        Me.Label976.Location = New System.Drawing.Point(107, 48)
        Me.Label976.Name = "Label976"
        Me.Label976.Size = New System.Drawing.Size(91, 13)
        Me.Label976.TabIndex = 199
        Me.Label976.Text = "Full Scale Output:"
        '
        'Label977
        '
        Me.Label977.AutoSize = True
        Me.Label977.Location = New System.Drawing.Point(98, 74)
        Me.Label977.Name = "Label977"
        Me.Label977.Size = New System.Drawing.Size(100, 13)
        Me.Label977.TabIndex = 200
        Me.Label977.Text = "Calibration Point 1x:"
        '
        'Label978
        '
        Me.Label978.AutoSize = True
        Me.Label978.Location = New System.Drawing.Point(98, 100)
        Me.Label978.Name = "Label978"
        Me.Label978.Size = New System.Drawing.Size(100, 13)
        Me.Label978.TabIndex = 201
        Me.Label978.Text = "Calibration Point 1y:"
        '
        'Label979
        '
        Me.Label979.AutoSize = True
        Me.Label979.Location = New System.Drawing.Point(98, 125)
        Me.Label979.Name = "Label979"
        Me.Label979.Size = New System.Drawing.Size(100, 13)
        Me.Label979.TabIndex = 202
        Me.Label979.Text = "Calibration Point 2x:"
        '
        'Label980
        '
        Me.Label980.AutoSize = True
        Me.Label980.Location = New System.Drawing.Point(112, 178)
        Me.Label980.Name = "Label980"
        Me.Label980.Size = New System.Drawing.Size(86, 13)
        Me.Label980.TabIndex = 203
        Me.Label980.Text = "Minimum Output:"
        '
        'Label981
        '
        Me.Label981.AutoSize = True
        Me.Label981.Location = New System.Drawing.Point(109, 204)
        Me.Label981.Name = "Label981"
        Me.Label981.Size = New System.Drawing.Size(89, 13)
        Me.Label981.TabIndex = 204
        Me.Label981.Text = "Maximum Output:"
        '
        'Label982
        '
        Me.Label982.AutoSize = True
        Me.Label982.Location = New System.Drawing.Point(69, 22)
        Me.Label982.Name = "Label982"
        Me.Label982.Size = New System.Drawing.Size(129, 13)
        Me.Label982.TabIndex = 205
        Me.Label982.Text = "Analog Output 1 Channel:"
        '
        'gbAoScale2
        '
        Me.gbAoScale2.BackColor = System.Drawing.SystemColors.Window
        Me.gbAoScale2.Controls.Add(Me.Label983)
        Me.gbAoScale2.Controls.Add(Me.tbAVC6_aoScale2Cal2y)
        Me.gbAoScale2.Controls.Add(Me.Label984)
        Me.gbAoScale2.Controls.Add(Me.Label985)
        Me.gbAoScale2.Controls.Add(Me.Label986)
        Me.gbAoScale2.Controls.Add(Me.Label987)
        Me.gbAoScale2.Controls.Add(Me.Label988)
        Me.gbAoScale2.Controls.Add(Me.Label989)
        Me.gbAoScale2.Controls.Add(Me.Label990)
        Me.gbAoScale2.Controls.Add(Me.Label991)
        Me.gbAoScale2.Controls.Add(Me.tbAVC6_aoScale2)
        Me.gbAoScale2.Controls.Add(Me.tbAVC6_aoScale2MaxOutput)
        Me.gbAoScale2.Controls.Add(Me.tbAVC6_aoScale2MinOutput)
        Me.gbAoScale2.Controls.Add(Me.tbAVC6_aoScale2Cal2x)
        Me.gbAoScale2.Controls.Add(Me.tbAVC6_aoScale2Cal1y)
        Me.gbAoScale2.Controls.Add(Me.tbAVC6_aoScale2Cal1x)
        Me.gbAoScale2.Controls.Add(Me.tbAVC6_aoScale2FullScaleOutput)
        Me.gbAoScale2.Controls.Add(Me.Label992)
        Me.gbAoScale2.Controls.Add(Me.Label993)
        Me.gbAoScale2.Controls.Add(Me.Label994)
        Me.gbAoScale2.Controls.Add(Me.Label995)
        Me.gbAoScale2.Controls.Add(Me.Label996)
        Me.gbAoScale2.Controls.Add(Me.Label997)
        Me.gbAoScale2.Controls.Add(Me.Label998)
        Me.gbAoScale2.Location = New System.Drawing.Point(773, 141)
        Me.gbAoScale2.Name = "gbAoScale2"
        Me.gbAoScale2.Size = New System.Drawing.Size(543, 247)
        Me.gbAoScale2.TabIndex = 4
        Me.gbAoScale2.TabStop = False
        Me.gbAoScale2.Text = "Analog Output 2 Scale"
        Me.gbAoScale2.Visible = False
        '
        'Label983
        '
        Me.Label983.AutoSize = True
        Me.Label983.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label983.Location = New System.Drawing.Point(317, 155)
        Me.Label983.Name = "Label983"
        Me.Label983.Size = New System.Drawing.Size(116, 13)
        Me.Label983.TabIndex = 246
        Me.Label983.Text = "(Point 2 - Y Coordinate)"
        '
        'tbAVC6_aoScale2Cal2y
        '
        Me.tbAVC6_aoScale2Cal2y.Location = New System.Drawing.Point(199, 149)
        Me.tbAVC6_aoScale2Cal2y.Name = "tbAVC6_aoScale2Cal2y"
        Me.tbAVC6_aoScale2Cal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale2Cal2y.TabIndex = 245
        Me.tbAVC6_aoScale2Cal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label984
        '
        Me.Label984.AutoSize = True
        Me.Label984.Location = New System.Drawing.Point(98, 149)
        Me.Label984.Name = "Label984"
        Me.Label984.Size = New System.Drawing.Size(100, 13)
        Me.Label984.TabIndex = 244
        Me.Label984.Text = "Calibration Point 2y:"
        '
        'Label985
        '
        Me.Label985.AutoSize = True
        Me.Label985.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label985.Location = New System.Drawing.Point(317, 22)
        Me.Label985.Name = "Label985"
        Me.Label985.Size = New System.Drawing.Size(52, 13)
        Me.Label985.TabIndex = 243
        Me.Label985.Text = "(Channel)"
        '
        'Label986
        '
        Me.Label986.AutoSize = True
        Me.Label986.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label986.Location = New System.Drawing.Point(317, 207)
        Me.Label986.Name = "Label986"
        Me.Label986.Size = New System.Drawing.Size(170, 13)
        Me.Label986.TabIndex = 242
        Me.Label986.Text = "(Maximum Bit Value on the Output)"
        '
        'Label987
        '
        Me.Label987.AutoSize = True
        Me.Label987.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label987.Location = New System.Drawing.Point(317, 181)
        Me.Label987.Name = "Label987"
        Me.Label987.Size = New System.Drawing.Size(167, 13)
        Me.Label987.TabIndex = 241
        Me.Label987.Text = "(Minimum Bit Value on the Output)"
        '
        'Label988
        '
        Me.Label988.AutoSize = True
        Me.Label988.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label988.Location = New System.Drawing.Point(317, 129)
        Me.Label988.Name = "Label988"
        Me.Label988.Size = New System.Drawing.Size(116, 13)
        Me.Label988.TabIndex = 240
        Me.Label988.Text = "(Point 2 - X Coordinate)"
        '
        'Label989
        '
        Me.Label989.AutoSize = True
        Me.Label989.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label989.Location = New System.Drawing.Point(317, 103)
        Me.Label989.Name = "Label989"
        Me.Label989.Size = New System.Drawing.Size(116, 13)
        Me.Label989.TabIndex = 239
        Me.Label989.Text = "(Point 1 - Y Coordinate)"
        '
        'Label990
        '
        Me.Label990.AutoSize = True
        Me.Label990.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label990.Location = New System.Drawing.Point(317, 77)
        Me.Label990.Name = "Label990"
        Me.Label990.Size = New System.Drawing.Size(116, 13)
        Me.Label990.TabIndex = 238
        Me.Label990.Text = "(Point 1 - X Coordinate)"
        '
        'Label991
        '
        Me.Label991.AutoSize = True
        Me.Label991.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label991.Location = New System.Drawing.Point(317, 48)
        Me.Label991.Name = "Label991"
        Me.Label991.Size = New System.Drawing.Size(130, 13)
        Me.Label991.TabIndex = 237
        Me.Label991.Text = "(Analog Output Full Scale)"
        '
        'tbAVC6_aoScale2
        '
        Me.tbAVC6_aoScale2.Location = New System.Drawing.Point(199, 19)
        Me.tbAVC6_aoScale2.Name = "tbAVC6_aoScale2"
        Me.tbAVC6_aoScale2.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale2.TabIndex = 236
        Me.tbAVC6_aoScale2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale2MaxOutput
        '
        Me.tbAVC6_aoScale2MaxOutput.Location = New System.Drawing.Point(199, 201)
        Me.tbAVC6_aoScale2MaxOutput.Name = "tbAVC6_aoScale2MaxOutput"
        Me.tbAVC6_aoScale2MaxOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale2MaxOutput.TabIndex = 235
        Me.tbAVC6_aoScale2MaxOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale2MinOutput
        '
        Me.tbAVC6_aoScale2MinOutput.Location = New System.Drawing.Point(199, 175)
        Me.tbAVC6_aoScale2MinOutput.Name = "tbAVC6_aoScale2MinOutput"
        Me.tbAVC6_aoScale2MinOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale2MinOutput.TabIndex = 234
        Me.tbAVC6_aoScale2MinOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale2Cal2x
        '
        Me.tbAVC6_aoScale2Cal2x.Location = New System.Drawing.Point(199, 123)
        Me.tbAVC6_aoScale2Cal2x.Name = "tbAVC6_aoScale2Cal2x"
        Me.tbAVC6_aoScale2Cal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale2Cal2x.TabIndex = 233
        Me.tbAVC6_aoScale2Cal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale2Cal1y
        '
        Me.tbAVC6_aoScale2Cal1y.Location = New System.Drawing.Point(199, 97)
        Me.tbAVC6_aoScale2Cal1y.Name = "tbAVC6_aoScale2Cal1y"
        Me.tbAVC6_aoScale2Cal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale2Cal1y.TabIndex = 232
        Me.tbAVC6_aoScale2Cal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale2Cal1x
        '
        Me.tbAVC6_aoScale2Cal1x.Location = New System.Drawing.Point(199, 71)
        Me.tbAVC6_aoScale2Cal1x.Name = "tbAVC6_aoScale2Cal1x"
        Me.tbAVC6_aoScale2Cal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale2Cal1x.TabIndex = 231
        Me.tbAVC6_aoScale2Cal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale2FullScaleOutput
        '
        Me.tbAVC6_aoScale2FullScaleOutput.Location = New System.Drawing.Point(199, 45)
        Me.tbAVC6_aoScale2FullScaleOutput.Name = "tbAVC6_aoScale2FullScaleOutput"
        Me.tbAVC6_aoScale2FullScaleOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale2FullScaleOutput.TabIndex = 230
        Me.tbAVC6_aoScale2FullScaleOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label992
        '
        Me.Label992.AutoSize = True
        Me.Label992.Location = New System.Drawing.Point(107, 48)
        Me.Label992.Name = "Label992"
        Me.Label992.Size = New System.Drawing.Size(91, 13)
        Me.Label992.TabIndex = 223
        Me.Label992.Text = "Full Scale Output:"
        '
        'Label993
        '
        Me.Label993.AutoSize = True
        Me.Label993.Location = New System.Drawing.Point(98, 74)
        Me.Label993.Name = "Label993"
        Me.Label993.Size = New System.Drawing.Size(100, 13)
        Me.Label993.TabIndex = 224
        Me.Label993.Text = "Calibration Point 1x:"
        '
        'Label994
        '
        Me.Label994.AutoSize = True
        Me.Label994.Location = New System.Drawing.Point(98, 100)
        Me.Label994.Name = "Label994"
        Me.Label994.Size = New System.Drawing.Size(100, 13)
        Me.Label994.TabIndex = 225
        Me.Label994.Text = "Calibration Point 1y:"
        '
        'Label995
        '
        Me.Label995.AutoSize = True
        Me.Label995.Location = New System.Drawing.Point(98, 125)
        Me.Label995.Name = "Label995"
        Me.Label995.Size = New System.Drawing.Size(100, 13)
        Me.Label995.TabIndex = 226
        Me.Label995.Text = "Calibration Point 2x:"
        '
        'Label996
        '
        Me.Label996.AutoSize = True
        Me.Label996.Location = New System.Drawing.Point(112, 178)
        Me.Label996.Name = "Label996"
        Me.Label996.Size = New System.Drawing.Size(86, 13)
        Me.Label996.TabIndex = 227
        Me.Label996.Text = "Minimum Output:"
        '
        'Label997
        '
        Me.Label997.AutoSize = True
        Me.Label997.Location = New System.Drawing.Point(109, 204)
        Me.Label997.Name = "Label997"
        Me.Label997.Size = New System.Drawing.Size(89, 13)
        Me.Label997.TabIndex = 228
        Me.Label997.Text = "Maximum Output:"
        '
        'Label998
        '
        Me.Label998.AutoSize = True
        Me.Label998.Location = New System.Drawing.Point(69, 22)
        Me.Label998.Name = "Label998"
        Me.Label998.Size = New System.Drawing.Size(129, 13)
        Me.Label998.TabIndex = 229
        Me.Label998.Text = "Analog Output 2 Channel:"
        '
        'gbAoScale3
        '
        Me.gbAoScale3.BackColor = System.Drawing.SystemColors.Window
        Me.gbAoScale3.Controls.Add(Me.Label999)
        Me.gbAoScale3.Controls.Add(Me.tbAVC6_aoScale3Cal2y)
        Me.gbAoScale3.Controls.Add(Me.Label1000)
        Me.gbAoScale3.Controls.Add(Me.Label1001)
        Me.gbAoScale3.Controls.Add(Me.Label1002)
        Me.gbAoScale3.Controls.Add(Me.Label1003)
        Me.gbAoScale3.Controls.Add(Me.Label1004)
        Me.gbAoScale3.Controls.Add(Me.Label1005)
        Me.gbAoScale3.Controls.Add(Me.Label1006)
        Me.gbAoScale3.Controls.Add(Me.Label1007)
        Me.gbAoScale3.Controls.Add(Me.tbAVC6_aoScale3)
        Me.gbAoScale3.Controls.Add(Me.tbAVC6_aoScale3MaxOutput)
        Me.gbAoScale3.Controls.Add(Me.tbAVC6_aoScale3MinOutput)
        Me.gbAoScale3.Controls.Add(Me.tbAVC6_aoScale3Cal2x)
        Me.gbAoScale3.Controls.Add(Me.tbAVC6_aoScale3Cal1y)
        Me.gbAoScale3.Controls.Add(Me.tbAVC6_aoScale3Cal1x)
        Me.gbAoScale3.Controls.Add(Me.tbAVC6_aoScale3FullScaleOutput)
        Me.gbAoScale3.Controls.Add(Me.Label1008)
        Me.gbAoScale3.Controls.Add(Me.Label1009)
        Me.gbAoScale3.Controls.Add(Me.Label1010)
        Me.gbAoScale3.Controls.Add(Me.Label1011)
        Me.gbAoScale3.Controls.Add(Me.Label1012)
        Me.gbAoScale3.Controls.Add(Me.Label1013)
        Me.gbAoScale3.Controls.Add(Me.Label1014)
        Me.gbAoScale3.Location = New System.Drawing.Point(125, 96)
        Me.gbAoScale3.Name = "gbAoScale3"
        Me.gbAoScale3.Size = New System.Drawing.Size(543, 247)
        Me.gbAoScale3.TabIndex = 4
        Me.gbAoScale3.TabStop = False
        Me.gbAoScale3.Text = "Analog Output 3 Scale"
        Me.gbAoScale3.Visible = False
        '
        'Label999
        '
        Me.Label999.AutoSize = True
        Me.Label999.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label999.Location = New System.Drawing.Point(317, 155)
        Me.Label999.Name = "Label999"
        Me.Label999.Size = New System.Drawing.Size(116, 13)
        Me.Label999.TabIndex = 270
        Me.Label999.Text = "(Point 2 - Y Coordinate)"
        '
        'tbAVC6_aoScale3Cal2y
        '
        Me.tbAVC6_aoScale3Cal2y.Location = New System.Drawing.Point(199, 149)
        Me.tbAVC6_aoScale3Cal2y.Name = "tbAVC6_aoScale3Cal2y"
        Me.tbAVC6_aoScale3Cal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale3Cal2y.TabIndex = 269
        Me.tbAVC6_aoScale3Cal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1000
        '
        Me.Label1000.AutoSize = True
        Me.Label1000.Location = New System.Drawing.Point(98, 149)
        Me.Label1000.Name = "Label1000"
        Me.Label1000.Size = New System.Drawing.Size(100, 13)
        Me.Label1000.TabIndex = 268
        Me.Label1000.Text = "Calibration Point 2y:"
        '
        'Label1001
        '
        Me.Label1001.AutoSize = True
        Me.Label1001.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1001.Location = New System.Drawing.Point(317, 22)
        Me.Label1001.Name = "Label1001"
        Me.Label1001.Size = New System.Drawing.Size(52, 13)
        Me.Label1001.TabIndex = 267
        Me.Label1001.Text = "(Channel)"
        '
        'Label1002
        '
        Me.Label1002.AutoSize = True
        Me.Label1002.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub


End Class
