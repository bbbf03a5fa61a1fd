Partial Class frmAVCConverter
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart18()
        Me.Label850.Location = New System.Drawing.Point(75, 435)
        Me.Label850.Name = "Label850"
        Me.Label850.Size = New System.Drawing.Size(81, 13)
        Me.Label850.TabIndex = 31
        Me.Label850.Text = "Maximum Input:"
        '
        'Label851
        '
        Me.Label851.AutoSize = True
        Me.Label851.Location = New System.Drawing.Point(70, 19)
        Me.Label851.Name = "Label851"
        Me.Label851.Size = New System.Drawing.Size(83, 13)
        Me.Label851.TabIndex = 17
        Me.Label851.Text = "Full Scale Input:"
        '
        'Label852
        '
        Me.Label852.AutoSize = True
        Me.Label852.Location = New System.Drawing.Point(16, 71)
        Me.Label852.Name = "Label852"
        Me.Label852.Size = New System.Drawing.Size(137, 13)
        Me.Label852.TabIndex = 18
        Me.Label852.Text = "Primary Calibration Point 1x:"
        '
        'Label853
        '
        Me.Label853.AutoSize = True
        Me.Label853.Location = New System.Drawing.Point(75, 409)
        Me.Label853.Name = "Label853"
        Me.Label853.Size = New System.Drawing.Size(78, 13)
        Me.Label853.TabIndex = 30
        Me.Label853.Text = "Minimum Input:"
        '
        'Label854
        '
        Me.Label854.AutoSize = True
        Me.Label854.Location = New System.Drawing.Point(16, 97)
        Me.Label854.Name = "Label854"
        Me.Label854.Size = New System.Drawing.Size(137, 13)
        Me.Label854.TabIndex = 19
        Me.Label854.Text = "Primary Calibration Point 1y:"
        '
        'Label855
        '
        Me.Label855.AutoSize = True
        Me.Label855.Location = New System.Drawing.Point(19, 121)
        Me.Label855.Name = "Label855"
        Me.Label855.Size = New System.Drawing.Size(137, 13)
        Me.Label855.TabIndex = 20
        Me.Label855.Text = "Primary Calibration Point 2x:"
        '
        'Label856
        '
        Me.Label856.AutoSize = True
        Me.Label856.Location = New System.Drawing.Point(2, 383)
        Me.Label856.Name = "Label856"
        Me.Label856.Size = New System.Drawing.Size(154, 13)
        Me.Label856.TabIndex = 29
        Me.Label856.Text = "Secondary Calibration Point 2y:"
        '
        'Label857
        '
        Me.Label857.AutoSize = True
        Me.Label857.Location = New System.Drawing.Point(119, 175)
        Me.Label857.Name = "Label857"
        Me.Label857.Size = New System.Drawing.Size(34, 13)
        Me.Label857.TabIndex = 21
        Me.Label857.Text = "Type:"
        '
        'Label858
        '
        Me.Label858.AutoSize = True
        Me.Label858.Location = New System.Drawing.Point(59, 201)
        Me.Label858.Name = "Label858"
        Me.Label858.Size = New System.Drawing.Size(94, 13)
        Me.Label858.TabIndex = 22
        Me.Label858.Text = "Type Parameter 1:"
        '
        'Label859
        '
        Me.Label859.AutoSize = True
        Me.Label859.Location = New System.Drawing.Point(2, 357)
        Me.Label859.Name = "Label859"
        Me.Label859.Size = New System.Drawing.Size(154, 13)
        Me.Label859.TabIndex = 28
        Me.Label859.Text = "Secondary Calibration Point 2x:"
        '
        'Label860
        '
        Me.Label860.AutoSize = True
        Me.Label860.Location = New System.Drawing.Point(59, 227)
        Me.Label860.Name = "Label860"
        Me.Label860.Size = New System.Drawing.Size(94, 13)
        Me.Label860.TabIndex = 23
        Me.Label860.Text = "Type Parameter 2:"
        '
        'Label861
        '
        Me.Label861.AutoSize = True
        Me.Label861.Location = New System.Drawing.Point(59, 253)
        Me.Label861.Name = "Label861"
        Me.Label861.Size = New System.Drawing.Size(94, 13)
        Me.Label861.TabIndex = 24
        Me.Label861.Text = "Type Parameter 3:"
        '
        'Label862
        '
        Me.Label862.AutoSize = True
        Me.Label862.Location = New System.Drawing.Point(2, 331)
        Me.Label862.Name = "Label862"
        Me.Label862.Size = New System.Drawing.Size(154, 13)
        Me.Label862.TabIndex = 27
        Me.Label862.Text = "Secondary Calibration Point 1y:"
        '
        'Label863
        '
        Me.Label863.AutoSize = True
        Me.Label863.Location = New System.Drawing.Point(59, 279)
        Me.Label863.Name = "Label863"
        Me.Label863.Size = New System.Drawing.Size(94, 13)
        Me.Label863.TabIndex = 25
        Me.Label863.Text = "Type Parameter 4:"
        '
        'Label864
        '
        Me.Label864.AutoSize = True
        Me.Label864.Location = New System.Drawing.Point(2, 306)
        Me.Label864.Name = "Label864"
        Me.Label864.Size = New System.Drawing.Size(154, 13)
        Me.Label864.TabIndex = 26
        Me.Label864.Text = "Secondary Calibration Point 1x:"
        '
        'tpAVC6_aiScale2
        '
        Me.tpAVC6_aiScale2.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label865)
        Me.tpAVC6_aiScale2.Controls.Add(Me.tbAVC6_aiScale2_Vref)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label866)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label867)
        Me.tpAVC6_aiScale2.Controls.Add(Me.tbAVC6_aiScale2_PrimaryCal2y)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label868)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label869)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label870)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label871)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label872)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label873)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label874)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label875)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label876)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label877)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label878)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label879)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label880)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label881)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label882)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label883)
        Me.tpAVC6_aiScale2.Controls.Add(Me.tbAVC6_aiScale2_MaxInput)
        Me.tpAVC6_aiScale2.Controls.Add(Me.tbAVC6_aiScale2_MinInput)
        Me.tpAVC6_aiScale2.Controls.Add(Me.tbAVC6_aiScale2_SecondaryCal2y)
        Me.tpAVC6_aiScale2.Controls.Add(Me.tbAVC6_aiScale2_SecondaryCal2x)
        Me.tpAVC6_aiScale2.Controls.Add(Me.tbAVC6_aiScale2_SecondaryCal1y)
        Me.tpAVC6_aiScale2.Controls.Add(Me.tbAVC6_aiScale2_TypeP4)
        Me.tpAVC6_aiScale2.Controls.Add(Me.tbAVC6_aiScale2_TypeP3)
        Me.tpAVC6_aiScale2.Controls.Add(Me.tbAVC6_aiScale2_TypeP2)
        Me.tpAVC6_aiScale2.Controls.Add(Me.tbAVC6_aiScale2_TypeP1)
        Me.tpAVC6_aiScale2.Controls.Add(Me.tbAVC6_aiScale2_Type)
        Me.tpAVC6_aiScale2.Controls.Add(Me.tbAVC6_aiScale2_PrimaryCal2x)
        Me.tpAVC6_aiScale2.Controls.Add(Me.tbAVC6_aiScale2_PrimaryCal1y)
        Me.tpAVC6_aiScale2.Controls.Add(Me.tbAVC6_aiScale2_PrimaryCal1x)
        Me.tpAVC6_aiScale2.Controls.Add(Me.tbAVC6_aiScale2_FullScaleInput)
        Me.tpAVC6_aiScale2.Controls.Add(Me.tbAVC6_aiScale2_SecondaryCal1x)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label884)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label885)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label886)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label887)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label888)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label889)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label890)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label891)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label892)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label893)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label894)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label895)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label896)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label897)
        Me.tpAVC6_aiScale2.Controls.Add(Me.Label898)
        Me.tpAVC6_aiScale2.Location = New System.Drawing.Point(4, 25)
        Me.tpAVC6_aiScale2.Name = "tpAVC6_aiScale2"
        Me.tpAVC6_aiScale2.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_aiScale2.Size = New System.Drawing.Size(494, 619)
        Me.tpAVC6_aiScale2.TabIndex = 1
        Me.tpAVC6_aiScale2.Text = "Analog Input 2 Scale"
        Me.tpAVC6_aiScale2.ToolTipText = "AI-2 Configuration"
        '
        'Label865
        '
        Me.Label865.AutoSize = True
        Me.Label865.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label865.Location = New System.Drawing.Point(280, 45)
        Me.Label865.Name = "Label865"
        Me.Label865.Size = New System.Drawing.Size(104, 13)
        Me.Label865.TabIndex = 129
        Me.Label865.Text = "(Analog Input VREF)"
        '
        'tbAVC6_aiScale2_Vref
        '
        Me.tbAVC6_aiScale2_Vref.Location = New System.Drawing.Point(162, 42)
        Me.tbAVC6_aiScale2_Vref.Name = "tbAVC6_aiScale2_Vref"
        Me.tbAVC6_aiScale2_Vref.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale2_Vref.TabIndex = 128
        Me.tbAVC6_aiScale2_Vref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label866
        '
        Me.Label866.AutoSize = True
        Me.Label866.Location = New System.Drawing.Point(115, 45)
        Me.Label866.Name = "Label866"
        Me.Label866.Size = New System.Drawing.Size(38, 13)
        Me.Label866.TabIndex = 127
        Me.Label866.Text = "VREF:"
        '
        'Label867
        '
        Me.Label867.AutoSize = True
        Me.Label867.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label867.Location = New System.Drawing.Point(280, 152)
        Me.Label867.Name = "Label867"
        Me.Label867.Size = New System.Drawing.Size(153, 13)
        Me.Label867.TabIndex = 126
        Me.Label867.Text = "(Primary Point 2 - Y Coordinate)"
        '
        'tbAVC6_aiScale2_PrimaryCal2y
        '
        Me.tbAVC6_aiScale2_PrimaryCal2y.BackColor = System.Drawing.Color.Gold
        Me.tbAVC6_aiScale2_PrimaryCal2y.Location = New System.Drawing.Point(162, 146)
        Me.tbAVC6_aiScale2_PrimaryCal2y.Name = "tbAVC6_aiScale2_PrimaryCal2y"
        Me.tbAVC6_aiScale2_PrimaryCal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale2_PrimaryCal2y.TabIndex = 125
        Me.tbAVC6_aiScale2_PrimaryCal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label868
        '
        Me.Label868.AutoSize = True
        Me.Label868.Location = New System.Drawing.Point(19, 147)
        Me.Label868.Name = "Label868"
        Me.Label868.Size = New System.Drawing.Size(137, 13)
        Me.Label868.TabIndex = 124
        Me.Label868.Text = "Primary Calibration Point 2y:"
        '
        'Label869
        '
        Me.Label869.AutoSize = True
        Me.Label869.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label869.Location = New System.Drawing.Point(280, 438)
        Me.Label869.Name = "Label869"
        Me.Label869.Size = New System.Drawing.Size(206, 13)
        Me.Label869.TabIndex = 123
        Me.Label869.Text = "(Max. Input on the Analog Input 2 channel)"
        '
        'Label870
        '
        Me.Label870.AutoSize = True
        Me.Label870.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label870.Location = New System.Drawing.Point(280, 412)
        Me.Label870.Name = "Label870"
        Me.Label870.Size = New System.Drawing.Size(206, 13)
        Me.Label870.TabIndex = 122
        Me.Label870.Text = "(Min. Input on the Analog Input 2 channel)"
        '
        'Label871
        '
        Me.Label871.AutoSize = True
        Me.Label871.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label871.Location = New System.Drawing.Point(280, 386)
        Me.Label871.Name = "Label871"
        Me.Label871.Size = New System.Drawing.Size(170, 13)
        Me.Label871.TabIndex = 121
        Me.Label871.Text = "(Secondary Point 2 - Y Coordinate)"
        '
        'Label872
        '
        Me.Label872.AutoSize = True
        Me.Label872.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label872.Location = New System.Drawing.Point(280, 360)
        Me.Label872.Name = "Label872"
        Me.Label872.Size = New System.Drawing.Size(170, 13)
        Me.Label872.TabIndex = 120
        Me.Label872.Text = "(Secondary Point 2 - X Coordinate)"
        '
        'Label873
        '
        Me.Label873.AutoSize = True
        Me.Label873.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label873.Location = New System.Drawing.Point(280, 334)
        Me.Label873.Name = "Label873"
        Me.Label873.Size = New System.Drawing.Size(170, 13)
        Me.Label873.TabIndex = 119
        Me.Label873.Text = "(Secondary Point 1 - Y Coordinate)"
        '
        'Label874
        '
        Me.Label874.AutoSize = True
        Me.Label874.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label874.Location = New System.Drawing.Point(280, 282)
        Me.Label874.Name = "Label874"
        Me.Label874.Size = New System.Drawing.Size(166, 13)
        Me.Label874.TabIndex = 117
        Me.Label874.Text = "(Parameter 4 for the Analog Input)"
        '
        'Label875
        '
        Me.Label875.AutoSize = True
        Me.Label875.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label875.Location = New System.Drawing.Point(280, 256)
        Me.Label875.Name = "Label875"
        Me.Label875.Size = New System.Drawing.Size(166, 13)
        Me.Label875.TabIndex = 116
        Me.Label875.Text = "(Parameter 3 for the Analog Input)"
        '
        'Label876
        '
        Me.Label876.AutoSize = True
        Me.Label876.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label876.Location = New System.Drawing.Point(280, 230)
        Me.Label876.Name = "Label876"
        Me.Label876.Size = New System.Drawing.Size(166, 13)
        Me.Label876.TabIndex = 115
        Me.Label876.Text = "(Parameter 2 for the Analog Input)"
        '
        'Label877
        '
        Me.Label877.AutoSize = True
        Me.Label877.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label877.Location = New System.Drawing.Point(280, 204)
        Me.Label877.Name = "Label877"
        Me.Label877.Size = New System.Drawing.Size(166, 13)
        Me.Label877.TabIndex = 114
        Me.Label877.Text = "(Parameter 1 for the Analog Input)"
        '
        'Label878
        '
        Me.Label878.AutoSize = True
        Me.Label878.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label878.Location = New System.Drawing.Point(280, 178)
        Me.Label878.Name = "Label878"
        Me.Label878.Size = New System.Drawing.Size(197, 13)
        Me.Label878.TabIndex = 113
        Me.Label878.Text = "(Type of Input [Volts, Amps, Ohms, etc.])"
        '
        'Label879
        '
        Me.Label879.AutoSize = True
        Me.Label879.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label879.Location = New System.Drawing.Point(280, 126)
        Me.Label879.Name = "Label879"
        Me.Label879.Size = New System.Drawing.Size(153, 13)
        Me.Label879.TabIndex = 112
        Me.Label879.Text = "(Primary Point 2 - X Coordinate)"
        '
        'Label880
        '
        Me.Label880.AutoSize = True
        Me.Label880.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label880.Location = New System.Drawing.Point(280, 100)
        Me.Label880.Name = "Label880"
        Me.Label880.Size = New System.Drawing.Size(153, 13)
        Me.Label880.TabIndex = 111
        Me.Label880.Text = "(Primary Point 1 - Y Coordinate)"
        '
        'Label881
        '
        Me.Label881.AutoSize = True
        Me.Label881.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label881.Location = New System.Drawing.Point(280, 74)
        Me.Label881.Name = "Label881"
        Me.Label881.Size = New System.Drawing.Size(153, 13)
        Me.Label881.TabIndex = 110
        Me.Label881.Text = "(Primary Point 1 - X Coordinate)"
        '
        'Label882
        '
        Me.Label882.AutoSize = True
        Me.Label882.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label882.Location = New System.Drawing.Point(280, 19)
        Me.Label882.Name = "Label882"
        Me.Label882.Size = New System.Drawing.Size(122, 13)
        Me.Label882.TabIndex = 109
        Me.Label882.Text = "(Analog Input Full Scale)"
        '
        'Label883
        '
        Me.Label883.AutoSize = True
        Me.Label883.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label883.Location = New System.Drawing.Point(280, 308)
        Me.Label883.Name = "Label883"
        Me.Label883.Size = New System.Drawing.Size(170, 13)
        Me.Label883.TabIndex = 118
        Me.Label883.Text = "(Secondary Point 1 - X Coordinate)"
        '
        'tbAVC6_aiScale2_MaxInput
        '
        Me.tbAVC6_aiScale2_MaxInput.Location = New System.Drawing.Point(162, 432)
        Me.tbAVC6_aiScale2_MaxInput.Name = "tbAVC6_aiScale2_MaxInput"
        Me.tbAVC6_aiScale2_MaxInput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale2_MaxInput.TabIndex = 108
        Me.tbAVC6_aiScale2_MaxInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_MinInput
        '
        Me.tbAVC6_aiScale2_MinInput.Location = New System.Drawing.Point(162, 406)
        Me.tbAVC6_aiScale2_MinInput.Name = "tbAVC6_aiScale2_MinInput"
        Me.tbAVC6_aiScale2_MinInput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale2_MinInput.TabIndex = 107
        Me.tbAVC6_aiScale2_MinInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_SecondaryCal2y
        '
        Me.tbAVC6_aiScale2_SecondaryCal2y.Location = New System.Drawing.Point(162, 380)
        Me.tbAVC6_aiScale2_SecondaryCal2y.Name = "tbAVC6_aiScale2_SecondaryCal2y"
        Me.tbAVC6_aiScale2_SecondaryCal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale2_SecondaryCal2y.TabIndex = 106
        Me.tbAVC6_aiScale2_SecondaryCal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_SecondaryCal2x
        '
        Me.tbAVC6_aiScale2_SecondaryCal2x.Location = New System.Drawing.Point(162, 354)
        Me.tbAVC6_aiScale2_SecondaryCal2x.Name = "tbAVC6_aiScale2_SecondaryCal2x"
        Me.tbAVC6_aiScale2_SecondaryCal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale2_SecondaryCal2x.TabIndex = 105
        Me.tbAVC6_aiScale2_SecondaryCal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_SecondaryCal1y
        '
        Me.tbAVC6_aiScale2_SecondaryCal1y.Location = New System.Drawing.Point(162, 328)
        Me.tbAVC6_aiScale2_SecondaryCal1y.Name = "tbAVC6_aiScale2_SecondaryCal1y"
        Me.tbAVC6_aiScale2_SecondaryCal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale2_SecondaryCal1y.TabIndex = 104
        Me.tbAVC6_aiScale2_SecondaryCal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_TypeP4
        '
        Me.tbAVC6_aiScale2_TypeP4.Location = New System.Drawing.Point(162, 276)
        Me.tbAVC6_aiScale2_TypeP4.Name = "tbAVC6_aiScale2_TypeP4"
        Me.tbAVC6_aiScale2_TypeP4.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale2_TypeP4.TabIndex = 103
        Me.tbAVC6_aiScale2_TypeP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_TypeP3
        '
        Me.tbAVC6_aiScale2_TypeP3.Location = New System.Drawing.Point(162, 250)
        Me.tbAVC6_aiScale2_TypeP3.Name = "tbAVC6_aiScale2_TypeP3"
        Me.tbAVC6_aiScale2_TypeP3.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale2_TypeP3.TabIndex = 102
        Me.tbAVC6_aiScale2_TypeP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_TypeP2
        '
        Me.tbAVC6_aiScale2_TypeP2.Location = New System.Drawing.Point(162, 224)
        Me.tbAVC6_aiScale2_TypeP2.Name = "tbAVC6_aiScale2_TypeP2"
        Me.tbAVC6_aiScale2_TypeP2.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale2_TypeP2.TabIndex = 101
        Me.tbAVC6_aiScale2_TypeP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_TypeP1
        '
        Me.tbAVC6_aiScale2_TypeP1.Location = New System.Drawing.Point(162, 198)
        Me.tbAVC6_aiScale2_TypeP1.Name = "tbAVC6_aiScale2_TypeP1"
        Me.tbAVC6_aiScale2_TypeP1.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale2_TypeP1.TabIndex = 100
        Me.tbAVC6_aiScale2_TypeP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_Type
        '
        Me.tbAVC6_aiScale2_Type.Location = New System.Drawing.Point(162, 172)
        Me.tbAVC6_aiScale2_Type.Name = "tbAVC6_aiScale2_Type"
        Me.tbAVC6_aiScale2_Type.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale2_Type.TabIndex = 99
        Me.tbAVC6_aiScale2_Type.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_PrimaryCal2x
        '
        Me.tbAVC6_aiScale2_PrimaryCal2x.Location = New System.Drawing.Point(162, 120)
        Me.tbAVC6_aiScale2_PrimaryCal2x.Name = "tbAVC6_aiScale2_PrimaryCal2x"
        Me.tbAVC6_aiScale2_PrimaryCal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale2_PrimaryCal2x.TabIndex = 98
        Me.tbAVC6_aiScale2_PrimaryCal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_PrimaryCal1y
        '
        Me.tbAVC6_aiScale2_PrimaryCal1y.Location = New System.Drawing.Point(162, 94)
        Me.tbAVC6_aiScale2_PrimaryCal1y.Name = "tbAVC6_aiScale2_PrimaryCal1y"
        Me.tbAVC6_aiScale2_PrimaryCal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale2_PrimaryCal1y.TabIndex = 97
        Me.tbAVC6_aiScale2_PrimaryCal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_PrimaryCal1x
        '
        Me.tbAVC6_aiScale2_PrimaryCal1x.Location = New System.Drawing.Point(162, 68)
        Me.tbAVC6_aiScale2_PrimaryCal1x.Name = "tbAVC6_aiScale2_PrimaryCal1x"
        Me.tbAVC6_aiScale2_PrimaryCal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale2_PrimaryCal1x.TabIndex = 96
        Me.tbAVC6_aiScale2_PrimaryCal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_FullScaleInput
        '
        Me.tbAVC6_aiScale2_FullScaleInput.Location = New System.Drawing.Point(162, 16)
        Me.tbAVC6_aiScale2_FullScaleInput.Name = "tbAVC6_aiScale2_FullScaleInput"
        Me.tbAVC6_aiScale2_FullScaleInput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale2_FullScaleInput.TabIndex = 95
        Me.tbAVC6_aiScale2_FullScaleInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_SecondaryCal1x
        '
        Me.tbAVC6_aiScale2_SecondaryCal1x.Location = New System.Drawing.Point(162, 302)
        Me.tbAVC6_aiScale2_SecondaryCal1x.Name = "tbAVC6_aiScale2_SecondaryCal1x"
        Me.tbAVC6_aiScale2_SecondaryCal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale2_SecondaryCal1x.TabIndex = 94
        Me.tbAVC6_aiScale2_SecondaryCal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label884
        '
        Me.Label884.AutoSize = True
        Me.Label884.Location = New System.Drawing.Point(75, 435)
        Me.Label884.Name = "Label884"
        Me.Label884.Size = New System.Drawing.Size(81, 13)
        Me.Label884.TabIndex = 93
        Me.Label884.Text = "Maximum Input:"
        '
        'Label885
        '
        Me.Label885.AutoSize = True
        Me.Label885.Location = New System.Drawing.Point(70, 19)
        Me.Label885.Name = "Label885"
        Me.Label885.Size = New System.Drawing.Size(83, 13)
        Me.Label885.TabIndex = 79
        Me.Label885.Text = "Full Scale Input:"
        '
        'Label886
        '
        Me.Label886.AutoSize = True
        Me.Label886.Location = New System.Drawing.Point(16, 71)
        Me.Label886.Name = "Label886"
        Me.Label886.Size = New System.Drawing.Size(137, 13)
        Me.Label886.TabIndex = 80
        Me.Label886.Text = "Primary Calibration Point 1x:"
        '
        'Label887
        '
        Me.Label887.AutoSize = True
        Me.Label887.Location = New System.Drawing.Point(75, 409)
        Me.Label887.Name = "Label887"
        Me.Label887.Size = New System.Drawing.Size(78, 13)
        Me.Label887.TabIndex = 92
        Me.Label887.Text = "Minimum Input:"
        '
        'Label888
        '
        Me.Label888.AutoSize = True
        Me.Label888.Location = New System.Drawing.Point(16, 97)
        Me.Label888.Name = "Label888"
        Me.Label888.Size = New System.Drawing.Size(137, 13)
        Me.Label888.TabIndex = 81
        Me.Label888.Text = "Primary Calibration Point 1y:"
        '
        'Label889
        '
        Me.Label889.AutoSize = True
        Me.Label889.Location = New System.Drawing.Point(19, 121)
        Me.Label889.Name = "Label889"
        Me.Label889.Size = New System.Drawing.Size(137, 13)
        Me.Label889.TabIndex = 82
        Me.Label889.Text = "Primary Calibration Point 2x:"
        '
        'Label890
        '
        Me.Label890.AutoSize = True
        Me.Label890.Location = New System.Drawing.Point(2, 383)
        Me.Label890.Name = "Label890"
        Me.Label890.Size = New System.Drawing.Size(154, 13)
        Me.Label890.TabIndex = 91
        Me.Label890.Text = "Secondary Calibration Point 2y:"
        '
        'Label891
        '
        Me.Label891.AutoSize = True
        Me.Label891.Location = New System.Drawing.Point(119, 175)
        Me.Label891.Name = "Label891"
        Me.Label891.Size = New System.Drawing.Size(34, 13)
        Me.Label891.TabIndex = 83
        Me.Label891.Text = "Type:"
        '
        'Label892
        '
        Me.Label892.AutoSize = True
        Me.Label892.Location = New System.Drawing.Point(59, 201)
        Me.Label892.Name = "Label892"
        Me.Label892.Size = New System.Drawing.Size(94, 13)
        Me.Label892.TabIndex = 84
        Me.Label892.Text = "Type Parameter 1:"
        '
        'Label893
        '
        Me.Label893.AutoSize = True
        Me.Label893.Location = New System.Drawing.Point(2, 357)
        Me.Label893.Name = "Label893"
        Me.Label893.Size = New System.Drawing.Size(154, 13)
        Me.Label893.TabIndex = 90
        Me.Label893.Text = "Secondary Calibration Point 2x:"
        '
        'Label894
        '
        Me.Label894.AutoSize = True
        Me.Label894.Location = New System.Drawing.Point(59, 227)
        Me.Label894.Name = "Label894"
        Me.Label894.Size = New System.Drawing.Size(94, 13)
        Me.Label894.TabIndex = 85
        Me.Label894.Text = "Type Parameter 2:"
        '
        'Label895
        '
        Me.Label895.AutoSize = True
        Me.Label895.Location = New System.Drawing.Point(59, 253)
        Me.Label895.Name = "Label895"
        Me.Label895.Size = New System.Drawing.Size(94, 13)
        Me.Label895.TabIndex = 86
        Me.Label895.Text = "Type Parameter 3:"
        '
        'Label896
        '
        Me.Label896.AutoSize = True
        Me.Label896.Location = New System.Drawing.Point(2, 331)
        Me.Label896.Name = "Label896"
        Me.Label896.Size = New System.Drawing.Size(154, 13)
        Me.Label896.TabIndex = 89
        Me.Label896.Text = "Secondary Calibration Point 1y:"
        '
        'Label897
        '
        Me.Label897.AutoSize = True
        Me.Label897.Location = New System.Drawing.Point(59, 279)
        Me.Label897.Name = "Label897"
        Me.Label897.Size = New System.Drawing.Size(94, 13)
        Me.Label897.TabIndex = 87
        Me.Label897.Text = "Type Parameter 4:"
        '
        'Label898
        '
        Me.Label898.AutoSize = True
        Me.Label898.Location = New System.Drawing.Point(2, 306)
        Me.Label898.Name = "Label898"
        Me.Label898.Size = New System.Drawing.Size(154, 13)
        Me.Label898.TabIndex = 88
        Me.Label898.Text = "Secondary Calibration Point 1x:"
        '
        'tpAVC6_aiScale3
        '
        Me.tpAVC6_aiScale3.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label899)
        Me.tpAVC6_aiScale3.Controls.Add(Me.tbAVC6_aiScale3_Vref)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label900)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label901)
        Me.tpAVC6_aiScale3.Controls.Add(Me.tbAVC6_aiScale3_PrimaryCal2y)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label902)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label903)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label904)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label905)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label906)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label907)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label908)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label909)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label910)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label911)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label912)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label913)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label914)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label915)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label916)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label917)
        Me.tpAVC6_aiScale3.Controls.Add(Me.tbAVC6_aiScale3_MaxInput)
        Me.tpAVC6_aiScale3.Controls.Add(Me.tbAVC6_aiScale3_MinInput)
        Me.tpAVC6_aiScale3.Controls.Add(Me.tbAVC6_aiScale3_SecondaryCal2y)
        Me.tpAVC6_aiScale3.Controls.Add(Me.tbAVC6_aiScale3_SecondaryCal2x)
        Me.tpAVC6_aiScale3.Controls.Add(Me.tbAVC6_aiScale3_SecondaryCal1y)
        Me.tpAVC6_aiScale3.Controls.Add(Me.tbAVC6_aiScale3_TypeP4)
        Me.tpAVC6_aiScale3.Controls.Add(Me.tbAVC6_aiScale3_TypeP3)
        Me.tpAVC6_aiScale3.Controls.Add(Me.tbAVC6_aiScale3_TypeP2)
        Me.tpAVC6_aiScale3.Controls.Add(Me.tbAVC6_aiScale3_TypeP1)
        Me.tpAVC6_aiScale3.Controls.Add(Me.tbAVC6_aiScale3_Type)
        Me.tpAVC6_aiScale3.Controls.Add(Me.tbAVC6_aiScale3_PrimaryCal2x)
        Me.tpAVC6_aiScale3.Controls.Add(Me.tbAVC6_aiScale3_PrimaryCal1y)
        Me.tpAVC6_aiScale3.Controls.Add(Me.tbAVC6_aiScale3_PrimaryCal1x)
        Me.tpAVC6_aiScale3.Controls.Add(Me.tbAVC6_aiScale3_FullScaleInput)
        Me.tpAVC6_aiScale3.Controls.Add(Me.tbAVC6_aiScale3_SecondaryCal1x)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label918)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label919)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label920)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label921)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label922)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label923)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label924)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label925)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label926)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label927)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label928)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label929)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label930)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label931)
        Me.tpAVC6_aiScale3.Controls.Add(Me.Label932)
        Me.tpAVC6_aiScale3.Location = New System.Drawing.Point(4, 25)
        Me.tpAVC6_aiScale3.Name = "tpAVC6_aiScale3"
        Me.tpAVC6_aiScale3.Size = New System.Drawing.Size(494, 619)
        Me.tpAVC6_aiScale3.TabIndex = 2
        Me.tpAVC6_aiScale3.Text = "Analog Input 3 Scale"
        Me.tpAVC6_aiScale3.ToolTipText = "AI-3 Configuration"
        '
        'Label899
        '
        Me.Label899.AutoSize = True
        Me.Label899.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label899.Location = New System.Drawing.Point(280, 45)
        Me.Label899.Name = "Label899"
        Me.Label899.Size = New System.Drawing.Size(104, 13)
        Me.Label899.TabIndex = 177
        Me.Label899.Text = "(Analog Input VREF)"
        '
        'tbAVC6_aiScale3_Vref
        '
        Me.tbAVC6_aiScale3_Vref.Location = New System.Drawing.Point(162, 42)
        Me.tbAVC6_aiScale3_Vref.Name = "tbAVC6_aiScale3_Vref"
        Me.tbAVC6_aiScale3_Vref.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale3_Vref.TabIndex = 176
        Me.tbAVC6_aiScale3_Vref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label900
        '
        Me.Label900.AutoSize = True
        Me.Label900.Location = New System.Drawing.Point(115, 45)
        Me.Label900.Name = "Label900"
        Me.Label900.Size = New System.Drawing.Size(38, 13)
        Me.Label900.TabIndex = 175
        Me.Label900.Text = "VREF:"
        '
        'Label901
        '
        Me.Label901.AutoSize = True
        Me.Label901.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label901.Location = New System.Drawing.Point(280, 152)
        Me.Label901.Name = "Label901"
        Me.Label901.Size = New System.Drawing.Size(153, 13)
        Me.Label901.TabIndex = 174
        Me.Label901.Text = "(Primary Point 2 - Y Coordinate)"
        '
        'tbAVC6_aiScale3_PrimaryCal2y
        '
        Me.tbAVC6_aiScale3_PrimaryCal2y.BackColor = System.Drawing.Color.Gold
        Me.tbAVC6_aiScale3_PrimaryCal2y.Location = New System.Drawing.Point(162, 146)
        Me.tbAVC6_aiScale3_PrimaryCal2y.Name = "tbAVC6_aiScale3_PrimaryCal2y"
        Me.tbAVC6_aiScale3_PrimaryCal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale3_PrimaryCal2y.TabIndex = 173
        Me.tbAVC6_aiScale3_PrimaryCal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label902
        '
        Me.Label902.AutoSize = True
        Me.Label902.Location = New System.Drawing.Point(19, 147)
        Me.Label902.Name = "Label902"
        Me.Label902.Size = New System.Drawing.Size(137, 13)
        Me.Label902.TabIndex = 172
        Me.Label902.Text = "Primary Calibration Point 2y:"
        '
        'Label903
        '
        Me.Label903.AutoSize = True
        Me.Label903.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label903.Location = New System.Drawing.Point(280, 438)
        Me.Label903.Name = "Label903"
        Me.Label903.Size = New System.Drawing.Size(206, 13)
        Me.Label903.TabIndex = 171
        Me.Label903.Text = "(Max. Input on the Analog Input 3 channel)"
        '
        'Label904
        '
        Me.Label904.AutoSize = True
        Me.Label904.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label904.Location = New System.Drawing.Point(280, 412)
        Me.Label904.Name = "Label904"
        Me.Label904.Size = New System.Drawing.Size(206, 13)
        Me.Label904.TabIndex = 170
        Me.Label904.Text = "(Min. Input on the Analog Input 3 channel)"
        '
        'Label905
        '
        Me.Label905.AutoSize = True
        Me.Label905.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label905.Location = New System.Drawing.Point(280, 386)
        Me.Label905.Name = "Label905"
        Me.Label905.Size = New System.Drawing.Size(170, 13)
        Me.Label905.TabIndex = 169
        Me.Label905.Text = "(Secondary Point 2 - Y Coordinate)"
        '
        'Label906
        '
        Me.Label906.AutoSize = True
        Me.Label906.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label906.Location = New System.Drawing.Point(280, 360)
        Me.Label906.Name = "Label906"
        Me.Label906.Size = New System.Drawing.Size(170, 13)
        Me.Label906.TabIndex = 168
        Me.Label906.Text = "(Secondary Point 2 - X Coordinate)"
        '
        'Label907
        '
        Me.Label907.AutoSize = True
        Me.Label907.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label907.Location = New System.Drawing.Point(280, 334)
        Me.Label907.Name = "Label907"
        Me.Label907.Size = New System.Drawing.Size(170, 13)
        Me.Label907.TabIndex = 167
        Me.Label907.Text = "(Secondary Point 1 - Y Coordinate)"
        '
        'Label908
        '
        Me.Label908.AutoSize = True
        Me.Label908.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label908.Location = New System.Drawing.Point(280, 282)
        Me.Label908.Name = "Label908"
        Me.Label908.Size = New System.Drawing.Size(166, 13)
        Me.Label908.TabIndex = 165
        Me.Label908.Text = "(Parameter 4 for the Analog Input)"
        '
        'Label909
        '
        Me.Label909.AutoSize = True
        Me.Label909.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label909.Location = New System.Drawing.Point(280, 256)
        Me.Label909.Name = "Label909"
        Me.Label909.Size = New System.Drawing.Size(166, 13)
        Me.Label909.TabIndex = 164
        Me.Label909.Text = "(Parameter 3 for the Analog Input)"
        '
        'Label910
        '
        Me.Label910.AutoSize = True
        Me.Label910.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label910.Location = New System.Drawing.Point(280, 230)
        Me.Label910.Name = "Label910"
        Me.Label910.Size = New System.Drawing.Size(166, 13)
        Me.Label910.TabIndex = 163
        Me.Label910.Text = "(Parameter 2 for the Analog Input)"
        '
        'Label911
        '
        Me.Label911.AutoSize = True
        Me.Label911.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
    End Sub
End Class
