Partial Class frmAVR6Viewer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Label911
        '
        Me.Label911.Location = New System.Drawing.Point(280, 204)
        Me.Label911.Name = "Label911"
        Me.Label911.Size = New System.Drawing.Size(166, 13)
        Me.Label911.TabIndex = 162
        Me.Label911.Text = "(Parameter 1 for the Analog Input)"
        '
        'Label912
        '
        Me.Label912.AutoSize = True
        Me.Label912.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label912.Location = New System.Drawing.Point(280, 178)
        Me.Label912.Name = "Label912"
        Me.Label912.Size = New System.Drawing.Size(197, 13)
        Me.Label912.TabIndex = 161
        Me.Label912.Text = "(Type of Input [Volts, Amps, Ohms, etc.])"
        '
        'Label913
        '
        Me.Label913.AutoSize = True
        Me.Label913.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label913.Location = New System.Drawing.Point(280, 126)
        Me.Label913.Name = "Label913"
        Me.Label913.Size = New System.Drawing.Size(153, 13)
        Me.Label913.TabIndex = 160
        Me.Label913.Text = "(Primary Point 2 - X Coordinate)"
        '
        'Label914
        '
        Me.Label914.AutoSize = True
        Me.Label914.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label914.Location = New System.Drawing.Point(280, 100)
        Me.Label914.Name = "Label914"
        Me.Label914.Size = New System.Drawing.Size(153, 13)
        Me.Label914.TabIndex = 159
        Me.Label914.Text = "(Primary Point 1 - Y Coordinate)"
        '
        'Label915
        '
        Me.Label915.AutoSize = True
        Me.Label915.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label915.Location = New System.Drawing.Point(280, 74)
        Me.Label915.Name = "Label915"
        Me.Label915.Size = New System.Drawing.Size(153, 13)
        Me.Label915.TabIndex = 158
        Me.Label915.Text = "(Primary Point 1 - X Coordinate)"
        '
        'Label916
        '
        Me.Label916.AutoSize = True
        Me.Label916.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label916.Location = New System.Drawing.Point(280, 19)
        Me.Label916.Name = "Label916"
        Me.Label916.Size = New System.Drawing.Size(122, 13)
        Me.Label916.TabIndex = 157
        Me.Label916.Text = "(Analog Input Full Scale)"
        '
        'Label917
        '
        Me.Label917.AutoSize = True
        Me.Label917.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label917.Location = New System.Drawing.Point(280, 308)
        Me.Label917.Name = "Label917"
        Me.Label917.Size = New System.Drawing.Size(170, 13)
        Me.Label917.TabIndex = 166
        Me.Label917.Text = "(Secondary Point 1 - X Coordinate)"
        '
        'tbAVC6_aiScale3_MaxInput
        '
        Me.tbAVC6_aiScale3_MaxInput.Location = New System.Drawing.Point(162, 432)
        Me.tbAVC6_aiScale3_MaxInput.Name = "tbAVC6_aiScale3_MaxInput"
        Me.tbAVC6_aiScale3_MaxInput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale3_MaxInput.TabIndex = 156
        Me.tbAVC6_aiScale3_MaxInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_MinInput
        '
        Me.tbAVC6_aiScale3_MinInput.Location = New System.Drawing.Point(162, 406)
        Me.tbAVC6_aiScale3_MinInput.Name = "tbAVC6_aiScale3_MinInput"
        Me.tbAVC6_aiScale3_MinInput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale3_MinInput.TabIndex = 155
        Me.tbAVC6_aiScale3_MinInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_SecondaryCal2y
        '
        Me.tbAVC6_aiScale3_SecondaryCal2y.Location = New System.Drawing.Point(162, 380)
        Me.tbAVC6_aiScale3_SecondaryCal2y.Name = "tbAVC6_aiScale3_SecondaryCal2y"
        Me.tbAVC6_aiScale3_SecondaryCal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale3_SecondaryCal2y.TabIndex = 154
        Me.tbAVC6_aiScale3_SecondaryCal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_SecondaryCal2x
        '
        Me.tbAVC6_aiScale3_SecondaryCal2x.Location = New System.Drawing.Point(162, 354)
        Me.tbAVC6_aiScale3_SecondaryCal2x.Name = "tbAVC6_aiScale3_SecondaryCal2x"
        Me.tbAVC6_aiScale3_SecondaryCal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale3_SecondaryCal2x.TabIndex = 153
        Me.tbAVC6_aiScale3_SecondaryCal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_SecondaryCal1y
        '
        Me.tbAVC6_aiScale3_SecondaryCal1y.Location = New System.Drawing.Point(162, 328)
        Me.tbAVC6_aiScale3_SecondaryCal1y.Name = "tbAVC6_aiScale3_SecondaryCal1y"
        Me.tbAVC6_aiScale3_SecondaryCal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale3_SecondaryCal1y.TabIndex = 152
        Me.tbAVC6_aiScale3_SecondaryCal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_TypeP4
        '
        Me.tbAVC6_aiScale3_TypeP4.Location = New System.Drawing.Point(162, 276)
        Me.tbAVC6_aiScale3_TypeP4.Name = "tbAVC6_aiScale3_TypeP4"
        Me.tbAVC6_aiScale3_TypeP4.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale3_TypeP4.TabIndex = 151
        Me.tbAVC6_aiScale3_TypeP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_TypeP3
        '
        Me.tbAVC6_aiScale3_TypeP3.Location = New System.Drawing.Point(162, 250)
        Me.tbAVC6_aiScale3_TypeP3.Name = "tbAVC6_aiScale3_TypeP3"
        Me.tbAVC6_aiScale3_TypeP3.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale3_TypeP3.TabIndex = 150
        Me.tbAVC6_aiScale3_TypeP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_TypeP2
        '
        Me.tbAVC6_aiScale3_TypeP2.Location = New System.Drawing.Point(162, 224)
        Me.tbAVC6_aiScale3_TypeP2.Name = "tbAVC6_aiScale3_TypeP2"
        Me.tbAVC6_aiScale3_TypeP2.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale3_TypeP2.TabIndex = 149
        Me.tbAVC6_aiScale3_TypeP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_TypeP1
        '
        Me.tbAVC6_aiScale3_TypeP1.Location = New System.Drawing.Point(162, 198)
        Me.tbAVC6_aiScale3_TypeP1.Name = "tbAVC6_aiScale3_TypeP1"
        Me.tbAVC6_aiScale3_TypeP1.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale3_TypeP1.TabIndex = 148
        Me.tbAVC6_aiScale3_TypeP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_Type
        '
        Me.tbAVC6_aiScale3_Type.Location = New System.Drawing.Point(162, 172)
        Me.tbAVC6_aiScale3_Type.Name = "tbAVC6_aiScale3_Type"
        Me.tbAVC6_aiScale3_Type.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale3_Type.TabIndex = 147
        Me.tbAVC6_aiScale3_Type.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_PrimaryCal2x
        '
        Me.tbAVC6_aiScale3_PrimaryCal2x.Location = New System.Drawing.Point(162, 120)
        Me.tbAVC6_aiScale3_PrimaryCal2x.Name = "tbAVC6_aiScale3_PrimaryCal2x"
        Me.tbAVC6_aiScale3_PrimaryCal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale3_PrimaryCal2x.TabIndex = 146
        Me.tbAVC6_aiScale3_PrimaryCal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_PrimaryCal1y
        '
        Me.tbAVC6_aiScale3_PrimaryCal1y.Location = New System.Drawing.Point(162, 94)
        Me.tbAVC6_aiScale3_PrimaryCal1y.Name = "tbAVC6_aiScale3_PrimaryCal1y"
        Me.tbAVC6_aiScale3_PrimaryCal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale3_PrimaryCal1y.TabIndex = 145
        Me.tbAVC6_aiScale3_PrimaryCal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_PrimaryCal1x
        '
        Me.tbAVC6_aiScale3_PrimaryCal1x.Location = New System.Drawing.Point(162, 68)
        Me.tbAVC6_aiScale3_PrimaryCal1x.Name = "tbAVC6_aiScale3_PrimaryCal1x"
        Me.tbAVC6_aiScale3_PrimaryCal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale3_PrimaryCal1x.TabIndex = 144
        Me.tbAVC6_aiScale3_PrimaryCal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_FullScaleInput
        '
        Me.tbAVC6_aiScale3_FullScaleInput.Location = New System.Drawing.Point(162, 16)
        Me.tbAVC6_aiScale3_FullScaleInput.Name = "tbAVC6_aiScale3_FullScaleInput"
        Me.tbAVC6_aiScale3_FullScaleInput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale3_FullScaleInput.TabIndex = 143
        Me.tbAVC6_aiScale3_FullScaleInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_SecondaryCal1x
        '
        Me.tbAVC6_aiScale3_SecondaryCal1x.Location = New System.Drawing.Point(162, 302)
        Me.tbAVC6_aiScale3_SecondaryCal1x.Name = "tbAVC6_aiScale3_SecondaryCal1x"
        Me.tbAVC6_aiScale3_SecondaryCal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale3_SecondaryCal1x.TabIndex = 142
        Me.tbAVC6_aiScale3_SecondaryCal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label918
        '
        Me.Label918.AutoSize = True
        Me.Label918.Location = New System.Drawing.Point(75, 435)
        Me.Label918.Name = "Label918"
        Me.Label918.Size = New System.Drawing.Size(81, 13)
        Me.Label918.TabIndex = 141
        Me.Label918.Text = "Maximum Input:"
        '
        'Label919
        '
        Me.Label919.AutoSize = True
        Me.Label919.Location = New System.Drawing.Point(70, 19)
        Me.Label919.Name = "Label919"
        Me.Label919.Size = New System.Drawing.Size(83, 13)
        Me.Label919.TabIndex = 127
        Me.Label919.Text = "Full Scale Input:"
        '
        'Label920
        '
        Me.Label920.AutoSize = True
        Me.Label920.Location = New System.Drawing.Point(16, 71)
        Me.Label920.Name = "Label920"
        Me.Label920.Size = New System.Drawing.Size(137, 13)
        Me.Label920.TabIndex = 128
        Me.Label920.Text = "Primary Calibration Point 1x:"
        '
        'Label921
        '
        Me.Label921.AutoSize = True
        Me.Label921.Location = New System.Drawing.Point(75, 409)
        Me.Label921.Name = "Label921"
        Me.Label921.Size = New System.Drawing.Size(78, 13)
        Me.Label921.TabIndex = 140
        Me.Label921.Text = "Minimum Input:"
        '
        'Label922
        '
        Me.Label922.AutoSize = True
        Me.Label922.Location = New System.Drawing.Point(16, 97)
        Me.Label922.Name = "Label922"
        Me.Label922.Size = New System.Drawing.Size(137, 13)
        Me.Label922.TabIndex = 129
        Me.Label922.Text = "Primary Calibration Point 1y:"
        '
        'Label923
        '
        Me.Label923.AutoSize = True
        Me.Label923.Location = New System.Drawing.Point(19, 121)
        Me.Label923.Name = "Label923"
        Me.Label923.Size = New System.Drawing.Size(137, 13)
        Me.Label923.TabIndex = 130
        Me.Label923.Text = "Primary Calibration Point 2x:"
        '
        'Label924
        '
        Me.Label924.AutoSize = True
        Me.Label924.Location = New System.Drawing.Point(2, 383)
        Me.Label924.Name = "Label924"
        Me.Label924.Size = New System.Drawing.Size(154, 13)
        Me.Label924.TabIndex = 139
        Me.Label924.Text = "Secondary Calibration Point 2y:"
        '
        'Label925
        '
        Me.Label925.AutoSize = True
        Me.Label925.Location = New System.Drawing.Point(119, 175)
        Me.Label925.Name = "Label925"
        Me.Label925.Size = New System.Drawing.Size(34, 13)
        Me.Label925.TabIndex = 131
        Me.Label925.Text = "Type:"
        '
        'Label926
        '
        Me.Label926.AutoSize = True
        Me.Label926.Location = New System.Drawing.Point(59, 201)
        Me.Label926.Name = "Label926"
        Me.Label926.Size = New System.Drawing.Size(94, 13)
        Me.Label926.TabIndex = 132
        Me.Label926.Text = "Type Parameter 1:"
        '
        'Label927
        '
        Me.Label927.AutoSize = True
        Me.Label927.Location = New System.Drawing.Point(2, 357)
        Me.Label927.Name = "Label927"
        Me.Label927.Size = New System.Drawing.Size(154, 13)
        Me.Label927.TabIndex = 138
        Me.Label927.Text = "Secondary Calibration Point 2x:"
        '
        'Label928
        '
        Me.Label928.AutoSize = True
        Me.Label928.Location = New System.Drawing.Point(59, 227)
        Me.Label928.Name = "Label928"
        Me.Label928.Size = New System.Drawing.Size(94, 13)
        Me.Label928.TabIndex = 133
        Me.Label928.Text = "Type Parameter 2:"
        '
        'Label929
        '
        Me.Label929.AutoSize = True
        Me.Label929.Location = New System.Drawing.Point(59, 253)
        Me.Label929.Name = "Label929"
        Me.Label929.Size = New System.Drawing.Size(94, 13)
        Me.Label929.TabIndex = 134
        Me.Label929.Text = "Type Parameter 3:"
        '
        'Label930
        '
        Me.Label930.AutoSize = True
        Me.Label930.Location = New System.Drawing.Point(2, 331)
        Me.Label930.Name = "Label930"
        Me.Label930.Size = New System.Drawing.Size(154, 13)
        Me.Label930.TabIndex = 137
        Me.Label930.Text = "Secondary Calibration Point 1y:"
        '
        'Label931
        '
        Me.Label931.AutoSize = True
        Me.Label931.Location = New System.Drawing.Point(59, 279)
        Me.Label931.Name = "Label931"
        Me.Label931.Size = New System.Drawing.Size(94, 13)
        Me.Label931.TabIndex = 135
        Me.Label931.Text = "Type Parameter 4:"
        '
        'Label932
        '
        Me.Label932.AutoSize = True
        Me.Label932.Location = New System.Drawing.Point(2, 306)
        Me.Label932.Name = "Label932"
        Me.Label932.Size = New System.Drawing.Size(154, 13)
        Me.Label932.TabIndex = 136
        Me.Label932.Text = "Secondary Calibration Point 1x:"
        '
        'tpAVC6_aiScale4
        '
        Me.tpAVC6_aiScale4.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label933)
        Me.tpAVC6_aiScale4.Controls.Add(Me.tbAVC6_aiScale4_Vref)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label934)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label935)
        Me.tpAVC6_aiScale4.Controls.Add(Me.tbAVC6_aiScale4_PrimaryCal2y)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label936)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label937)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label938)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label939)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label940)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label941)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label942)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label943)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label944)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label945)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label946)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label947)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label948)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label949)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label950)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label951)
        Me.tpAVC6_aiScale4.Controls.Add(Me.tbAVC6_aiScale4_MaxInput)
        Me.tpAVC6_aiScale4.Controls.Add(Me.tbAVC6_aiScale4_MinInput)
        Me.tpAVC6_aiScale4.Controls.Add(Me.tbAVC6_aiScale4_SecondaryCal2y)
        Me.tpAVC6_aiScale4.Controls.Add(Me.tbAVC6_aiScale4_SecondaryCal2x)
        Me.tpAVC6_aiScale4.Controls.Add(Me.tbAVC6_aiScale4_SecondaryCal1y)
        Me.tpAVC6_aiScale4.Controls.Add(Me.tbAVC6_aiScale4_TypeP4)
        Me.tpAVC6_aiScale4.Controls.Add(Me.tbAVC6_aiScale4_TypeP3)
        Me.tpAVC6_aiScale4.Controls.Add(Me.tbAVC6_aiScale4_TypeP2)
        Me.tpAVC6_aiScale4.Controls.Add(Me.tbAVC6_aiScale4_TypeP1)
        Me.tpAVC6_aiScale4.Controls.Add(Me.tbAVC6_aiScale4_Type)
        Me.tpAVC6_aiScale4.Controls.Add(Me.tbAVC6_aiScale4_PrimaryCal2x)
        Me.tpAVC6_aiScale4.Controls.Add(Me.tbAVC6_aiScale4_PrimaryCal1y)
        Me.tpAVC6_aiScale4.Controls.Add(Me.tbAVC6_aiScale4_PrimaryCal1x)
        Me.tpAVC6_aiScale4.Controls.Add(Me.tbAVC6_aiScale4_FullScaleInput)
        Me.tpAVC6_aiScale4.Controls.Add(Me.tbAVC6_aiScale4_SecondaryCal1x)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label952)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label953)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label954)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label955)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label956)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label957)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label958)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label959)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label960)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label961)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label962)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label963)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label964)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label965)
        Me.tpAVC6_aiScale4.Controls.Add(Me.Label966)
        Me.tpAVC6_aiScale4.Location = New System.Drawing.Point(4, 25)
        Me.tpAVC6_aiScale4.Name = "tpAVC6_aiScale4"
        Me.tpAVC6_aiScale4.Size = New System.Drawing.Size(494, 619)
        Me.tpAVC6_aiScale4.TabIndex = 3
        Me.tpAVC6_aiScale4.Text = "Analog Input 4 Scale"
        Me.tpAVC6_aiScale4.ToolTipText = "AI-4 Configuration"
        '
        'Label933
        '
        Me.Label933.AutoSize = True
        Me.Label933.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label933.Location = New System.Drawing.Point(280, 45)
        Me.Label933.Name = "Label933"
        Me.Label933.Size = New System.Drawing.Size(104, 13)
        Me.Label933.TabIndex = 177
        Me.Label933.Text = "(Analog Input VREF)"
        '
        'tbAVC6_aiScale4_Vref
        '
        Me.tbAVC6_aiScale4_Vref.Location = New System.Drawing.Point(162, 42)
        Me.tbAVC6_aiScale4_Vref.Name = "tbAVC6_aiScale4_Vref"
        Me.tbAVC6_aiScale4_Vref.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_Vref.TabIndex = 176
        Me.tbAVC6_aiScale4_Vref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label934
        '
        Me.Label934.AutoSize = True
        Me.Label934.Location = New System.Drawing.Point(115, 45)
        Me.Label934.Name = "Label934"
        Me.Label934.Size = New System.Drawing.Size(38, 13)
        Me.Label934.TabIndex = 175
        Me.Label934.Text = "VREF:"
        '
        'Label935
        '
        Me.Label935.AutoSize = True
        Me.Label935.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label935.Location = New System.Drawing.Point(280, 152)
        Me.Label935.Name = "Label935"
        Me.Label935.Size = New System.Drawing.Size(153, 13)
        Me.Label935.TabIndex = 174
        Me.Label935.Text = "(Primary Point 2 - Y Coordinate)"
        '
        'tbAVC6_aiScale4_PrimaryCal2y
        '
        Me.tbAVC6_aiScale4_PrimaryCal2y.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_aiScale4_PrimaryCal2y.Location = New System.Drawing.Point(162, 146)
        Me.tbAVC6_aiScale4_PrimaryCal2y.Name = "tbAVC6_aiScale4_PrimaryCal2y"
        Me.tbAVC6_aiScale4_PrimaryCal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_PrimaryCal2y.TabIndex = 173
        Me.tbAVC6_aiScale4_PrimaryCal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label936
        '
        Me.Label936.AutoSize = True
        Me.Label936.Location = New System.Drawing.Point(19, 147)
        Me.Label936.Name = "Label936"
        Me.Label936.Size = New System.Drawing.Size(137, 13)
        Me.Label936.TabIndex = 172
        Me.Label936.Text = "Primary Calibration Point 2y:"
        '
        'Label937
        '
        Me.Label937.AutoSize = True
        Me.Label937.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label937.Location = New System.Drawing.Point(280, 438)
        Me.Label937.Name = "Label937"
        Me.Label937.Size = New System.Drawing.Size(206, 13)
        Me.Label937.TabIndex = 171
        Me.Label937.Text = "(Max. Input on the Analog Input 4 channel)"
        '
        'Label938
        '
        Me.Label938.AutoSize = True
        Me.Label938.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label938.Location = New System.Drawing.Point(280, 412)
        Me.Label938.Name = "Label938"
        Me.Label938.Size = New System.Drawing.Size(206, 13)
        Me.Label938.TabIndex = 170
        Me.Label938.Text = "(Min. Input on the Analog Input 4 channel)"
        '
        'Label939
        '
        Me.Label939.AutoSize = True
        Me.Label939.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label939.Location = New System.Drawing.Point(280, 386)
        Me.Label939.Name = "Label939"
        Me.Label939.Size = New System.Drawing.Size(170, 13)
        Me.Label939.TabIndex = 169
        Me.Label939.Text = "(Secondary Point 2 - Y Coordinate)"
        '
        'Label940
        '
        Me.Label940.AutoSize = True
        Me.Label940.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label940.Location = New System.Drawing.Point(280, 360)
        Me.Label940.Name = "Label940"
        Me.Label940.Size = New System.Drawing.Size(170, 13)
        Me.Label940.TabIndex = 168
        Me.Label940.Text = "(Secondary Point 2 - X Coordinate)"
        '
        'Label941
        '
        Me.Label941.AutoSize = True
        Me.Label941.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label941.Location = New System.Drawing.Point(280, 334)
        Me.Label941.Name = "Label941"
        Me.Label941.Size = New System.Drawing.Size(170, 13)
        Me.Label941.TabIndex = 167
        Me.Label941.Text = "(Secondary Point 1 - Y Coordinate)"
        '
        'Label942
        '
        Me.Label942.AutoSize = True
        Me.Label942.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label942.Location = New System.Drawing.Point(280, 282)
        Me.Label942.Name = "Label942"
        Me.Label942.Size = New System.Drawing.Size(166, 13)
        Me.Label942.TabIndex = 165
        Me.Label942.Text = "(Parameter 4 for the Analog Input)"
        '
        'Label943
        '
        Me.Label943.AutoSize = True
        Me.Label943.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label943.Location = New System.Drawing.Point(280, 256)
        Me.Label943.Name = "Label943"
        Me.Label943.Size = New System.Drawing.Size(166, 13)
        Me.Label943.TabIndex = 164
        Me.Label943.Text = "(Parameter 3 for the Analog Input)"
        '
        'Label944
        '
        Me.Label944.AutoSize = True
        Me.Label944.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label944.Location = New System.Drawing.Point(280, 230)
        Me.Label944.Name = "Label944"
        Me.Label944.Size = New System.Drawing.Size(166, 13)
        Me.Label944.TabIndex = 163
        Me.Label944.Text = "(Parameter 2 for the Analog Input)"
        '
        'Label945
        '
        Me.Label945.AutoSize = True
        Me.Label945.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label945.Location = New System.Drawing.Point(280, 204)
        Me.Label945.Name = "Label945"
        Me.Label945.Size = New System.Drawing.Size(166, 13)
        Me.Label945.TabIndex = 162
        Me.Label945.Text = "(Parameter 1 for the Analog Input)"
        '
        'Label946
        '
        Me.Label946.AutoSize = True
        Me.Label946.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label946.Location = New System.Drawing.Point(280, 178)
        Me.Label946.Name = "Label946"
        Me.Label946.Size = New System.Drawing.Size(197, 13)
        Me.Label946.TabIndex = 161
        Me.Label946.Text = "(Type of Input [Volts, Amps, Ohms, etc.])"
        '
        'Label947
        '
        Me.Label947.AutoSize = True
        Me.Label947.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label947.Location = New System.Drawing.Point(280, 126)
        Me.Label947.Name = "Label947"
        Me.Label947.Size = New System.Drawing.Size(153, 13)
        Me.Label947.TabIndex = 160
        Me.Label947.Text = "(Primary Point 2 - X Coordinate)"
        '
        'Label948
        '
        Me.Label948.AutoSize = True
        Me.Label948.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label948.Location = New System.Drawing.Point(280, 100)
        Me.Label948.Name = "Label948"
        Me.Label948.Size = New System.Drawing.Size(153, 13)
        Me.Label948.TabIndex = 159
        Me.Label948.Text = "(Primary Point 1 - Y Coordinate)"
        '
        'Label949
        '
        Me.Label949.AutoSize = True
        Me.Label949.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label949.Location = New System.Drawing.Point(280, 74)
        Me.Label949.Name = "Label949"
        Me.Label949.Size = New System.Drawing.Size(153, 13)
        Me.Label949.TabIndex = 158
        Me.Label949.Text = "(Primary Point 1 - X Coordinate)"
        '
        'Label950
        '
        Me.Label950.AutoSize = True
        Me.Label950.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label950.Location = New System.Drawing.Point(280, 19)
        Me.Label950.Name = "Label950"
        Me.Label950.Size = New System.Drawing.Size(122, 13)
        Me.Label950.TabIndex = 157
        Me.Label950.Text = "(Analog Input Full Scale)"
        '
        'Label951
        '
        Me.Label951.AutoSize = True
        Me.Label951.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label951.Location = New System.Drawing.Point(280, 308)
        Me.Label951.Name = "Label951"
        Me.Label951.Size = New System.Drawing.Size(170, 13)
        Me.Label951.TabIndex = 166
        Me.Label951.Text = "(Secondary Point 1 - X Coordinate)"
        '
        'tbAVC6_aiScale4_MaxInput
        '
        Me.tbAVC6_aiScale4_MaxInput.Location = New System.Drawing.Point(162, 432)
        Me.tbAVC6_aiScale4_MaxInput.Name = "tbAVC6_aiScale4_MaxInput"
        Me.tbAVC6_aiScale4_MaxInput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_MaxInput.TabIndex = 156
        Me.tbAVC6_aiScale4_MaxInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_MinInput
        '
        Me.tbAVC6_aiScale4_MinInput.Location = New System.Drawing.Point(162, 406)
        Me.tbAVC6_aiScale4_MinInput.Name = "tbAVC6_aiScale4_MinInput"
        Me.tbAVC6_aiScale4_MinInput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale4_MinInput.TabIndex = 155
        Me.tbAVC6_aiScale4_MinInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_SecondaryCal2y
        '
        Me.tbAVC6_aiScale4_SecondaryCal2y.Location = New System.Drawing.Point(162, 380)
        Me.tbAVC6_aiScale4_SecondaryCal2y.Name = "tbAVC6_aiScale4_SecondaryCal2y"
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
        Me.tpAVC6_AO.Location = New System.Drawing.Point(4, 49)
        Me.tpAVC6_AO.Name = "tpAVC6_AO"
        Me.tpAVC6_AO.Size = New System.Drawing.Size(509, 637)
        Me.tpAVC6_AO.TabIndex = 2
        Me.tpAVC6_AO.Text = "Analog Output"
        '
        'tcAVC6_AnalogOut
        '
        Me.tcAVC6_AnalogOut.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tcAVC6_AnalogOut.Controls.Add(Me.tpAVC6_aoScale1)
        Me.tcAVC6_AnalogOut.Controls.Add(Me.tpAVC6_aoScale2)
        Me.tcAVC6_AnalogOut.Controls.Add(Me.tpAVC6_aoScale3)
        Me.tcAVC6_AnalogOut.Controls.Add(Me.tpAVC6_aoCfg1)
        Me.tcAVC6_AnalogOut.Controls.Add(Me.tpAVC6_aoCfg2)
        Me.tcAVC6_AnalogOut.Controls.Add(Me.tpAVC6_aoCfg3)
        Me.tcAVC6_AnalogOut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.tcAVC6_AnalogOut.Location = New System.Drawing.Point(3, 2)
        Me.tcAVC6_AnalogOut.Multiline = True
        Me.tcAVC6_AnalogOut.Name = "tcAVC6_AnalogOut"
        Me.tcAVC6_AnalogOut.SelectedIndex = 0
        Me.tcAVC6_AnalogOut.Size = New System.Drawing.Size(502, 626)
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
        Me.tpAVC6_aoScale1.Location = New System.Drawing.Point(4, 49)
        Me.tpAVC6_aoScale1.Name = "tpAVC6_aoScale1"
        Me.tpAVC6_aoScale1.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_aoScale1.Size = New System.Drawing.Size(494, 573)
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
    End Sub
End Class
