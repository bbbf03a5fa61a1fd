Partial Class frmAVCPrint
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        '
        'Label881
        '
        Label881.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label881.Location = New System.Drawing.Point(317, 77)
        Label881.Name = "Label881"
        Label881.Size = New System.Drawing.Size(153, 13)
        Label881.TabIndex = 161
        Label881.Text = "(Primary Point 1 - X Coordinate)"
        '
        'Label882
        '
        Label882.AutoSize = True
        Label882.BackColor = System.Drawing.SystemColors.Window
        Label882.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label882.Location = New System.Drawing.Point(317, 22)
        Label882.Name = "Label882"
        Label882.Size = New System.Drawing.Size(122, 13)
        Label882.TabIndex = 160
        Label882.Text = "(Analog Input Full Scale)"
        '
        'Label883
        '
        Label883.AutoSize = True
        Label883.BackColor = System.Drawing.SystemColors.Window
        Label883.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label883.Location = New System.Drawing.Point(317, 311)
        Label883.Name = "Label883"
        Label883.Size = New System.Drawing.Size(170, 13)
        Label883.TabIndex = 169
        Label883.Text = "(Secondary Point 1 - X Coordinate)"
        '
        'tbAVC6_aiScale2_MaxInput
        '
        tbAVC6_aiScale2_MaxInput.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale2_MaxInput.Location = New System.Drawing.Point(199, 435)
        tbAVC6_aiScale2_MaxInput.Name = "tbAVC6_aiScale2_MaxInput"
        tbAVC6_aiScale2_MaxInput.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_MaxInput.TabIndex = 159
        tbAVC6_aiScale2_MaxInput.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_MinInput
        '
        tbAVC6_aiScale2_MinInput.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale2_MinInput.Location = New System.Drawing.Point(199, 409)
        tbAVC6_aiScale2_MinInput.Name = "tbAVC6_aiScale2_MinInput"
        tbAVC6_aiScale2_MinInput.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_MinInput.TabIndex = 158
        tbAVC6_aiScale2_MinInput.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_SecondaryCal2y
        '
        tbAVC6_aiScale2_SecondaryCal2y.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale2_SecondaryCal2y.Location = New System.Drawing.Point(199, 383)
        tbAVC6_aiScale2_SecondaryCal2y.Name = "tbAVC6_aiScale2_SecondaryCal2y"
        tbAVC6_aiScale2_SecondaryCal2y.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_SecondaryCal2y.TabIndex = 157
        tbAVC6_aiScale2_SecondaryCal2y.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_SecondaryCal2x
        '
        tbAVC6_aiScale2_SecondaryCal2x.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale2_SecondaryCal2x.Location = New System.Drawing.Point(199, 357)
        tbAVC6_aiScale2_SecondaryCal2x.Name = "tbAVC6_aiScale2_SecondaryCal2x"
        tbAVC6_aiScale2_SecondaryCal2x.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_SecondaryCal2x.TabIndex = 156
        tbAVC6_aiScale2_SecondaryCal2x.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_SecondaryCal1y
        '
        tbAVC6_aiScale2_SecondaryCal1y.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale2_SecondaryCal1y.Location = New System.Drawing.Point(199, 331)
        tbAVC6_aiScale2_SecondaryCal1y.Name = "tbAVC6_aiScale2_SecondaryCal1y"
        tbAVC6_aiScale2_SecondaryCal1y.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_SecondaryCal1y.TabIndex = 155
        tbAVC6_aiScale2_SecondaryCal1y.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_TypeP4
        '
        tbAVC6_aiScale2_TypeP4.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale2_TypeP4.Location = New System.Drawing.Point(199, 279)
        tbAVC6_aiScale2_TypeP4.Name = "tbAVC6_aiScale2_TypeP4"
        tbAVC6_aiScale2_TypeP4.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_TypeP4.TabIndex = 154
        tbAVC6_aiScale2_TypeP4.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_TypeP3
        '
        tbAVC6_aiScale2_TypeP3.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale2_TypeP3.Location = New System.Drawing.Point(199, 253)
        tbAVC6_aiScale2_TypeP3.Name = "tbAVC6_aiScale2_TypeP3"
        tbAVC6_aiScale2_TypeP3.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_TypeP3.TabIndex = 153
        tbAVC6_aiScale2_TypeP3.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_TypeP2
        '
        tbAVC6_aiScale2_TypeP2.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale2_TypeP2.Location = New System.Drawing.Point(199, 227)
        tbAVC6_aiScale2_TypeP2.Name = "tbAVC6_aiScale2_TypeP2"
        tbAVC6_aiScale2_TypeP2.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_TypeP2.TabIndex = 152
        tbAVC6_aiScale2_TypeP2.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_TypeP1
        '
        tbAVC6_aiScale2_TypeP1.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale2_TypeP1.Location = New System.Drawing.Point(199, 201)
        tbAVC6_aiScale2_TypeP1.Name = "tbAVC6_aiScale2_TypeP1"
        tbAVC6_aiScale2_TypeP1.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_TypeP1.TabIndex = 151
        tbAVC6_aiScale2_TypeP1.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_Type
        '
        tbAVC6_aiScale2_Type.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale2_Type.Location = New System.Drawing.Point(199, 175)
        tbAVC6_aiScale2_Type.Name = "tbAVC6_aiScale2_Type"
        tbAVC6_aiScale2_Type.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_Type.TabIndex = 150
        tbAVC6_aiScale2_Type.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_PrimaryCal2x
        '
        tbAVC6_aiScale2_PrimaryCal2x.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale2_PrimaryCal2x.Location = New System.Drawing.Point(199, 123)
        tbAVC6_aiScale2_PrimaryCal2x.Name = "tbAVC6_aiScale2_PrimaryCal2x"
        tbAVC6_aiScale2_PrimaryCal2x.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_PrimaryCal2x.TabIndex = 149
        tbAVC6_aiScale2_PrimaryCal2x.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_PrimaryCal1y
        '
        tbAVC6_aiScale2_PrimaryCal1y.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale2_PrimaryCal1y.Location = New System.Drawing.Point(199, 97)
        tbAVC6_aiScale2_PrimaryCal1y.Name = "tbAVC6_aiScale2_PrimaryCal1y"
        tbAVC6_aiScale2_PrimaryCal1y.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_PrimaryCal1y.TabIndex = 148
        tbAVC6_aiScale2_PrimaryCal1y.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_PrimaryCal1x
        '
        tbAVC6_aiScale2_PrimaryCal1x.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale2_PrimaryCal1x.Location = New System.Drawing.Point(199, 71)
        tbAVC6_aiScale2_PrimaryCal1x.Name = "tbAVC6_aiScale2_PrimaryCal1x"
        tbAVC6_aiScale2_PrimaryCal1x.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_PrimaryCal1x.TabIndex = 147
        tbAVC6_aiScale2_PrimaryCal1x.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_FullScaleInput
        '
        tbAVC6_aiScale2_FullScaleInput.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale2_FullScaleInput.Location = New System.Drawing.Point(199, 19)
        tbAVC6_aiScale2_FullScaleInput.Name = "tbAVC6_aiScale2_FullScaleInput"
        tbAVC6_aiScale2_FullScaleInput.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_FullScaleInput.TabIndex = 146
        tbAVC6_aiScale2_FullScaleInput.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_SecondaryCal1x
        '
        tbAVC6_aiScale2_SecondaryCal1x.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale2_SecondaryCal1x.Location = New System.Drawing.Point(199, 305)
        tbAVC6_aiScale2_SecondaryCal1x.Name = "tbAVC6_aiScale2_SecondaryCal1x"
        tbAVC6_aiScale2_SecondaryCal1x.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_SecondaryCal1x.TabIndex = 145
        tbAVC6_aiScale2_SecondaryCal1x.TextAlign = HorizontalAlignment.Right
        '
        'Label884
        '
        Label884.AutoSize = True
        Label884.BackColor = System.Drawing.SystemColors.Window
        Label884.Location = New System.Drawing.Point(112, 438)
        Label884.Name = "Label884"
        Label884.Size = New System.Drawing.Size(81, 13)
        Label884.TabIndex = 144
        Label884.Text = "Maximum Input:"
        '
        'Label885
        '
        Label885.AutoSize = True
        Label885.BackColor = System.Drawing.SystemColors.Window
        Label885.Location = New System.Drawing.Point(107, 22)
        Label885.Name = "Label885"
        Label885.Size = New System.Drawing.Size(83, 13)
        Label885.TabIndex = 130
        Label885.Text = "Full Scale Input:"
        '
        'Label886
        '
        Label886.AutoSize = True
        Label886.BackColor = System.Drawing.SystemColors.Window
        Label886.Location = New System.Drawing.Point(53, 74)
        Label886.Name = "Label886"
        Label886.Size = New System.Drawing.Size(137, 13)
        Label886.TabIndex = 131
        Label886.Text = "Primary Calibration Point 1x:"
        '
        'Label887
        '
        Label887.AutoSize = True
        Label887.BackColor = System.Drawing.SystemColors.Window
        Label887.Location = New System.Drawing.Point(112, 412)
        Label887.Name = "Label887"
        Label887.Size = New System.Drawing.Size(78, 13)
        Label887.TabIndex = 143
        Label887.Text = "Minimum Input:"
        '
        'Label888
        '
        Label888.AutoSize = True
        Label888.BackColor = System.Drawing.SystemColors.Window
        Label888.Location = New System.Drawing.Point(53, 100)
        Label888.Name = "Label888"
        Label888.Size = New System.Drawing.Size(137, 13)
        Label888.TabIndex = 132
        Label888.Text = "Primary Calibration Point 1y:"
        '
        'Label889
        '
        Label889.AutoSize = True
        Label889.BackColor = System.Drawing.SystemColors.Window
        Label889.Location = New System.Drawing.Point(56, 124)
        Label889.Name = "Label889"
        Label889.Size = New System.Drawing.Size(137, 13)
        Label889.TabIndex = 133
        Label889.Text = "Primary Calibration Point 2x:"
        '
        'Label890
        '
        Label890.AutoSize = True
        Label890.BackColor = System.Drawing.SystemColors.Window
        Label890.Location = New System.Drawing.Point(39, 386)
        Label890.Name = "Label890"
        Label890.Size = New System.Drawing.Size(154, 13)
        Label890.TabIndex = 142
        Label890.Text = "Secondary Calibration Point 2y:"
        '
        'Label891
        '
        Label891.AutoSize = True
        Label891.BackColor = System.Drawing.SystemColors.Window
        Label891.Location = New System.Drawing.Point(156, 178)
        Label891.Name = "Label891"
        Label891.Size = New System.Drawing.Size(34, 13)
        Label891.TabIndex = 134
        Label891.Text = "Type:"
        '
        'Label892
        '
        Label892.AutoSize = True
        Label892.BackColor = System.Drawing.SystemColors.Window
        Label892.Location = New System.Drawing.Point(96, 204)
        Label892.Name = "Label892"
        Label892.Size = New System.Drawing.Size(94, 13)
        Label892.TabIndex = 135
        Label892.Text = "Type Parameter 1:"
        '
        'Label893
        '
        Label893.AutoSize = True
        Label893.BackColor = System.Drawing.SystemColors.Window
        Label893.Location = New System.Drawing.Point(39, 360)
        Label893.Name = "Label893"
        Label893.Size = New System.Drawing.Size(154, 13)
        Label893.TabIndex = 141
        Label893.Text = "Secondary Calibration Point 2x:"
        '
        'Label894
        '
        Label894.AutoSize = True
        Label894.BackColor = System.Drawing.SystemColors.Window
        Label894.Location = New System.Drawing.Point(96, 230)
        Label894.Name = "Label894"
        Label894.Size = New System.Drawing.Size(94, 13)
        Label894.TabIndex = 136
        Label894.Text = "Type Parameter 2:"
        '
        'Label895
        '
        Label895.AutoSize = True
        Label895.BackColor = System.Drawing.SystemColors.Window
        Label895.Location = New System.Drawing.Point(96, 256)
        Label895.Name = "Label895"
        Label895.Size = New System.Drawing.Size(94, 13)
        Label895.TabIndex = 137
        Label895.Text = "Type Parameter 3:"
        '
        'Label896
        '
        Label896.AutoSize = True
        Label896.BackColor = System.Drawing.SystemColors.Window
        Label896.Location = New System.Drawing.Point(39, 334)
        Label896.Name = "Label896"
        Label896.Size = New System.Drawing.Size(154, 13)
        Label896.TabIndex = 140
        Label896.Text = "Secondary Calibration Point 1y:"
        '
        'Label897
        '
        Label897.AutoSize = True
        Label897.BackColor = System.Drawing.SystemColors.Window
        Label897.Location = New System.Drawing.Point(96, 282)
        Label897.Name = "Label897"
        Label897.Size = New System.Drawing.Size(94, 13)
        Label897.TabIndex = 138
        Label897.Text = "Type Parameter 4:"
        '
        'Label898
        '
        Label898.AutoSize = True
        Label898.BackColor = System.Drawing.SystemColors.Window
        Label898.Location = New System.Drawing.Point(39, 309)
        Label898.Name = "Label898"
        Label898.Size = New System.Drawing.Size(154, 13)
        Label898.TabIndex = 139
        Label898.Text = "Secondary Calibration Point 1x:"
        '
        'gbAiScale3
        '
        gbAiScale3.BackColor = System.Drawing.SystemColors.Window
        gbAiScale3.Controls.Add(Label899)
        gbAiScale3.Controls.Add(tbAVC6_aiScale3_Vref)
        gbAiScale3.Controls.Add(Label900)
        gbAiScale3.Controls.Add(Label901)
        gbAiScale3.Controls.Add(tbAVC6_aiScale3_PrimaryCal2y)
        gbAiScale3.Controls.Add(Label902)
        gbAiScale3.Controls.Add(Label903)
        gbAiScale3.Controls.Add(Label904)
        gbAiScale3.Controls.Add(Label905)
        gbAiScale3.Controls.Add(Label906)
        gbAiScale3.Controls.Add(Label907)
        gbAiScale3.Controls.Add(Label908)
        gbAiScale3.Controls.Add(Label909)
        gbAiScale3.Controls.Add(Label910)
        gbAiScale3.Controls.Add(Label911)
        gbAiScale3.Controls.Add(Label912)
        gbAiScale3.Controls.Add(Label913)
        gbAiScale3.Controls.Add(Label914)
        gbAiScale3.Controls.Add(Label915)
        gbAiScale3.Controls.Add(Label916)
        gbAiScale3.Controls.Add(Label917)
        gbAiScale3.Controls.Add(tbAVC6_aiScale3_MaxInput)
        gbAiScale3.Controls.Add(tbAVC6_aiScale3_MinInput)
        gbAiScale3.Controls.Add(tbAVC6_aiScale3_SecondaryCal2y)
        gbAiScale3.Controls.Add(tbAVC6_aiScale3_SecondaryCal2x)
        gbAiScale3.Controls.Add(tbAVC6_aiScale3_SecondaryCal1y)
        gbAiScale3.Controls.Add(tbAVC6_aiScale3_TypeP4)
        gbAiScale3.Controls.Add(tbAVC6_aiScale3_TypeP3)
        gbAiScale3.Controls.Add(tbAVC6_aiScale3_TypeP2)
        gbAiScale3.Controls.Add(tbAVC6_aiScale3_TypeP1)
        gbAiScale3.Controls.Add(tbAVC6_aiScale3_Type)
        gbAiScale3.Controls.Add(tbAVC6_aiScale3_PrimaryCal2x)
        gbAiScale3.Controls.Add(tbAVC6_aiScale3_PrimaryCal1y)
        gbAiScale3.Controls.Add(tbAVC6_aiScale3_PrimaryCal1x)
        gbAiScale3.Controls.Add(tbAVC6_aiScale3_FullScaleInput)
        gbAiScale3.Controls.Add(tbAVC6_aiScale3_SecondaryCal1x)
        gbAiScale3.Controls.Add(Label918)
        gbAiScale3.Controls.Add(Label919)
        gbAiScale3.Controls.Add(Label920)
        gbAiScale3.Controls.Add(Label921)
        gbAiScale3.Controls.Add(Label922)
        gbAiScale3.Controls.Add(Label923)
        gbAiScale3.Controls.Add(Label924)
        gbAiScale3.Controls.Add(Label925)
        gbAiScale3.Controls.Add(Label926)
        gbAiScale3.Controls.Add(Label927)
        gbAiScale3.Controls.Add(Label928)
        gbAiScale3.Controls.Add(Label929)
        gbAiScale3.Controls.Add(Label930)
        gbAiScale3.Controls.Add(Label931)
        gbAiScale3.Controls.Add(Label932)
        gbAiScale3.Location = New System.Drawing.Point(125, 96)
        gbAiScale3.Name = "gbAiScale3"
        gbAiScale3.Size = New System.Drawing.Size(543, 476)
        gbAiScale3.TabIndex = 4
        gbAiScale3.TabStop = False
        gbAiScale3.Text = "Analog Input 3 Scale"
        gbAiScale3.Visible = False
        '
        'Label899
        '
        Label899.AutoSize = True
        Label899.BackColor = System.Drawing.SystemColors.Window
        Label899.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label899.Location = New System.Drawing.Point(317, 48)
        Label899.Name = "Label899"
        Label899.Size = New System.Drawing.Size(104, 13)
        Label899.TabIndex = 228
        Label899.Text = "(Analog Input VREF)"
        '
        'tbAVC6_aiScale3_Vref
        '
        tbAVC6_aiScale3_Vref.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale3_Vref.Location = New System.Drawing.Point(199, 45)
        tbAVC6_aiScale3_Vref.Name = "tbAVC6_aiScale3_Vref"
        tbAVC6_aiScale3_Vref.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale3_Vref.TabIndex = 227
        tbAVC6_aiScale3_Vref.TextAlign = HorizontalAlignment.Right
        '
        'Label900
        '
        Label900.AutoSize = True
        Label900.BackColor = System.Drawing.SystemColors.Window
        Label900.Location = New System.Drawing.Point(152, 48)
        Label900.Name = "Label900"
        Label900.Size = New System.Drawing.Size(38, 13)
        Label900.TabIndex = 226
        Label900.Text = "VREF:"
        '
        'Label901
        '
        Label901.AutoSize = True
        Label901.BackColor = System.Drawing.SystemColors.Window
        Label901.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label901.Location = New System.Drawing.Point(317, 155)
        Label901.Name = "Label901"
        Label901.Size = New System.Drawing.Size(153, 13)
        Label901.TabIndex = 225
        Label901.Text = "(Primary Point 2 - Y Coordinate)"
        '
        'tbAVC6_aiScale3_PrimaryCal2y
        '
        tbAVC6_aiScale3_PrimaryCal2y.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale3_PrimaryCal2y.Location = New System.Drawing.Point(199, 149)
        tbAVC6_aiScale3_PrimaryCal2y.Name = "tbAVC6_aiScale3_PrimaryCal2y"
        tbAVC6_aiScale3_PrimaryCal2y.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale3_PrimaryCal2y.TabIndex = 224
        tbAVC6_aiScale3_PrimaryCal2y.TextAlign = HorizontalAlignment.Right
        '
        'Label902
        '
        Label902.AutoSize = True
        Label902.BackColor = System.Drawing.SystemColors.Window
        Label902.Location = New System.Drawing.Point(56, 150)
        Label902.Name = "Label902"
        Label902.Size = New System.Drawing.Size(137, 13)
        Label902.TabIndex = 223
        Label902.Text = "Primary Calibration Point 2y:"
        '
        'Label903
        '
        Label903.AutoSize = True
        Label903.BackColor = System.Drawing.SystemColors.Window
        Label903.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label903.Location = New System.Drawing.Point(317, 441)
        Label903.Name = "Label903"
        Label903.Size = New System.Drawing.Size(206, 13)
        Label903.TabIndex = 222
        Label903.Text = "(Max. Input on the Analog Input 3 channel)"
        '
        'Label904
        '
        Label904.AutoSize = True
        Label904.BackColor = System.Drawing.SystemColors.Window
        Label904.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label904.Location = New System.Drawing.Point(317, 415)
        Label904.Name = "Label904"
        Label904.Size = New System.Drawing.Size(206, 13)
        Label904.TabIndex = 221
        Label904.Text = "(Min. Input on the Analog Input 3 channel)"
        '
        'Label905
        '
        Label905.AutoSize = True
        Label905.BackColor = System.Drawing.SystemColors.Window
        Label905.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label905.Location = New System.Drawing.Point(317, 389)
        Label905.Name = "Label905"
        Label905.Size = New System.Drawing.Size(170, 13)
        Label905.TabIndex = 220
        Label905.Text = "(Secondary Point 2 - Y Coordinate)"
        '
        'Label906
        '
        Label906.AutoSize = True
        Label906.BackColor = System.Drawing.SystemColors.Window
        Label906.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label906.Location = New System.Drawing.Point(317, 363)
        Label906.Name = "Label906"
        Label906.Size = New System.Drawing.Size(170, 13)
        Label906.TabIndex = 219
        Label906.Text = "(Secondary Point 2 - X Coordinate)"
        '
        'Label907
        '
        Label907.AutoSize = True
        Label907.BackColor = System.Drawing.SystemColors.Window
        Label907.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label907.Location = New System.Drawing.Point(317, 337)
        Label907.Name = "Label907"
        Label907.Size = New System.Drawing.Size(170, 13)
        Label907.TabIndex = 218
        Label907.Text = "(Secondary Point 1 - Y Coordinate)"
        '
        'Label908
        '
        Label908.AutoSize = True
        Label908.BackColor = System.Drawing.SystemColors.Window
        Label908.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label908.Location = New System.Drawing.Point(317, 285)
        Label908.Name = "Label908"
        Label908.Size = New System.Drawing.Size(166, 13)
        Label908.TabIndex = 216
        Label908.Text = "(Parameter 4 for the Analog Input)"
        '
        'Label909
        '
        Label909.AutoSize = True
        Label909.BackColor = System.Drawing.SystemColors.Window
        Label909.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label909.Location = New System.Drawing.Point(317, 259)
        Label909.Name = "Label909"
        Label909.Size = New System.Drawing.Size(166, 13)
        Label909.TabIndex = 215
        Label909.Text = "(Parameter 3 for the Analog Input)"
        '
        'Label910
        '
        Label910.AutoSize = True
        Label910.BackColor = System.Drawing.SystemColors.Window
        Label910.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label910.Location = New System.Drawing.Point(317, 233)
        Label910.Name = "Label910"
        Label910.Size = New System.Drawing.Size(166, 13)
        Label910.TabIndex = 214
        Label910.Text = "(Parameter 2 for the Analog Input)"
        '
        'Label911
        '
        Label911.AutoSize = True
        Label911.BackColor = System.Drawing.SystemColors.Window
        Label911.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label911.Location = New System.Drawing.Point(317, 207)
        Label911.Name = "Label911"
        Label911.Size = New System.Drawing.Size(166, 13)
        Label911.TabIndex = 213
        Label911.Text = "(Parameter 1 for the Analog Input)"
        '
        'Label912
        '
        Label912.AutoSize = True
        Label912.BackColor = System.Drawing.SystemColors.Window
        Label912.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label912.Location = New System.Drawing.Point(317, 181)
        Label912.Name = "Label912"
        Label912.Size = New System.Drawing.Size(197, 13)
        Label912.TabIndex = 212
        Label912.Text = "(Type of Input [Volts, Amps, Ohms, etc.])"
        '
        'Label913
        '
        Label913.AutoSize = True
        Label913.BackColor = System.Drawing.SystemColors.Window
        Label913.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label913.Location = New System.Drawing.Point(317, 129)
        Label913.Name = "Label913"
        Label913.Size = New System.Drawing.Size(153, 13)
        Label913.TabIndex = 211
        Label913.Text = "(Primary Point 2 - X Coordinate)"
        '
        'Label914
        '
        Label914.AutoSize = True
        Label914.BackColor = System.Drawing.SystemColors.Window
        Label914.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label914.Location = New System.Drawing.Point(317, 103)
        Label914.Name = "Label914"
        Label914.Size = New System.Drawing.Size(153, 13)
        Label914.TabIndex = 210
        Label914.Text = "(Primary Point 1 - Y Coordinate)"
        '
        'Label915
        '
        Label915.AutoSize = True
        Label915.BackColor = System.Drawing.SystemColors.Window
        Label915.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label915.Location = New System.Drawing.Point(317, 77)
        Label915.Name = "Label915"
        Label915.Size = New System.Drawing.Size(153, 13)
        Label915.TabIndex = 209
        Label915.Text = "(Primary Point 1 - X Coordinate)"
        '
        'Label916
        '
        Label916.AutoSize = True
        Label916.BackColor = System.Drawing.SystemColors.Window
        Label916.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label916.Location = New System.Drawing.Point(317, 22)
        Label916.Name = "Label916"
        Label916.Size = New System.Drawing.Size(122, 13)
        Label916.TabIndex = 208
        Label916.Text = "(Analog Input Full Scale)"
        '
        'Label917
        '
        Label917.AutoSize = True
        Label917.BackColor = System.Drawing.SystemColors.Window
        Label917.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label917.Location = New System.Drawing.Point(317, 311)
        Label917.Name = "Label917"
        Label917.Size = New System.Drawing.Size(170, 13)
        Label917.TabIndex = 217
        Label917.Text = "(Secondary Point 1 - X Coordinate)"
        '
        'tbAVC6_aiScale3_MaxInput
        '
        tbAVC6_aiScale3_MaxInput.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale3_MaxInput.Location = New System.Drawing.Point(199, 435)
        tbAVC6_aiScale3_MaxInput.Name = "tbAVC6_aiScale3_MaxInput"
        tbAVC6_aiScale3_MaxInput.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale3_MaxInput.TabIndex = 207
        tbAVC6_aiScale3_MaxInput.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_MinInput
        '
        tbAVC6_aiScale3_MinInput.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale3_MinInput.Location = New System.Drawing.Point(199, 409)
        tbAVC6_aiScale3_MinInput.Name = "tbAVC6_aiScale3_MinInput"
        tbAVC6_aiScale3_MinInput.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale3_MinInput.TabIndex = 206
        tbAVC6_aiScale3_MinInput.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_SecondaryCal2y
        '
        tbAVC6_aiScale3_SecondaryCal2y.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale3_SecondaryCal2y.Location = New System.Drawing.Point(199, 383)
        tbAVC6_aiScale3_SecondaryCal2y.Name = "tbAVC6_aiScale3_SecondaryCal2y"
        tbAVC6_aiScale3_SecondaryCal2y.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale3_SecondaryCal2y.TabIndex = 205
        tbAVC6_aiScale3_SecondaryCal2y.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_SecondaryCal2x
        '
        tbAVC6_aiScale3_SecondaryCal2x.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale3_SecondaryCal2x.Location = New System.Drawing.Point(199, 357)
        tbAVC6_aiScale3_SecondaryCal2x.Name = "tbAVC6_aiScale3_SecondaryCal2x"
        tbAVC6_aiScale3_SecondaryCal2x.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale3_SecondaryCal2x.TabIndex = 204
        tbAVC6_aiScale3_SecondaryCal2x.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_SecondaryCal1y
        '
        tbAVC6_aiScale3_SecondaryCal1y.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale3_SecondaryCal1y.Location = New System.Drawing.Point(199, 331)
        tbAVC6_aiScale3_SecondaryCal1y.Name = "tbAVC6_aiScale3_SecondaryCal1y"
        tbAVC6_aiScale3_SecondaryCal1y.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale3_SecondaryCal1y.TabIndex = 203
        tbAVC6_aiScale3_SecondaryCal1y.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_TypeP4
        '
        tbAVC6_aiScale3_TypeP4.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale3_TypeP4.Location = New System.Drawing.Point(199, 279)
        tbAVC6_aiScale3_TypeP4.Name = "tbAVC6_aiScale3_TypeP4"
        tbAVC6_aiScale3_TypeP4.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale3_TypeP4.TabIndex = 202
        tbAVC6_aiScale3_TypeP4.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_TypeP3
        '
        tbAVC6_aiScale3_TypeP3.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale3_TypeP3.Location = New System.Drawing.Point(199, 253)
        tbAVC6_aiScale3_TypeP3.Name = "tbAVC6_aiScale3_TypeP3"
        tbAVC6_aiScale3_TypeP3.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale3_TypeP3.TabIndex = 201
        tbAVC6_aiScale3_TypeP3.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_TypeP2
        '
        tbAVC6_aiScale3_TypeP2.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale3_TypeP2.Location = New System.Drawing.Point(199, 227)
        tbAVC6_aiScale3_TypeP2.Name = "tbAVC6_aiScale3_TypeP2"
        tbAVC6_aiScale3_TypeP2.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale3_TypeP2.TabIndex = 200
        tbAVC6_aiScale3_TypeP2.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_TypeP1
        '
        tbAVC6_aiScale3_TypeP1.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale3_TypeP1.Location = New System.Drawing.Point(199, 201)
        tbAVC6_aiScale3_TypeP1.Name = "tbAVC6_aiScale3_TypeP1"
        tbAVC6_aiScale3_TypeP1.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale3_TypeP1.TabIndex = 199
        tbAVC6_aiScale3_TypeP1.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_Type
        '
        tbAVC6_aiScale3_Type.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale3_Type.Location = New System.Drawing.Point(199, 175)
        tbAVC6_aiScale3_Type.Name = "tbAVC6_aiScale3_Type"
        tbAVC6_aiScale3_Type.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale3_Type.TabIndex = 198
        tbAVC6_aiScale3_Type.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_PrimaryCal2x
        '
        tbAVC6_aiScale3_PrimaryCal2x.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale3_PrimaryCal2x.Location = New System.Drawing.Point(199, 123)
        tbAVC6_aiScale3_PrimaryCal2x.Name = "tbAVC6_aiScale3_PrimaryCal2x"
        tbAVC6_aiScale3_PrimaryCal2x.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale3_PrimaryCal2x.TabIndex = 197
        tbAVC6_aiScale3_PrimaryCal2x.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_PrimaryCal1y
        '
        tbAVC6_aiScale3_PrimaryCal1y.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale3_PrimaryCal1y.Location = New System.Drawing.Point(199, 97)
        tbAVC6_aiScale3_PrimaryCal1y.Name = "tbAVC6_aiScale3_PrimaryCal1y"
        tbAVC6_aiScale3_PrimaryCal1y.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale3_PrimaryCal1y.TabIndex = 196
        tbAVC6_aiScale3_PrimaryCal1y.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_PrimaryCal1x
        '
        tbAVC6_aiScale3_PrimaryCal1x.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale3_PrimaryCal1x.Location = New System.Drawing.Point(199, 71)
        tbAVC6_aiScale3_PrimaryCal1x.Name = "tbAVC6_aiScale3_PrimaryCal1x"
        tbAVC6_aiScale3_PrimaryCal1x.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale3_PrimaryCal1x.TabIndex = 195
        tbAVC6_aiScale3_PrimaryCal1x.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_FullScaleInput
        '
        tbAVC6_aiScale3_FullScaleInput.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale3_FullScaleInput.Location = New System.Drawing.Point(199, 19)
        tbAVC6_aiScale3_FullScaleInput.Name = "tbAVC6_aiScale3_FullScaleInput"
        tbAVC6_aiScale3_FullScaleInput.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale3_FullScaleInput.TabIndex = 194
        tbAVC6_aiScale3_FullScaleInput.TextAlign = HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_SecondaryCal1x
        '
        tbAVC6_aiScale3_SecondaryCal1x.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale3_SecondaryCal1x.Location = New System.Drawing.Point(199, 305)
        tbAVC6_aiScale3_SecondaryCal1x.Name = "tbAVC6_aiScale3_SecondaryCal1x"
        tbAVC6_aiScale3_SecondaryCal1x.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale3_SecondaryCal1x.TabIndex = 193
        tbAVC6_aiScale3_SecondaryCal1x.TextAlign = HorizontalAlignment.Right
        '
        'Label918
        '
        Label918.AutoSize = True
        Label918.BackColor = System.Drawing.SystemColors.Window
        Label918.Location = New System.Drawing.Point(112, 438)
        Label918.Name = "Label918"
        Label918.Size = New System.Drawing.Size(81, 13)
        Label918.TabIndex = 192
        Label918.Text = "Maximum Input:"
        '
        'Label919
        '
        Label919.AutoSize = True
        Label919.BackColor = System.Drawing.SystemColors.Window
        Label919.Location = New System.Drawing.Point(107, 22)
        Label919.Name = "Label919"
        Label919.Size = New System.Drawing.Size(83, 13)
        Label919.TabIndex = 178
        Label919.Text = "Full Scale Input:"
        '
        'Label920
        '
        Label920.AutoSize = True
        Label920.BackColor = System.Drawing.SystemColors.Window
        Label920.Location = New System.Drawing.Point(53, 74)
        Label920.Name = "Label920"
        Label920.Size = New System.Drawing.Size(137, 13)
        Label920.TabIndex = 179
        Label920.Text = "Primary Calibration Point 1x:"
        '
        'Label921
        '
        Label921.AutoSize = True
        Label921.BackColor = System.Drawing.SystemColors.Window
        Label921.Location = New System.Drawing.Point(112, 412)
        Label921.Name = "Label921"
        Label921.Size = New System.Drawing.Size(78, 13)
        Label921.TabIndex = 191
        Label921.Text = "Minimum Input:"
        '
        'Label922
        '
        Label922.AutoSize = True
        Label922.BackColor = System.Drawing.SystemColors.Window
        Label922.Location = New System.Drawing.Point(53, 100)
        Label922.Name = "Label922"
        Label922.Size = New System.Drawing.Size(137, 13)
        Label922.TabIndex = 180
        Label922.Text = "Primary Calibration Point 1y:"
        '
        'Label923
        '
        Label923.AutoSize = True
        Label923.BackColor = System.Drawing.SystemColors.Window
        Label923.Location = New System.Drawing.Point(56, 124)
        Label923.Name = "Label923"
        Label923.Size = New System.Drawing.Size(137, 13)
        Label923.TabIndex = 181
        Label923.Text = "Primary Calibration Point 2x:"
        '
        'Label924
        '
        Label924.AutoSize = True
        Label924.BackColor = System.Drawing.SystemColors.Window
        Label924.Location = New System.Drawing.Point(39, 386)
        Label924.Name = "Label924"
        Label924.Size = New System.Drawing.Size(154, 13)
        Label924.TabIndex = 190
        Label924.Text = "Secondary Calibration Point 2y:"
        '
        'Label925
        '
        Label925.AutoSize = True
        Label925.BackColor = System.Drawing.SystemColors.Window
        Label925.Location = New System.Drawing.Point(156, 178)
        Label925.Name = "Label925"
        Label925.Size = New System.Drawing.Size(34, 13)
        Label925.TabIndex = 182
        Label925.Text = "Type:"
        '
        'Label926
        '
        Label926.AutoSize = True
        Label926.BackColor = System.Drawing.SystemColors.Window
        Label926.Location = New System.Drawing.Point(96, 204)
        Label926.Name = "Label926"
        Label926.Size = New System.Drawing.Size(94, 13)
        Label926.TabIndex = 183
        Label926.Text = "Type Parameter 1:"
        '
        'Label927
        '
        Label927.AutoSize = True
        Label927.BackColor = System.Drawing.SystemColors.Window
        Label927.Location = New System.Drawing.Point(39, 360)
        Label927.Name = "Label927"
        Label927.Size = New System.Drawing.Size(154, 13)
        Label927.TabIndex = 189
        Label927.Text = "Secondary Calibration Point 2x:"
        '
        'Label928
        '
        Label928.AutoSize = True
        Label928.BackColor = System.Drawing.SystemColors.Window
        Label928.Location = New System.Drawing.Point(96, 230)
        Label928.Name = "Label928"
        Label928.Size = New System.Drawing.Size(94, 13)
        Label928.TabIndex = 184
        Label928.Text = "Type Parameter 2:"
        '
        'Label929
        '
        Label929.AutoSize = True
        Label929.BackColor = System.Drawing.SystemColors.Window
        Label929.Location = New System.Drawing.Point(96, 256)
        Label929.Name = "Label929"
        Label929.Size = New System.Drawing.Size(94, 13)
        Label929.TabIndex = 185
        Label929.Text = "Type Parameter 3:"
        '
        'Label930
        '
        Label930.AutoSize = True
        Label930.BackColor = System.Drawing.SystemColors.Window
        Label930.Location = New System.Drawing.Point(39, 334)
        Label930.Name = "Label930"
        Label930.Size = New System.Drawing.Size(154, 13)
        Label930.TabIndex = 188
        Label930.Text = "Secondary Calibration Point 1y:"
        '
        'Label931
        '
        Label931.AutoSize = True
        Label931.BackColor = System.Drawing.SystemColors.Window
        Label931.Location = New System.Drawing.Point(96, 282)
        Label931.Name = "Label931"
        Label931.Size = New System.Drawing.Size(94, 13)
        Label931.TabIndex = 186
        Label931.Text = "Type Parameter 4:"
        '
        'Label932
        '
        Label932.AutoSize = True
        Label932.BackColor = System.Drawing.SystemColors.Window
        Label932.Location = New System.Drawing.Point(39, 309)
        Label932.Name = "Label932"
        Label932.Size = New System.Drawing.Size(154, 13)
        Label932.TabIndex = 187
        Label932.Text = "Secondary Calibration Point 1x:"
        '
        'gbAiScale4
        '
        gbAiScale4.BackColor = System.Drawing.SystemColors.Window
        gbAiScale4.Controls.Add(Label933)
        gbAiScale4.Controls.Add(tbAVC6_aiScale4_Vref)
        gbAiScale4.Controls.Add(Label934)
        gbAiScale4.Controls.Add(Label935)
        gbAiScale4.Controls.Add(tbAVC6_aiScale4_PrimaryCal2y)
        gbAiScale4.Controls.Add(Label936)
        gbAiScale4.Controls.Add(Label937)
        gbAiScale4.Controls.Add(Label938)
        gbAiScale4.Controls.Add(Label939)
        gbAiScale4.Controls.Add(Label940)
        gbAiScale4.Controls.Add(Label941)
        gbAiScale4.Controls.Add(Label942)
        gbAiScale4.Controls.Add(Label943)
        gbAiScale4.Controls.Add(Label944)
        gbAiScale4.Controls.Add(Label945)
        gbAiScale4.Controls.Add(Label946)
        gbAiScale4.Controls.Add(Label947)
        gbAiScale4.Controls.Add(Label948)
        gbAiScale4.Controls.Add(Label949)
        gbAiScale4.Controls.Add(Label950)
        gbAiScale4.Controls.Add(Label951)
        gbAiScale4.Controls.Add(tbAVC6_aiScale4_MaxInput)
        gbAiScale4.Controls.Add(tbAVC6_aiScale4_MinInput)
        gbAiScale4.Controls.Add(tbAVC6_aiScale4_SecondaryCal2y)
        gbAiScale4.Controls.Add(tbAVC6_aiScale4_SecondaryCal2x)
        gbAiScale4.Controls.Add(tbAVC6_aiScale4_SecondaryCal1y)
        gbAiScale4.Controls.Add(tbAVC6_aiScale4_TypeP4)
        gbAiScale4.Controls.Add(tbAVC6_aiScale4_TypeP3)
        gbAiScale4.Controls.Add(tbAVC6_aiScale4_TypeP2)
        gbAiScale4.Controls.Add(tbAVC6_aiScale4_TypeP1)
        gbAiScale4.Controls.Add(tbAVC6_aiScale4_Type)
        gbAiScale4.Controls.Add(tbAVC6_aiScale4_PrimaryCal2x)
        gbAiScale4.Controls.Add(tbAVC6_aiScale4_PrimaryCal1y)
        gbAiScale4.Controls.Add(tbAVC6_aiScale4_PrimaryCal1x)
        gbAiScale4.Controls.Add(tbAVC6_aiScale4_FullScaleInput)
        gbAiScale4.Controls.Add(tbAVC6_aiScale4_SecondaryCal1x)
        gbAiScale4.Controls.Add(Label952)
        gbAiScale4.Controls.Add(Label953)
        gbAiScale4.Controls.Add(Label954)
        gbAiScale4.Controls.Add(Label955)
        gbAiScale4.Controls.Add(Label956)
        gbAiScale4.Controls.Add(Label957)
        gbAiScale4.Controls.Add(Label958)
        gbAiScale4.Controls.Add(Label959)
        gbAiScale4.Controls.Add(Label960)
        gbAiScale4.Controls.Add(Label961)
        gbAiScale4.Controls.Add(Label962)
        gbAiScale4.Controls.Add(Label963)
        gbAiScale4.Controls.Add(Label964)
        gbAiScale4.Controls.Add(Label965)
        gbAiScale4.Controls.Add(Label966)
        gbAiScale4.Location = New System.Drawing.Point(125, 96)
        gbAiScale4.Name = "gbAiScale4"
        gbAiScale4.Size = New System.Drawing.Size(543, 476)
        gbAiScale4.TabIndex = 4
        gbAiScale4.TabStop = False
        gbAiScale4.Text = "Analog Input 4 Scale"
        gbAiScale4.Visible = False
        '
        'Label933
        '
        Label933.AutoSize = True
        Label933.BackColor = System.Drawing.SystemColors.Window
        Label933.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label933.Location = New System.Drawing.Point(317, 48)
        Label933.Name = "Label933"
        Label933.Size = New System.Drawing.Size(104, 13)
        Label933.TabIndex = 228
        Label933.Text = "(Analog Input VREF)"
        '
        'tbAVC6_aiScale4_Vref
        '
        tbAVC6_aiScale4_Vref.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale4_Vref.Location = New System.Drawing.Point(199, 45)
        tbAVC6_aiScale4_Vref.Name = "tbAVC6_aiScale4_Vref"
        tbAVC6_aiScale4_Vref.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale4_Vref.TabIndex = 227
        tbAVC6_aiScale4_Vref.TextAlign = HorizontalAlignment.Right
        '
        'Label934
        '
        Label934.AutoSize = True
        Label934.BackColor = System.Drawing.SystemColors.Window
        Label934.Location = New System.Drawing.Point(152, 48)
        Label934.Name = "Label934"
        Label934.Size = New System.Drawing.Size(38, 13)
        Label934.TabIndex = 226
        Label934.Text = "VREF:"
        '
        'Label935
        '
        Label935.AutoSize = True
        Label935.BackColor = System.Drawing.SystemColors.Window
        Label935.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label935.Location = New System.Drawing.Point(317, 155)
        Label935.Name = "Label935"
        Label935.Size = New System.Drawing.Size(153, 13)
        Label935.TabIndex = 225
        Label935.Text = "(Primary Point 2 - Y Coordinate)"
        '
        'tbAVC6_aiScale4_PrimaryCal2y
        '
        tbAVC6_aiScale4_PrimaryCal2y.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale4_PrimaryCal2y.Location = New System.Drawing.Point(199, 149)
        tbAVC6_aiScale4_PrimaryCal2y.Name = "tbAVC6_aiScale4_PrimaryCal2y"
        tbAVC6_aiScale4_PrimaryCal2y.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale4_PrimaryCal2y.TabIndex = 224
        tbAVC6_aiScale4_PrimaryCal2y.TextAlign = HorizontalAlignment.Right
        '
        'Label936
        '
        Label936.AutoSize = True
    End Sub

End Class
