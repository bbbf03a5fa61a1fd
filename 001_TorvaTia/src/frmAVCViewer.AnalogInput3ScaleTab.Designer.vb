Partial Public Class frmAVCViewer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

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
        Me.tbAVC6_aiScale3_PrimaryCal2y.BackColor = System.Drawing.SystemColors.Window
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
    End Sub

End Class
