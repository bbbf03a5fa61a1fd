Partial Class frmAVR6Viewer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Label847.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label847.Location = New System.Drawing.Point(280, 74)
        Label847.Name = "Label847"
        Label847.Size = New System.Drawing.Size(153, 13)
        Label847.TabIndex = 57
        Label847.Text = "(Primary Point 1 - X Coordinate)"
        '
        'Label848
        '
        Label848.AutoSize = True
        Label848.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label848.Location = New System.Drawing.Point(280, 19)
        Label848.Name = "Label848"
        Label848.Size = New System.Drawing.Size(122, 13)
        Label848.TabIndex = 56
        Label848.Text = "(Analog Input Full Scale)"
        '
        'Label849
        '
        Label849.AutoSize = True
        Label849.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label849.Location = New System.Drawing.Point(280, 308)
        Label849.Name = "Label849"
        Label849.Size = New System.Drawing.Size(170, 13)
        Label849.TabIndex = 65
        Label849.Text = "(Secondary Point 1 - X Coordinate)"
        '
        'tbAVC6_aiScale1_MaxInput
        '
        tbAVC6_aiScale1_MaxInput.Location = New System.Drawing.Point(162, 432)
        tbAVC6_aiScale1_MaxInput.Name = "tbAVC6_aiScale1_MaxInput"
        tbAVC6_aiScale1_MaxInput.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_MaxInput.TabIndex = 46
        tbAVC6_aiScale1_MaxInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_MinInput
        '
        tbAVC6_aiScale1_MinInput.Location = New System.Drawing.Point(162, 406)
        tbAVC6_aiScale1_MinInput.Name = "tbAVC6_aiScale1_MinInput"
        tbAVC6_aiScale1_MinInput.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_MinInput.TabIndex = 45
        tbAVC6_aiScale1_MinInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_SecondaryCal2y
        '
        tbAVC6_aiScale1_SecondaryCal2y.Location = New System.Drawing.Point(162, 380)
        tbAVC6_aiScale1_SecondaryCal2y.Name = "tbAVC6_aiScale1_SecondaryCal2y"
        tbAVC6_aiScale1_SecondaryCal2y.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_SecondaryCal2y.TabIndex = 44
        tbAVC6_aiScale1_SecondaryCal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_SecondaryCal2x
        '
        tbAVC6_aiScale1_SecondaryCal2x.Location = New System.Drawing.Point(162, 354)
        tbAVC6_aiScale1_SecondaryCal2x.Name = "tbAVC6_aiScale1_SecondaryCal2x"
        tbAVC6_aiScale1_SecondaryCal2x.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_SecondaryCal2x.TabIndex = 43
        tbAVC6_aiScale1_SecondaryCal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_SecondaryCal1y
        '
        tbAVC6_aiScale1_SecondaryCal1y.Location = New System.Drawing.Point(162, 328)
        tbAVC6_aiScale1_SecondaryCal1y.Name = "tbAVC6_aiScale1_SecondaryCal1y"
        tbAVC6_aiScale1_SecondaryCal1y.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_SecondaryCal1y.TabIndex = 42
        tbAVC6_aiScale1_SecondaryCal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_TypeP4
        '
        tbAVC6_aiScale1_TypeP4.Location = New System.Drawing.Point(162, 276)
        tbAVC6_aiScale1_TypeP4.Name = "tbAVC6_aiScale1_TypeP4"
        tbAVC6_aiScale1_TypeP4.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_TypeP4.TabIndex = 41
        tbAVC6_aiScale1_TypeP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_TypeP3
        '
        tbAVC6_aiScale1_TypeP3.Location = New System.Drawing.Point(162, 250)
        tbAVC6_aiScale1_TypeP3.Name = "tbAVC6_aiScale1_TypeP3"
        tbAVC6_aiScale1_TypeP3.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_TypeP3.TabIndex = 40
        tbAVC6_aiScale1_TypeP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_TypeP2
        '
        tbAVC6_aiScale1_TypeP2.Location = New System.Drawing.Point(162, 224)
        tbAVC6_aiScale1_TypeP2.Name = "tbAVC6_aiScale1_TypeP2"
        tbAVC6_aiScale1_TypeP2.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_TypeP2.TabIndex = 39
        tbAVC6_aiScale1_TypeP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_TypeP1
        '
        tbAVC6_aiScale1_TypeP1.Location = New System.Drawing.Point(162, 198)
        tbAVC6_aiScale1_TypeP1.Name = "tbAVC6_aiScale1_TypeP1"
        tbAVC6_aiScale1_TypeP1.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_TypeP1.TabIndex = 38
        tbAVC6_aiScale1_TypeP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_Type
        '
        tbAVC6_aiScale1_Type.Location = New System.Drawing.Point(162, 172)
        tbAVC6_aiScale1_Type.Name = "tbAVC6_aiScale1_Type"
        tbAVC6_aiScale1_Type.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_Type.TabIndex = 37
        tbAVC6_aiScale1_Type.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_PrimaryCal2x
        '
        tbAVC6_aiScale1_PrimaryCal2x.Location = New System.Drawing.Point(162, 120)
        tbAVC6_aiScale1_PrimaryCal2x.Name = "tbAVC6_aiScale1_PrimaryCal2x"
        tbAVC6_aiScale1_PrimaryCal2x.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_PrimaryCal2x.TabIndex = 36
        tbAVC6_aiScale1_PrimaryCal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_PrimaryCal1y
        '
        tbAVC6_aiScale1_PrimaryCal1y.Location = New System.Drawing.Point(162, 94)
        tbAVC6_aiScale1_PrimaryCal1y.Name = "tbAVC6_aiScale1_PrimaryCal1y"
        tbAVC6_aiScale1_PrimaryCal1y.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_PrimaryCal1y.TabIndex = 35
        tbAVC6_aiScale1_PrimaryCal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_PrimaryCal1x
        '
        tbAVC6_aiScale1_PrimaryCal1x.Location = New System.Drawing.Point(162, 68)
        tbAVC6_aiScale1_PrimaryCal1x.Name = "tbAVC6_aiScale1_PrimaryCal1x"
        tbAVC6_aiScale1_PrimaryCal1x.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_PrimaryCal1x.TabIndex = 34
        tbAVC6_aiScale1_PrimaryCal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_FullScaleInput
        '
        tbAVC6_aiScale1_FullScaleInput.Location = New System.Drawing.Point(162, 16)
        tbAVC6_aiScale1_FullScaleInput.Name = "tbAVC6_aiScale1_FullScaleInput"
        tbAVC6_aiScale1_FullScaleInput.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_FullScaleInput.TabIndex = 33
        tbAVC6_aiScale1_FullScaleInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_SecondaryCal1x
        '
        tbAVC6_aiScale1_SecondaryCal1x.Location = New System.Drawing.Point(162, 302)
        tbAVC6_aiScale1_SecondaryCal1x.Name = "tbAVC6_aiScale1_SecondaryCal1x"
        tbAVC6_aiScale1_SecondaryCal1x.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale1_SecondaryCal1x.TabIndex = 32
        tbAVC6_aiScale1_SecondaryCal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label850
        '
        Label850.AutoSize = True
        Label850.Location = New System.Drawing.Point(75, 435)
        Label850.Name = "Label850"
        Label850.Size = New System.Drawing.Size(81, 13)
        Label850.TabIndex = 31
        Label850.Text = "Maximum Input:"
        '
        'Label851
        '
        Label851.AutoSize = True
        Label851.Location = New System.Drawing.Point(70, 19)
        Label851.Name = "Label851"
        Label851.Size = New System.Drawing.Size(83, 13)
        Label851.TabIndex = 17
        Label851.Text = "Full Scale Input:"
        '
        'Label852
        '
        Label852.AutoSize = True
        Label852.Location = New System.Drawing.Point(16, 71)
        Label852.Name = "Label852"
        Label852.Size = New System.Drawing.Size(137, 13)
        Label852.TabIndex = 18
        Label852.Text = "Primary Calibration Point 1x:"
        '
        'Label853
        '
        Label853.AutoSize = True
        Label853.Location = New System.Drawing.Point(75, 409)
        Label853.Name = "Label853"
        Label853.Size = New System.Drawing.Size(78, 13)
        Label853.TabIndex = 30
        Label853.Text = "Minimum Input:"
        '
        'Label854
        '
        Label854.AutoSize = True
        Label854.Location = New System.Drawing.Point(16, 97)
        Label854.Name = "Label854"
        Label854.Size = New System.Drawing.Size(137, 13)
        Label854.TabIndex = 19
        Label854.Text = "Primary Calibration Point 1y:"
        '
        'Label855
        '
        Label855.AutoSize = True
        Label855.Location = New System.Drawing.Point(19, 121)
        Label855.Name = "Label855"
        Label855.Size = New System.Drawing.Size(137, 13)
        Label855.TabIndex = 20
        Label855.Text = "Primary Calibration Point 2x:"
        '
        'Label856
        '
        Label856.AutoSize = True
        Label856.Location = New System.Drawing.Point(2, 383)
        Label856.Name = "Label856"
        Label856.Size = New System.Drawing.Size(154, 13)
        Label856.TabIndex = 29
        Label856.Text = "Secondary Calibration Point 2y:"
        '
        'Label857
        '
        Label857.AutoSize = True
        Label857.Location = New System.Drawing.Point(119, 175)
        Label857.Name = "Label857"
        Label857.Size = New System.Drawing.Size(34, 13)
        Label857.TabIndex = 21
        Label857.Text = "Type:"
        '
        'Label858
        '
        Label858.AutoSize = True
        Label858.Location = New System.Drawing.Point(59, 201)
        Label858.Name = "Label858"
        Label858.Size = New System.Drawing.Size(94, 13)
        Label858.TabIndex = 22
        Label858.Text = "Type Parameter 1:"
        '
        'Label859
        '
        Label859.AutoSize = True
        Label859.Location = New System.Drawing.Point(2, 357)
        Label859.Name = "Label859"
        Label859.Size = New System.Drawing.Size(154, 13)
        Label859.TabIndex = 28
        Label859.Text = "Secondary Calibration Point 2x:"
        '
        'Label860
        '
        Label860.AutoSize = True
        Label860.Location = New System.Drawing.Point(59, 227)
        Label860.Name = "Label860"
        Label860.Size = New System.Drawing.Size(94, 13)
        Label860.TabIndex = 23
        Label860.Text = "Type Parameter 2:"
        '
        'Label861
        '
        Label861.AutoSize = True
        Label861.Location = New System.Drawing.Point(59, 253)
        Label861.Name = "Label861"
        Label861.Size = New System.Drawing.Size(94, 13)
        Label861.TabIndex = 24
        Label861.Text = "Type Parameter 3:"
        '
        'Label862
        '
        Label862.AutoSize = True
        Label862.Location = New System.Drawing.Point(2, 331)
        Label862.Name = "Label862"
        Label862.Size = New System.Drawing.Size(154, 13)
        Label862.TabIndex = 27
        Label862.Text = "Secondary Calibration Point 1y:"
        '
        'Label863
        '
        Label863.AutoSize = True
        Label863.Location = New System.Drawing.Point(59, 279)
        Label863.Name = "Label863"
        Label863.Size = New System.Drawing.Size(94, 13)
        Label863.TabIndex = 25
        Label863.Text = "Type Parameter 4:"
        '
        'Label864
        '
        Label864.AutoSize = True
        Label864.Location = New System.Drawing.Point(2, 306)
        Label864.Name = "Label864"
        Label864.Size = New System.Drawing.Size(154, 13)
        Label864.TabIndex = 26
        Label864.Text = "Secondary Calibration Point 1x:"
        '
        'tpAVC6_aiScale2
        '
        tpAVC6_aiScale2.BackColor = System.Drawing.Color.Cornsilk
        tpAVC6_aiScale2.Controls.Add(Label865)
        tpAVC6_aiScale2.Controls.Add(tbAVC6_aiScale2_Vref)
        tpAVC6_aiScale2.Controls.Add(Label866)
        tpAVC6_aiScale2.Controls.Add(Label867)
        tpAVC6_aiScale2.Controls.Add(tbAVC6_aiScale2_PrimaryCal2y)
        tpAVC6_aiScale2.Controls.Add(Label868)
        tpAVC6_aiScale2.Controls.Add(Label869)
        tpAVC6_aiScale2.Controls.Add(Label870)
        tpAVC6_aiScale2.Controls.Add(Label871)
        tpAVC6_aiScale2.Controls.Add(Label872)
        tpAVC6_aiScale2.Controls.Add(Label873)
        tpAVC6_aiScale2.Controls.Add(Label874)
        tpAVC6_aiScale2.Controls.Add(Label875)
        tpAVC6_aiScale2.Controls.Add(Label876)
        tpAVC6_aiScale2.Controls.Add(Label877)
        tpAVC6_aiScale2.Controls.Add(Label878)
        tpAVC6_aiScale2.Controls.Add(Label879)
        tpAVC6_aiScale2.Controls.Add(Label880)
        tpAVC6_aiScale2.Controls.Add(Label881)
        tpAVC6_aiScale2.Controls.Add(Label882)
        tpAVC6_aiScale2.Controls.Add(Label883)
        tpAVC6_aiScale2.Controls.Add(tbAVC6_aiScale2_MaxInput)
        tpAVC6_aiScale2.Controls.Add(tbAVC6_aiScale2_MinInput)
        tpAVC6_aiScale2.Controls.Add(tbAVC6_aiScale2_SecondaryCal2y)
        tpAVC6_aiScale2.Controls.Add(tbAVC6_aiScale2_SecondaryCal2x)
        tpAVC6_aiScale2.Controls.Add(tbAVC6_aiScale2_SecondaryCal1y)
        tpAVC6_aiScale2.Controls.Add(tbAVC6_aiScale2_TypeP4)
        tpAVC6_aiScale2.Controls.Add(tbAVC6_aiScale2_TypeP3)
        tpAVC6_aiScale2.Controls.Add(tbAVC6_aiScale2_TypeP2)
        tpAVC6_aiScale2.Controls.Add(tbAVC6_aiScale2_TypeP1)
        tpAVC6_aiScale2.Controls.Add(tbAVC6_aiScale2_Type)
        tpAVC6_aiScale2.Controls.Add(tbAVC6_aiScale2_PrimaryCal2x)
        tpAVC6_aiScale2.Controls.Add(tbAVC6_aiScale2_PrimaryCal1y)
        tpAVC6_aiScale2.Controls.Add(tbAVC6_aiScale2_PrimaryCal1x)
        tpAVC6_aiScale2.Controls.Add(tbAVC6_aiScale2_FullScaleInput)
        tpAVC6_aiScale2.Controls.Add(tbAVC6_aiScale2_SecondaryCal1x)
        tpAVC6_aiScale2.Controls.Add(Label884)
        tpAVC6_aiScale2.Controls.Add(Label885)
        tpAVC6_aiScale2.Controls.Add(Label886)
        tpAVC6_aiScale2.Controls.Add(Label887)
        tpAVC6_aiScale2.Controls.Add(Label888)
        tpAVC6_aiScale2.Controls.Add(Label889)
        tpAVC6_aiScale2.Controls.Add(Label890)
        tpAVC6_aiScale2.Controls.Add(Label891)
        tpAVC6_aiScale2.Controls.Add(Label892)
        tpAVC6_aiScale2.Controls.Add(Label893)
        tpAVC6_aiScale2.Controls.Add(Label894)
        tpAVC6_aiScale2.Controls.Add(Label895)
        tpAVC6_aiScale2.Controls.Add(Label896)
        tpAVC6_aiScale2.Controls.Add(Label897)
        tpAVC6_aiScale2.Controls.Add(Label898)
        tpAVC6_aiScale2.Location = New System.Drawing.Point(4, 25)
        tpAVC6_aiScale2.Name = "tpAVC6_aiScale2"
        tpAVC6_aiScale2.Padding = New System.Windows.Forms.Padding(3)
        tpAVC6_aiScale2.Size = New System.Drawing.Size(494, 619)
        tpAVC6_aiScale2.TabIndex = 1
        tpAVC6_aiScale2.Text = "Analog Input 2 Scale"
        tpAVC6_aiScale2.ToolTipText = "AI-2 Configuration"
        '
        'Label865
        '
        Label865.AutoSize = True
        Label865.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label865.Location = New System.Drawing.Point(280, 45)
        Label865.Name = "Label865"
        Label865.Size = New System.Drawing.Size(104, 13)
        Label865.TabIndex = 129
        Label865.Text = "(Analog Input VREF)"
        '
        'tbAVC6_aiScale2_Vref
        '
        tbAVC6_aiScale2_Vref.Location = New System.Drawing.Point(162, 42)
        tbAVC6_aiScale2_Vref.Name = "tbAVC6_aiScale2_Vref"
        tbAVC6_aiScale2_Vref.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_Vref.TabIndex = 128
        tbAVC6_aiScale2_Vref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label866
        '
        Label866.AutoSize = True
        Label866.Location = New System.Drawing.Point(115, 45)
        Label866.Name = "Label866"
        Label866.Size = New System.Drawing.Size(38, 13)
        Label866.TabIndex = 127
        Label866.Text = "VREF:"
        '
        'Label867
        '
        Label867.AutoSize = True
        Label867.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label867.Location = New System.Drawing.Point(280, 152)
        Label867.Name = "Label867"
        Label867.Size = New System.Drawing.Size(153, 13)
        Label867.TabIndex = 126
        Label867.Text = "(Primary Point 2 - Y Coordinate)"
        '
        'tbAVC6_aiScale2_PrimaryCal2y
        '
        tbAVC6_aiScale2_PrimaryCal2y.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale2_PrimaryCal2y.Location = New System.Drawing.Point(162, 146)
        tbAVC6_aiScale2_PrimaryCal2y.Name = "tbAVC6_aiScale2_PrimaryCal2y"
        tbAVC6_aiScale2_PrimaryCal2y.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_PrimaryCal2y.TabIndex = 125
        tbAVC6_aiScale2_PrimaryCal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label868
        '
        Label868.AutoSize = True
        Label868.Location = New System.Drawing.Point(19, 147)
        Label868.Name = "Label868"
        Label868.Size = New System.Drawing.Size(137, 13)
        Label868.TabIndex = 124
        Label868.Text = "Primary Calibration Point 2y:"
        '
        'Label869
        '
        Label869.AutoSize = True
        Label869.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label869.Location = New System.Drawing.Point(280, 438)
        Label869.Name = "Label869"
        Label869.Size = New System.Drawing.Size(206, 13)
        Label869.TabIndex = 123
        Label869.Text = "(Max. Input on the Analog Input 2 channel)"
        '
        'Label870
        '
        Label870.AutoSize = True
        Label870.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label870.Location = New System.Drawing.Point(280, 412)
        Label870.Name = "Label870"
        Label870.Size = New System.Drawing.Size(206, 13)
        Label870.TabIndex = 122
        Label870.Text = "(Min. Input on the Analog Input 2 channel)"
        '
        'Label871
        '
        Label871.AutoSize = True
        Label871.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label871.Location = New System.Drawing.Point(280, 386)
        Label871.Name = "Label871"
        Label871.Size = New System.Drawing.Size(170, 13)
        Label871.TabIndex = 121
        Label871.Text = "(Secondary Point 2 - Y Coordinate)"
        '
        'Label872
        '
        Label872.AutoSize = True
        Label872.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label872.Location = New System.Drawing.Point(280, 360)
        Label872.Name = "Label872"
        Label872.Size = New System.Drawing.Size(170, 13)
        Label872.TabIndex = 120
        Label872.Text = "(Secondary Point 2 - X Coordinate)"
        '
        'Label873
        '
        Label873.AutoSize = True
        Label873.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label873.Location = New System.Drawing.Point(280, 334)
        Label873.Name = "Label873"
        Label873.Size = New System.Drawing.Size(170, 13)
        Label873.TabIndex = 119
        Label873.Text = "(Secondary Point 1 - Y Coordinate)"
        '
        'Label874
        '
        Label874.AutoSize = True
        Label874.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label874.Location = New System.Drawing.Point(280, 282)
        Label874.Name = "Label874"
        Label874.Size = New System.Drawing.Size(166, 13)
        Label874.TabIndex = 117
        Label874.Text = "(Parameter 4 for the Analog Input)"
        '
        'Label875
        '
        Label875.AutoSize = True
        Label875.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label875.Location = New System.Drawing.Point(280, 256)
        Label875.Name = "Label875"
        Label875.Size = New System.Drawing.Size(166, 13)
        Label875.TabIndex = 116
        Label875.Text = "(Parameter 3 for the Analog Input)"
        '
        'Label876
        '
        Label876.AutoSize = True
        Label876.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label876.Location = New System.Drawing.Point(280, 230)
        Label876.Name = "Label876"
        Label876.Size = New System.Drawing.Size(166, 13)
        Label876.TabIndex = 115
        Label876.Text = "(Parameter 2 for the Analog Input)"
        '
        'Label877
        '
        Label877.AutoSize = True
        Label877.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label877.Location = New System.Drawing.Point(280, 204)
        Label877.Name = "Label877"
        Label877.Size = New System.Drawing.Size(166, 13)
        Label877.TabIndex = 114
        Label877.Text = "(Parameter 1 for the Analog Input)"
        '
        'Label878
        '
        Label878.AutoSize = True
        Label878.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label878.Location = New System.Drawing.Point(280, 178)
        Label878.Name = "Label878"
        Label878.Size = New System.Drawing.Size(197, 13)
        Label878.TabIndex = 113
        Label878.Text = "(Type of Input [Volts, Amps, Ohms, etc.])"
        '
        'Label879
        '
        Label879.AutoSize = True
        Label879.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label879.Location = New System.Drawing.Point(280, 126)
        Label879.Name = "Label879"
        Label879.Size = New System.Drawing.Size(153, 13)
        Label879.TabIndex = 112
        Label879.Text = "(Primary Point 2 - X Coordinate)"
        '
        'Label880
        '
        Label880.AutoSize = True
        Label880.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label880.Location = New System.Drawing.Point(280, 100)
        Label880.Name = "Label880"
        Label880.Size = New System.Drawing.Size(153, 13)
        Label880.TabIndex = 111
        Label880.Text = "(Primary Point 1 - Y Coordinate)"
        '
        'Label881
        '
        Label881.AutoSize = True
        Label881.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label881.Location = New System.Drawing.Point(280, 74)
        Label881.Name = "Label881"
        Label881.Size = New System.Drawing.Size(153, 13)
        Label881.TabIndex = 110
        Label881.Text = "(Primary Point 1 - X Coordinate)"
        '
        'Label882
        '
        Label882.AutoSize = True
        Label882.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label882.Location = New System.Drawing.Point(280, 19)
        Label882.Name = "Label882"
        Label882.Size = New System.Drawing.Size(122, 13)
        Label882.TabIndex = 109
        Label882.Text = "(Analog Input Full Scale)"
        '
        'Label883
        '
        Label883.AutoSize = True
        Label883.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label883.Location = New System.Drawing.Point(280, 308)
        Label883.Name = "Label883"
        Label883.Size = New System.Drawing.Size(170, 13)
        Label883.TabIndex = 118
        Label883.Text = "(Secondary Point 1 - X Coordinate)"
        '
        'tbAVC6_aiScale2_MaxInput
        '
        tbAVC6_aiScale2_MaxInput.Location = New System.Drawing.Point(162, 432)
        tbAVC6_aiScale2_MaxInput.Name = "tbAVC6_aiScale2_MaxInput"
        tbAVC6_aiScale2_MaxInput.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_MaxInput.TabIndex = 108
        tbAVC6_aiScale2_MaxInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_MinInput
        '
        tbAVC6_aiScale2_MinInput.Location = New System.Drawing.Point(162, 406)
        tbAVC6_aiScale2_MinInput.Name = "tbAVC6_aiScale2_MinInput"
        tbAVC6_aiScale2_MinInput.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_MinInput.TabIndex = 107
        tbAVC6_aiScale2_MinInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_SecondaryCal2y
        '
        tbAVC6_aiScale2_SecondaryCal2y.Location = New System.Drawing.Point(162, 380)
        tbAVC6_aiScale2_SecondaryCal2y.Name = "tbAVC6_aiScale2_SecondaryCal2y"
        tbAVC6_aiScale2_SecondaryCal2y.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_SecondaryCal2y.TabIndex = 106
        tbAVC6_aiScale2_SecondaryCal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_SecondaryCal2x
        '
        tbAVC6_aiScale2_SecondaryCal2x.Location = New System.Drawing.Point(162, 354)
        tbAVC6_aiScale2_SecondaryCal2x.Name = "tbAVC6_aiScale2_SecondaryCal2x"
        tbAVC6_aiScale2_SecondaryCal2x.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_SecondaryCal2x.TabIndex = 105
        tbAVC6_aiScale2_SecondaryCal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_SecondaryCal1y
        '
        tbAVC6_aiScale2_SecondaryCal1y.Location = New System.Drawing.Point(162, 328)
        tbAVC6_aiScale2_SecondaryCal1y.Name = "tbAVC6_aiScale2_SecondaryCal1y"
        tbAVC6_aiScale2_SecondaryCal1y.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_SecondaryCal1y.TabIndex = 104
        tbAVC6_aiScale2_SecondaryCal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_TypeP4
        '
        tbAVC6_aiScale2_TypeP4.Location = New System.Drawing.Point(162, 276)
        tbAVC6_aiScale2_TypeP4.Name = "tbAVC6_aiScale2_TypeP4"
        tbAVC6_aiScale2_TypeP4.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_TypeP4.TabIndex = 103
        tbAVC6_aiScale2_TypeP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_TypeP3
        '
        tbAVC6_aiScale2_TypeP3.Location = New System.Drawing.Point(162, 250)
        tbAVC6_aiScale2_TypeP3.Name = "tbAVC6_aiScale2_TypeP3"
        tbAVC6_aiScale2_TypeP3.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_TypeP3.TabIndex = 102
        tbAVC6_aiScale2_TypeP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_TypeP2
        '
        tbAVC6_aiScale2_TypeP2.Location = New System.Drawing.Point(162, 224)
        tbAVC6_aiScale2_TypeP2.Name = "tbAVC6_aiScale2_TypeP2"
        tbAVC6_aiScale2_TypeP2.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_TypeP2.TabIndex = 101
        tbAVC6_aiScale2_TypeP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_TypeP1
        '
        tbAVC6_aiScale2_TypeP1.Location = New System.Drawing.Point(162, 198)
        tbAVC6_aiScale2_TypeP1.Name = "tbAVC6_aiScale2_TypeP1"
        tbAVC6_aiScale2_TypeP1.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_TypeP1.TabIndex = 100
        tbAVC6_aiScale2_TypeP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_Type
        '
        tbAVC6_aiScale2_Type.Location = New System.Drawing.Point(162, 172)
        tbAVC6_aiScale2_Type.Name = "tbAVC6_aiScale2_Type"
        tbAVC6_aiScale2_Type.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_Type.TabIndex = 99
        tbAVC6_aiScale2_Type.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_PrimaryCal2x
        '
        tbAVC6_aiScale2_PrimaryCal2x.Location = New System.Drawing.Point(162, 120)
        tbAVC6_aiScale2_PrimaryCal2x.Name = "tbAVC6_aiScale2_PrimaryCal2x"
        tbAVC6_aiScale2_PrimaryCal2x.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_PrimaryCal2x.TabIndex = 98
        tbAVC6_aiScale2_PrimaryCal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_PrimaryCal1y
        '
        tbAVC6_aiScale2_PrimaryCal1y.Location = New System.Drawing.Point(162, 94)
        tbAVC6_aiScale2_PrimaryCal1y.Name = "tbAVC6_aiScale2_PrimaryCal1y"
        tbAVC6_aiScale2_PrimaryCal1y.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_PrimaryCal1y.TabIndex = 97
        tbAVC6_aiScale2_PrimaryCal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_PrimaryCal1x
        '
        tbAVC6_aiScale2_PrimaryCal1x.Location = New System.Drawing.Point(162, 68)
        tbAVC6_aiScale2_PrimaryCal1x.Name = "tbAVC6_aiScale2_PrimaryCal1x"
        tbAVC6_aiScale2_PrimaryCal1x.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_PrimaryCal1x.TabIndex = 96
        tbAVC6_aiScale2_PrimaryCal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_FullScaleInput
        '
        tbAVC6_aiScale2_FullScaleInput.Location = New System.Drawing.Point(162, 16)
        tbAVC6_aiScale2_FullScaleInput.Name = "tbAVC6_aiScale2_FullScaleInput"
        tbAVC6_aiScale2_FullScaleInput.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_FullScaleInput.TabIndex = 95
        tbAVC6_aiScale2_FullScaleInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale2_SecondaryCal1x
        '
        tbAVC6_aiScale2_SecondaryCal1x.Location = New System.Drawing.Point(162, 302)
        tbAVC6_aiScale2_SecondaryCal1x.Name = "tbAVC6_aiScale2_SecondaryCal1x"
        tbAVC6_aiScale2_SecondaryCal1x.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale2_SecondaryCal1x.TabIndex = 94
        tbAVC6_aiScale2_SecondaryCal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label884
        '
        Label884.AutoSize = True
        Label884.Location = New System.Drawing.Point(75, 435)
        Label884.Name = "Label884"
        Label884.Size = New System.Drawing.Size(81, 13)
        Label884.TabIndex = 93
        Label884.Text = "Maximum Input:"
        '
        'Label885
        '
        Label885.AutoSize = True
        Label885.Location = New System.Drawing.Point(70, 19)
        Label885.Name = "Label885"
        Label885.Size = New System.Drawing.Size(83, 13)
        Label885.TabIndex = 79
        Label885.Text = "Full Scale Input:"
        '
        'Label886
        '
        Label886.AutoSize = True
        Label886.Location = New System.Drawing.Point(16, 71)
        Label886.Name = "Label886"
        Label886.Size = New System.Drawing.Size(137, 13)
        Label886.TabIndex = 80
        Label886.Text = "Primary Calibration Point 1x:"
        '
        'Label887
        '
        Label887.AutoSize = True
        Label887.Location = New System.Drawing.Point(75, 409)
        Label887.Name = "Label887"
        Label887.Size = New System.Drawing.Size(78, 13)
        Label887.TabIndex = 92
        Label887.Text = "Minimum Input:"
        '
        'Label888
        '
        Label888.AutoSize = True
        Label888.Location = New System.Drawing.Point(16, 97)
        Label888.Name = "Label888"
        Label888.Size = New System.Drawing.Size(137, 13)
        Label888.TabIndex = 81
        Label888.Text = "Primary Calibration Point 1y:"
        '
        'Label889
        '
        Label889.AutoSize = True
        Label889.Location = New System.Drawing.Point(19, 121)
        Label889.Name = "Label889"
        Label889.Size = New System.Drawing.Size(137, 13)
        Label889.TabIndex = 82
        Label889.Text = "Primary Calibration Point 2x:"
        '
        'Label890
        '
        Label890.AutoSize = True
        Label890.Location = New System.Drawing.Point(2, 383)
        Label890.Name = "Label890"
        Label890.Size = New System.Drawing.Size(154, 13)
        Label890.TabIndex = 91
        Label890.Text = "Secondary Calibration Point 2y:"
        '
        'Label891
        '
        Label891.AutoSize = True
        Label891.Location = New System.Drawing.Point(119, 175)
        Label891.Name = "Label891"
        Label891.Size = New System.Drawing.Size(34, 13)
        Label891.TabIndex = 83
        Label891.Text = "Type:"
        '
        'Label892
        '
        Label892.AutoSize = True
        Label892.Location = New System.Drawing.Point(59, 201)
        Label892.Name = "Label892"
        Label892.Size = New System.Drawing.Size(94, 13)
        Label892.TabIndex = 84
        Label892.Text = "Type Parameter 1:"
        '
        'Label893
        '
        Label893.AutoSize = True
        Label893.Location = New System.Drawing.Point(2, 357)
        Label893.Name = "Label893"
        Label893.Size = New System.Drawing.Size(154, 13)
        Label893.TabIndex = 90
        Label893.Text = "Secondary Calibration Point 2x:"
        '
        'Label894
        '
        Label894.AutoSize = True
        Label894.Location = New System.Drawing.Point(59, 227)
        Label894.Name = "Label894"
        Label894.Size = New System.Drawing.Size(94, 13)
        Label894.TabIndex = 85
        Label894.Text = "Type Parameter 2:"
        '
        'Label895
        '
        Label895.AutoSize = True
        Label895.Location = New System.Drawing.Point(59, 253)
        Label895.Name = "Label895"
        Label895.Size = New System.Drawing.Size(94, 13)
        Label895.TabIndex = 86
        Label895.Text = "Type Parameter 3:"
        '
        'Label896
        '
        Label896.AutoSize = True
        Label896.Location = New System.Drawing.Point(2, 331)
        Label896.Name = "Label896"
        Label896.Size = New System.Drawing.Size(154, 13)
        Label896.TabIndex = 89
        Label896.Text = "Secondary Calibration Point 1y:"
        '
        'Label897
        '
        Label897.AutoSize = True
        Label897.Location = New System.Drawing.Point(59, 279)
        Label897.Name = "Label897"
        Label897.Size = New System.Drawing.Size(94, 13)
        Label897.TabIndex = 87
        Label897.Text = "Type Parameter 4:"
        '
        'Label898
        '
        Label898.AutoSize = True
        Label898.Location = New System.Drawing.Point(2, 306)
        Label898.Name = "Label898"
        Label898.Size = New System.Drawing.Size(154, 13)
        Label898.TabIndex = 88
        Label898.Text = "Secondary Calibration Point 1x:"
        '
        'tpAVC6_aiScale3
        '
        tpAVC6_aiScale3.BackColor = System.Drawing.Color.Cornsilk
        tpAVC6_aiScale3.Controls.Add(Label899)
        tpAVC6_aiScale3.Controls.Add(tbAVC6_aiScale3_Vref)
        tpAVC6_aiScale3.Controls.Add(Label900)
        tpAVC6_aiScale3.Controls.Add(Label901)
        tpAVC6_aiScale3.Controls.Add(tbAVC6_aiScale3_PrimaryCal2y)
        tpAVC6_aiScale3.Controls.Add(Label902)
        tpAVC6_aiScale3.Controls.Add(Label903)
        tpAVC6_aiScale3.Controls.Add(Label904)
        tpAVC6_aiScale3.Controls.Add(Label905)
        tpAVC6_aiScale3.Controls.Add(Label906)
        tpAVC6_aiScale3.Controls.Add(Label907)
        tpAVC6_aiScale3.Controls.Add(Label908)
        tpAVC6_aiScale3.Controls.Add(Label909)
        tpAVC6_aiScale3.Controls.Add(Label910)
        tpAVC6_aiScale3.Controls.Add(Label911)
        tpAVC6_aiScale3.Controls.Add(Label912)
        tpAVC6_aiScale3.Controls.Add(Label913)
        tpAVC6_aiScale3.Controls.Add(Label914)
        tpAVC6_aiScale3.Controls.Add(Label915)
        tpAVC6_aiScale3.Controls.Add(Label916)
        tpAVC6_aiScale3.Controls.Add(Label917)
        tpAVC6_aiScale3.Controls.Add(tbAVC6_aiScale3_MaxInput)
        tpAVC6_aiScale3.Controls.Add(tbAVC6_aiScale3_MinInput)
        tpAVC6_aiScale3.Controls.Add(tbAVC6_aiScale3_SecondaryCal2y)
        tpAVC6_aiScale3.Controls.Add(tbAVC6_aiScale3_SecondaryCal2x)
        tpAVC6_aiScale3.Controls.Add(tbAVC6_aiScale3_SecondaryCal1y)
        tpAVC6_aiScale3.Controls.Add(tbAVC6_aiScale3_TypeP4)
        tpAVC6_aiScale3.Controls.Add(tbAVC6_aiScale3_TypeP3)
        tpAVC6_aiScale3.Controls.Add(tbAVC6_aiScale3_TypeP2)
        tpAVC6_aiScale3.Controls.Add(tbAVC6_aiScale3_TypeP1)
        tpAVC6_aiScale3.Controls.Add(tbAVC6_aiScale3_Type)
        tpAVC6_aiScale3.Controls.Add(tbAVC6_aiScale3_PrimaryCal2x)
        tpAVC6_aiScale3.Controls.Add(tbAVC6_aiScale3_PrimaryCal1y)
        tpAVC6_aiScale3.Controls.Add(tbAVC6_aiScale3_PrimaryCal1x)
        tpAVC6_aiScale3.Controls.Add(tbAVC6_aiScale3_FullScaleInput)
        tpAVC6_aiScale3.Controls.Add(tbAVC6_aiScale3_SecondaryCal1x)
        tpAVC6_aiScale3.Controls.Add(Label918)
        tpAVC6_aiScale3.Controls.Add(Label919)
        tpAVC6_aiScale3.Controls.Add(Label920)
        tpAVC6_aiScale3.Controls.Add(Label921)
        tpAVC6_aiScale3.Controls.Add(Label922)
        tpAVC6_aiScale3.Controls.Add(Label923)
        tpAVC6_aiScale3.Controls.Add(Label924)
        tpAVC6_aiScale3.Controls.Add(Label925)
        tpAVC6_aiScale3.Controls.Add(Label926)
        tpAVC6_aiScale3.Controls.Add(Label927)
        tpAVC6_aiScale3.Controls.Add(Label928)
        tpAVC6_aiScale3.Controls.Add(Label929)
        tpAVC6_aiScale3.Controls.Add(Label930)
        tpAVC6_aiScale3.Controls.Add(Label931)
        tpAVC6_aiScale3.Controls.Add(Label932)
        tpAVC6_aiScale3.Location = New System.Drawing.Point(4, 25)
        tpAVC6_aiScale3.Name = "tpAVC6_aiScale3"
        tpAVC6_aiScale3.Size = New System.Drawing.Size(494, 619)
        tpAVC6_aiScale3.TabIndex = 2
        tpAVC6_aiScale3.Text = "Analog Input 3 Scale"
        tpAVC6_aiScale3.ToolTipText = "AI-3 Configuration"
        '
        'Label899
        '
        Label899.AutoSize = True
        Label899.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label899.Location = New System.Drawing.Point(280, 45)
        Label899.Name = "Label899"
        Label899.Size = New System.Drawing.Size(104, 13)
        Label899.TabIndex = 177
        Label899.Text = "(Analog Input VREF)"
        '
        'tbAVC6_aiScale3_Vref
        '
        tbAVC6_aiScale3_Vref.Location = New System.Drawing.Point(162, 42)
        tbAVC6_aiScale3_Vref.Name = "tbAVC6_aiScale3_Vref"
        tbAVC6_aiScale3_Vref.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale3_Vref.TabIndex = 176
        tbAVC6_aiScale3_Vref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label900
        '
        Label900.AutoSize = True
        Label900.Location = New System.Drawing.Point(115, 45)
        Label900.Name = "Label900"
        Label900.Size = New System.Drawing.Size(38, 13)
        Label900.TabIndex = 175
        Label900.Text = "VREF:"
        '
        'Label901
        '
        Label901.AutoSize = True
        Label901.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label901.Location = New System.Drawing.Point(280, 152)
        Label901.Name = "Label901"
        Label901.Size = New System.Drawing.Size(153, 13)
        Label901.TabIndex = 174
        Label901.Text = "(Primary Point 2 - Y Coordinate)"
        '
        'tbAVC6_aiScale3_PrimaryCal2y
        '
        tbAVC6_aiScale3_PrimaryCal2y.BackColor = System.Drawing.SystemColors.Window
        tbAVC6_aiScale3_PrimaryCal2y.Location = New System.Drawing.Point(162, 146)
        tbAVC6_aiScale3_PrimaryCal2y.Name = "tbAVC6_aiScale3_PrimaryCal2y"
        tbAVC6_aiScale3_PrimaryCal2y.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale3_PrimaryCal2y.TabIndex = 173
        tbAVC6_aiScale3_PrimaryCal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label902
        '
        Label902.AutoSize = True
        Label902.Location = New System.Drawing.Point(19, 147)
        Label902.Name = "Label902"
        Label902.Size = New System.Drawing.Size(137, 13)
        Label902.TabIndex = 172
        Label902.Text = "Primary Calibration Point 2y:"
        '
        'Label903
        '
        Label903.AutoSize = True
        Label903.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label903.Location = New System.Drawing.Point(280, 438)
        Label903.Name = "Label903"
        Label903.Size = New System.Drawing.Size(206, 13)
        Label903.TabIndex = 171
        Label903.Text = "(Max. Input on the Analog Input 3 channel)"
        '
        'Label904
        '
        Label904.AutoSize = True
        Label904.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label904.Location = New System.Drawing.Point(280, 412)
        Label904.Name = "Label904"
        Label904.Size = New System.Drawing.Size(206, 13)
        Label904.TabIndex = 170
        Label904.Text = "(Min. Input on the Analog Input 3 channel)"
        '
        'Label905
        '
        Label905.AutoSize = True
        Label905.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label905.Location = New System.Drawing.Point(280, 386)
        Label905.Name = "Label905"
        Label905.Size = New System.Drawing.Size(170, 13)
        Label905.TabIndex = 169
        Label905.Text = "(Secondary Point 2 - Y Coordinate)"
        '
        'Label906
        '
        Label906.AutoSize = True
        Label906.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label906.Location = New System.Drawing.Point(280, 360)
        Label906.Name = "Label906"
        Label906.Size = New System.Drawing.Size(170, 13)
        Label906.TabIndex = 168
        Label906.Text = "(Secondary Point 2 - X Coordinate)"
        '
        'Label907
        '
        Label907.AutoSize = True
        Label907.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label907.Location = New System.Drawing.Point(280, 334)
        Label907.Name = "Label907"
        Label907.Size = New System.Drawing.Size(170, 13)
        Label907.TabIndex = 167
        Label907.Text = "(Secondary Point 1 - Y Coordinate)"
        '
        'Label908
        '
        Label908.AutoSize = True
        Label908.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label908.Location = New System.Drawing.Point(280, 282)
        Label908.Name = "Label908"
        Label908.Size = New System.Drawing.Size(166, 13)
        Label908.TabIndex = 165
        Label908.Text = "(Parameter 4 for the Analog Input)"
        '
        'Label909
        '
        Label909.AutoSize = True
        Label909.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label909.Location = New System.Drawing.Point(280, 256)
        Label909.Name = "Label909"
        Label909.Size = New System.Drawing.Size(166, 13)
        Label909.TabIndex = 164
        Label909.Text = "(Parameter 3 for the Analog Input)"
        '
        'Label910
        '
        Label910.AutoSize = True
        Label910.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label910.Location = New System.Drawing.Point(280, 230)
        Label910.Name = "Label910"
        Label910.Size = New System.Drawing.Size(166, 13)
        Label910.TabIndex = 163
        Label910.Text = "(Parameter 2 for the Analog Input)"
        '
        'Label911
        '
        Label911.AutoSize = True
        Label911.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
