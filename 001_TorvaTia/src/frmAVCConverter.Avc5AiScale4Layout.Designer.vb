Partial Class frmAVCConverter
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'Label147
        '
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(94, 13)
        Me.Label147.TabIndex = 132
        Me.Label147.Text = "Type Parameter 1:"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(2, 357)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(154, 13)
        Me.Label148.TabIndex = 138
        Me.Label148.Text = "Secondary Calibration Point 2x:"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(59, 227)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(94, 13)
        Me.Label149.TabIndex = 133
        Me.Label149.Text = "Type Parameter 2:"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(59, 253)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(94, 13)
        Me.Label150.TabIndex = 134
        Me.Label150.Text = "Type Parameter 3:"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(2, 331)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(154, 13)
        Me.Label151.TabIndex = 137
        Me.Label151.Text = "Secondary Calibration Point 1y:"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(59, 279)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(94, 13)
        Me.Label152.TabIndex = 135
        Me.Label152.Text = "Type Parameter 4:"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(2, 306)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(154, 13)
        Me.Label153.TabIndex = 136
        Me.Label153.Text = "Secondary Calibration Point 1x:"
        '
        'tpAVC5_aiScale4
        '
        Me.tpAVC5_aiScale4.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label791)
        Me.tpAVC5_aiScale4.Controls.Add(Me.tbAVC5_aiScale4_Vref)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label792)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label154)
        Me.tpAVC5_aiScale4.Controls.Add(Me.tbAVC5_aiScale4_PrimaryCal2y)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label155)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label156)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label157)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label158)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label159)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label160)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label161)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label162)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label163)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label164)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label165)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label166)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label167)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label168)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label169)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label170)
        Me.tpAVC5_aiScale4.Controls.Add(Me.tbAVC5_aiScale4_MaxInput)
        Me.tpAVC5_aiScale4.Controls.Add(Me.tbAVC5_aiScale4_MinInput)
        Me.tpAVC5_aiScale4.Controls.Add(Me.tbAVC5_aiScale4_SecondaryCal2y)
        Me.tpAVC5_aiScale4.Controls.Add(Me.tbAVC5_aiScale4_SecondaryCal2x)
        Me.tpAVC5_aiScale4.Controls.Add(Me.tbAVC5_aiScale4_SecondaryCal1y)
        Me.tpAVC5_aiScale4.Controls.Add(Me.tbAVC5_aiScale4_TypeP4)
        Me.tpAVC5_aiScale4.Controls.Add(Me.tbAVC5_aiScale4_TypeP3)
        Me.tpAVC5_aiScale4.Controls.Add(Me.tbAVC5_aiScale4_TypeP2)
        Me.tpAVC5_aiScale4.Controls.Add(Me.tbAVC5_aiScale4_TypeP1)
        Me.tpAVC5_aiScale4.Controls.Add(Me.tbAVC5_aiScale4_Type)
        Me.tpAVC5_aiScale4.Controls.Add(Me.tbAVC5_aiScale4_PrimaryCal2x)
        Me.tpAVC5_aiScale4.Controls.Add(Me.tbAVC5_aiScale4_PrimaryCal1y)
        Me.tpAVC5_aiScale4.Controls.Add(Me.tbAVC5_aiScale4_PrimaryCal1x)
        Me.tpAVC5_aiScale4.Controls.Add(Me.tbAVC5_aiScale4_FullScaleInput)
        Me.tpAVC5_aiScale4.Controls.Add(Me.tbAVC5_aiScale4_SecondaryCal1x)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label171)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label172)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label173)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label174)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label175)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label176)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label177)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label178)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label179)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label180)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label181)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label182)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label183)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label184)
        Me.tpAVC5_aiScale4.Controls.Add(Me.Label185)
        Me.tpAVC5_aiScale4.Location = New System.Drawing.Point(4, 25)
        Me.tpAVC5_aiScale4.Name = "tpAVC5_aiScale4"
        Me.tpAVC5_aiScale4.Size = New System.Drawing.Size(494, 619)
        Me.tpAVC5_aiScale4.TabIndex = 3
        Me.tpAVC5_aiScale4.Text = "Analog Input 4 Scale"
        Me.tpAVC5_aiScale4.ToolTipText = "AI-4 Configuration"
        '
        'Label791
        '
        Me.Label791.AutoSize = True
        Me.Label791.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label791.Location = New System.Drawing.Point(280, 45)
        Me.Label791.Name = "Label791"
        Me.Label791.Size = New System.Drawing.Size(104, 13)
        Me.Label791.TabIndex = 177
        Me.Label791.Text = "(Analog Input VREF)"
        '
        'tbAVC5_aiScale4_Vref
        '
        Me.tbAVC5_aiScale4_Vref.Location = New System.Drawing.Point(162, 42)
        Me.tbAVC5_aiScale4_Vref.Name = "tbAVC5_aiScale4_Vref"
        Me.tbAVC5_aiScale4_Vref.ReadOnly = True
        Me.tbAVC5_aiScale4_Vref.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale4_Vref.TabIndex = 176
        Me.tbAVC5_aiScale4_Vref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label792
        '
        Me.Label792.AutoSize = True
        Me.Label792.Location = New System.Drawing.Point(115, 45)
        Me.Label792.Name = "Label792"
        Me.Label792.Size = New System.Drawing.Size(38, 13)
        Me.Label792.TabIndex = 175
        Me.Label792.Text = "VREF:"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(280, 152)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(153, 13)
        Me.Label154.TabIndex = 174
        Me.Label154.Text = "(Primary Point 2 - Y Coordinate)"
        '
        'tbAVC5_aiScale4_PrimaryCal2y
        '
        Me.tbAVC5_aiScale4_PrimaryCal2y.BackColor = System.Drawing.SystemColors.Control
        Me.tbAVC5_aiScale4_PrimaryCal2y.Location = New System.Drawing.Point(162, 146)
        Me.tbAVC5_aiScale4_PrimaryCal2y.Name = "tbAVC5_aiScale4_PrimaryCal2y"
        Me.tbAVC5_aiScale4_PrimaryCal2y.ReadOnly = True
        Me.tbAVC5_aiScale4_PrimaryCal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale4_PrimaryCal2y.TabIndex = 173
        Me.tbAVC5_aiScale4_PrimaryCal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(19, 147)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(137, 13)
        Me.Label155.TabIndex = 172
        Me.Label155.Text = "Primary Calibration Point 2y:"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(280, 438)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(209, 13)
        Me.Label156.TabIndex = 171
        Me.Label156.Text = "(Max. Input on the Analog Input 4 channel)"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(280, 412)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(206, 13)
        Me.Label157.TabIndex = 170
        Me.Label157.Text = "(Min. Input on the Analog Input 4 channel)"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(280, 386)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(170, 13)
        Me.Label158.TabIndex = 169
        Me.Label158.Text = "(Secondary Point 2 - Y Coordinate)"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(280, 360)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(170, 13)
        Me.Label159.TabIndex = 168
        Me.Label159.Text = "(Secondary Point 2 - X Coordinate)"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(280, 334)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(170, 13)
        Me.Label160.TabIndex = 167
        Me.Label160.Text = "(Secondary Point 1 - Y Coordinate)"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(280, 282)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(166, 13)
        Me.Label161.TabIndex = 165
        Me.Label161.Text = "(Parameter 4 for the Analog Input)"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(280, 256)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(166, 13)
        Me.Label162.TabIndex = 164
        Me.Label162.Text = "(Parameter 3 for the Analog Input)"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(280, 230)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(166, 13)
        Me.Label163.TabIndex = 163
        Me.Label163.Text = "(Parameter 2 for the Analog Input)"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.Location = New System.Drawing.Point(280, 204)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(166, 13)
        Me.Label164.TabIndex = 162
        Me.Label164.Text = "(Parameter 1 for the Analog Input)"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(280, 178)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(197, 13)
        Me.Label165.TabIndex = 161
        Me.Label165.Text = "(Type of Input [Volts, Amps, Ohms, etc.])"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(280, 126)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(153, 13)
        Me.Label166.TabIndex = 160
        Me.Label166.Text = "(Primary Point 2 - X Coordinate)"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(280, 100)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(153, 13)
        Me.Label167.TabIndex = 159
        Me.Label167.Text = "(Primary Point 1 - Y Coordinate)"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(280, 74)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(153, 13)
        Me.Label168.TabIndex = 158
        Me.Label168.Text = "(Primary Point 1 - X Coordinate)"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(280, 19)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(122, 13)
        Me.Label169.TabIndex = 157
        Me.Label169.Text = "(Analog Input Full Scale)"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(280, 308)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(170, 13)
        Me.Label170.TabIndex = 166
        Me.Label170.Text = "(Secondary Point 1 - X Coordinate)"
        '
        'tbAVC5_aiScale4_MaxInput
        '
        Me.tbAVC5_aiScale4_MaxInput.Location = New System.Drawing.Point(162, 432)
        Me.tbAVC5_aiScale4_MaxInput.Name = "tbAVC5_aiScale4_MaxInput"
        Me.tbAVC5_aiScale4_MaxInput.ReadOnly = True
        Me.tbAVC5_aiScale4_MaxInput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale4_MaxInput.TabIndex = 156
        Me.tbAVC5_aiScale4_MaxInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale4_MinInput
        '
        Me.tbAVC5_aiScale4_MinInput.Location = New System.Drawing.Point(162, 406)
        Me.tbAVC5_aiScale4_MinInput.Name = "tbAVC5_aiScale4_MinInput"
        Me.tbAVC5_aiScale4_MinInput.ReadOnly = True
        Me.tbAVC5_aiScale4_MinInput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale4_MinInput.TabIndex = 155
        Me.tbAVC5_aiScale4_MinInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale4_SecondaryCal2y
        '
        Me.tbAVC5_aiScale4_SecondaryCal2y.Location = New System.Drawing.Point(162, 380)
        Me.tbAVC5_aiScale4_SecondaryCal2y.Name = "tbAVC5_aiScale4_SecondaryCal2y"
        Me.tbAVC5_aiScale4_SecondaryCal2y.ReadOnly = True
        Me.tbAVC5_aiScale4_SecondaryCal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale4_SecondaryCal2y.TabIndex = 154
        Me.tbAVC5_aiScale4_SecondaryCal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale4_SecondaryCal2x
        '
        Me.tbAVC5_aiScale4_SecondaryCal2x.Location = New System.Drawing.Point(162, 354)
        Me.tbAVC5_aiScale4_SecondaryCal2x.Name = "tbAVC5_aiScale4_SecondaryCal2x"
        Me.tbAVC5_aiScale4_SecondaryCal2x.ReadOnly = True
        Me.tbAVC5_aiScale4_SecondaryCal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale4_SecondaryCal2x.TabIndex = 153
        Me.tbAVC5_aiScale4_SecondaryCal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale4_SecondaryCal1y
        '
        Me.tbAVC5_aiScale4_SecondaryCal1y.Location = New System.Drawing.Point(162, 328)
        Me.tbAVC5_aiScale4_SecondaryCal1y.Name = "tbAVC5_aiScale4_SecondaryCal1y"
        Me.tbAVC5_aiScale4_SecondaryCal1y.ReadOnly = True
        Me.tbAVC5_aiScale4_SecondaryCal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale4_SecondaryCal1y.TabIndex = 152
        Me.tbAVC5_aiScale4_SecondaryCal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale4_TypeP4
        '
        Me.tbAVC5_aiScale4_TypeP4.Location = New System.Drawing.Point(162, 276)
        Me.tbAVC5_aiScale4_TypeP4.Name = "tbAVC5_aiScale4_TypeP4"
        Me.tbAVC5_aiScale4_TypeP4.ReadOnly = True
        Me.tbAVC5_aiScale4_TypeP4.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale4_TypeP4.TabIndex = 151
        Me.tbAVC5_aiScale4_TypeP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale4_TypeP3
        '
        Me.tbAVC5_aiScale4_TypeP3.Location = New System.Drawing.Point(162, 250)
        Me.tbAVC5_aiScale4_TypeP3.Name = "tbAVC5_aiScale4_TypeP3"
        Me.tbAVC5_aiScale4_TypeP3.ReadOnly = True
        Me.tbAVC5_aiScale4_TypeP3.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale4_TypeP3.TabIndex = 150
        Me.tbAVC5_aiScale4_TypeP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale4_TypeP2
        '
        Me.tbAVC5_aiScale4_TypeP2.Location = New System.Drawing.Point(162, 224)
        Me.tbAVC5_aiScale4_TypeP2.Name = "tbAVC5_aiScale4_TypeP2"
        Me.tbAVC5_aiScale4_TypeP2.ReadOnly = True
        Me.tbAVC5_aiScale4_TypeP2.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale4_TypeP2.TabIndex = 149
        Me.tbAVC5_aiScale4_TypeP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale4_TypeP1
        '
        Me.tbAVC5_aiScale4_TypeP1.Location = New System.Drawing.Point(162, 198)
        Me.tbAVC5_aiScale4_TypeP1.Name = "tbAVC5_aiScale4_TypeP1"
        Me.tbAVC5_aiScale4_TypeP1.ReadOnly = True
        Me.tbAVC5_aiScale4_TypeP1.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale4_TypeP1.TabIndex = 148
        Me.tbAVC5_aiScale4_TypeP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale4_Type
        '
        Me.tbAVC5_aiScale4_Type.Location = New System.Drawing.Point(162, 172)
        Me.tbAVC5_aiScale4_Type.Name = "tbAVC5_aiScale4_Type"
        Me.tbAVC5_aiScale4_Type.ReadOnly = True
        Me.tbAVC5_aiScale4_Type.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale4_Type.TabIndex = 147
        Me.tbAVC5_aiScale4_Type.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale4_PrimaryCal2x
        '
        Me.tbAVC5_aiScale4_PrimaryCal2x.Location = New System.Drawing.Point(162, 120)
        Me.tbAVC5_aiScale4_PrimaryCal2x.Name = "tbAVC5_aiScale4_PrimaryCal2x"
        Me.tbAVC5_aiScale4_PrimaryCal2x.ReadOnly = True
        Me.tbAVC5_aiScale4_PrimaryCal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale4_PrimaryCal2x.TabIndex = 146
        Me.tbAVC5_aiScale4_PrimaryCal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale4_PrimaryCal1y
        '
        Me.tbAVC5_aiScale4_PrimaryCal1y.Location = New System.Drawing.Point(162, 94)
        Me.tbAVC5_aiScale4_PrimaryCal1y.Name = "tbAVC5_aiScale4_PrimaryCal1y"
        Me.tbAVC5_aiScale4_PrimaryCal1y.ReadOnly = True
        Me.tbAVC5_aiScale4_PrimaryCal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale4_PrimaryCal1y.TabIndex = 145
        Me.tbAVC5_aiScale4_PrimaryCal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale4_PrimaryCal1x
        '
        Me.tbAVC5_aiScale4_PrimaryCal1x.Location = New System.Drawing.Point(162, 68)
        Me.tbAVC5_aiScale4_PrimaryCal1x.Name = "tbAVC5_aiScale4_PrimaryCal1x"
        Me.tbAVC5_aiScale4_PrimaryCal1x.ReadOnly = True
        Me.tbAVC5_aiScale4_PrimaryCal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale4_PrimaryCal1x.TabIndex = 144
        Me.tbAVC5_aiScale4_PrimaryCal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale4_FullScaleInput
        '
        Me.tbAVC5_aiScale4_FullScaleInput.Location = New System.Drawing.Point(162, 16)
        Me.tbAVC5_aiScale4_FullScaleInput.Name = "tbAVC5_aiScale4_FullScaleInput"
        Me.tbAVC5_aiScale4_FullScaleInput.ReadOnly = True
        Me.tbAVC5_aiScale4_FullScaleInput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale4_FullScaleInput.TabIndex = 143
        Me.tbAVC5_aiScale4_FullScaleInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale4_SecondaryCal1x
        '
        Me.tbAVC5_aiScale4_SecondaryCal1x.Location = New System.Drawing.Point(162, 302)
        Me.tbAVC5_aiScale4_SecondaryCal1x.Name = "tbAVC5_aiScale4_SecondaryCal1x"
        Me.tbAVC5_aiScale4_SecondaryCal1x.ReadOnly = True
        Me.tbAVC5_aiScale4_SecondaryCal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale4_SecondaryCal1x.TabIndex = 142
        Me.tbAVC5_aiScale4_SecondaryCal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(75, 435)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(81, 13)
        Me.Label171.TabIndex = 141
        Me.Label171.Text = "Maximum Input:"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(70, 19)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(83, 13)
        Me.Label172.TabIndex = 127
        Me.Label172.Text = "Full Scale Input:"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(16, 71)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(137, 13)
        Me.Label173.TabIndex = 128
        Me.Label173.Text = "Primary Calibration Point 1x:"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Location = New System.Drawing.Point(75, 409)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(78, 13)
        Me.Label174.TabIndex = 140
        Me.Label174.Text = "Minimum Input:"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(16, 97)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(137, 13)
        Me.Label175.TabIndex = 129
        Me.Label175.Text = "Primary Calibration Point 1y:"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Location = New System.Drawing.Point(19, 121)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(137, 13)
        Me.Label176.TabIndex = 130
        Me.Label176.Text = "Primary Calibration Point 2x:"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Location = New System.Drawing.Point(2, 383)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(154, 13)
        Me.Label177.TabIndex = 139
        Me.Label177.Text = "Secondary Calibration Point 2y:"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Location = New System.Drawing.Point(119, 175)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(34, 13)
        Me.Label178.TabIndex = 131
        Me.Label178.Text = "Type:"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Location = New System.Drawing.Point(59, 201)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(94, 13)
        Me.Label179.TabIndex = 132
        Me.Label179.Text = "Type Parameter 1:"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Location = New System.Drawing.Point(2, 357)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(154, 13)
        Me.Label180.TabIndex = 138
        Me.Label180.Text = "Secondary Calibration Point 2x:"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Location = New System.Drawing.Point(59, 227)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(94, 13)
        Me.Label181.TabIndex = 133
        Me.Label181.Text = "Type Parameter 2:"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Location = New System.Drawing.Point(59, 253)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(94, 13)
        Me.Label182.TabIndex = 134
        Me.Label182.Text = "Type Parameter 3:"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Location = New System.Drawing.Point(2, 331)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(154, 13)
        Me.Label183.TabIndex = 137
        Me.Label183.Text = "Secondary Calibration Point 1y:"
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Location = New System.Drawing.Point(59, 279)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(94, 13)
        Me.Label184.TabIndex = 135
        Me.Label184.Text = "Type Parameter 4:"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Location = New System.Drawing.Point(2, 306)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(154, 13)
        Me.Label185.TabIndex = 136
        Me.Label185.Text = "Secondary Calibration Point 1x:"
        '
        'tpAVC5_AO
        '
        Me.tpAVC5_AO.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC5_AO.Controls.Add(Me.tcAVC5_AnalogOut)
        Me.tpAVC5_AO.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC5_AO.Name = "tpAVC5_AO"
        Me.tpAVC5_AO.Size = New System.Drawing.Size(509, 600)
        Me.tpAVC5_AO.TabIndex = 2
        Me.tpAVC5_AO.Text = "Analog Output"
        '
        'tcAVC5_AnalogOut
        '
        Me.tcAVC5_AnalogOut.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tcAVC5_AnalogOut.Controls.Add(Me.tpAVC5_aoScale1)
        Me.tcAVC5_AnalogOut.Controls.Add(Me.tpAVC5_aoScale2)
        Me.tcAVC5_AnalogOut.Controls.Add(Me.tpAVC5_aoScale3)
        Me.tcAVC5_AnalogOut.Controls.Add(Me.tpAVC5_aoScale4)
        Me.tcAVC5_AnalogOut.Controls.Add(Me.tpAVC5_aoCfg1)
        Me.tcAVC5_AnalogOut.Controls.Add(Me.tpAVC5_aoCfg2)
        Me.tcAVC5_AnalogOut.Controls.Add(Me.tpAVC5_aoCfg3)
        Me.tcAVC5_AnalogOut.Controls.Add(Me.tpAVC5_aoCfg4)
        Me.tcAVC5_AnalogOut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.tcAVC5_AnalogOut.Location = New System.Drawing.Point(3, 1)
        Me.tcAVC5_AnalogOut.Multiline = True
        Me.tcAVC5_AnalogOut.Name = "tcAVC5_AnalogOut"
        Me.tcAVC5_AnalogOut.SelectedIndex = 0
        Me.tcAVC5_AnalogOut.Size = New System.Drawing.Size(502, 648)
        Me.tcAVC5_AnalogOut.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.tcAVC5_AnalogOut.TabIndex = 1
        '
        'tpAVC5_aoScale1
        '
        Me.tpAVC5_aoScale1.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC5_aoScale1.Controls.Add(Me.Label186)
        Me.tpAVC5_aoScale1.Controls.Add(Me.tbAVC5_aoScale1Cal2y)
        Me.tpAVC5_aoScale1.Controls.Add(Me.Label187)
        Me.tpAVC5_aoScale1.Controls.Add(Me.Label188)
        Me.tpAVC5_aoScale1.Controls.Add(Me.Label189)
        Me.tpAVC5_aoScale1.Controls.Add(Me.Label190)
        Me.tpAVC5_aoScale1.Controls.Add(Me.Label191)
        Me.tpAVC5_aoScale1.Controls.Add(Me.Label192)
        Me.tpAVC5_aoScale1.Controls.Add(Me.Label193)
        Me.tpAVC5_aoScale1.Controls.Add(Me.Label194)
        Me.tpAVC5_aoScale1.Controls.Add(Me.tbAVC5_aoScale1)
        Me.tpAVC5_aoScale1.Controls.Add(Me.tbAVC5_aoScale1MaxOutput)
        Me.tpAVC5_aoScale1.Controls.Add(Me.tbAVC5_aoScale1MinOutput)
        Me.tpAVC5_aoScale1.Controls.Add(Me.tbAVC5_aoScale1Cal2x)
        Me.tpAVC5_aoScale1.Controls.Add(Me.tbAVC5_aoScale1Cal1y)
        Me.tpAVC5_aoScale1.Controls.Add(Me.tbAVC5_aoScale1Cal1x)
        Me.tpAVC5_aoScale1.Controls.Add(Me.tbAVC5_aoScale1FullScaleOutput)
        Me.tpAVC5_aoScale1.Controls.Add(Me.Label195)
        Me.tpAVC5_aoScale1.Controls.Add(Me.Label196)
        Me.tpAVC5_aoScale1.Controls.Add(Me.Label197)
        Me.tpAVC5_aoScale1.Controls.Add(Me.Label198)
        Me.tpAVC5_aoScale1.Controls.Add(Me.Label199)
        Me.tpAVC5_aoScale1.Controls.Add(Me.Label200)
        Me.tpAVC5_aoScale1.Controls.Add(Me.Label201)
        Me.tpAVC5_aoScale1.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC5_aoScale1.Name = "tpAVC5_aoScale1"
        Me.tpAVC5_aoScale1.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC5_aoScale1.Size = New System.Drawing.Size(494, 571)
        Me.tpAVC5_aoScale1.TabIndex = 0
        Me.tpAVC5_aoScale1.Text = "Analog Output 1 Scale"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(281, 151)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(116, 13)
        Me.Label186.TabIndex = 198
        Me.Label186.Text = "(Point 2 - Y Coordinate)"
        '
        'tbAVC5_aoScale1Cal2y
        '
        Me.tbAVC5_aoScale1Cal2y.Location = New System.Drawing.Point(163, 145)
        Me.tbAVC5_aoScale1Cal2y.Name = "tbAVC5_aoScale1Cal2y"
        Me.tbAVC5_aoScale1Cal2y.ReadOnly = True
        Me.tbAVC5_aoScale1Cal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale1Cal2y.TabIndex = 197
        Me.tbAVC5_aoScale1Cal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Location = New System.Drawing.Point(62, 145)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(100, 13)
        Me.Label187.TabIndex = 196
        Me.Label187.Text = "Calibration Point 2y:"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.Location = New System.Drawing.Point(281, 18)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(52, 13)
        Me.Label188.TabIndex = 195
        Me.Label188.Text = "(Channel)"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.Location = New System.Drawing.Point(281, 203)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(170, 13)
        Me.Label189.TabIndex = 194
        Me.Label189.Text = "(Maximum Bit Value on the Output)"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(281, 177)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(167, 13)
        Me.Label190.TabIndex = 193
        Me.Label190.Text = "(Minimum Bit Value on the Output)"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(281, 125)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(116, 13)
        Me.Label191.TabIndex = 192
        Me.Label191.Text = "(Point 2 - X Coordinate)"
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.Location = New System.Drawing.Point(281, 99)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(116, 13)
        Me.Label192.TabIndex = 191
        Me.Label192.Text = "(Point 1 - Y Coordinate)"
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.Location = New System.Drawing.Point(281, 73)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(116, 13)
        Me.Label193.TabIndex = 190
        Me.Label193.Text = "(Point 1 - X Coordinate)"
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.Location = New System.Drawing.Point(281, 44)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(130, 13)
        Me.Label194.TabIndex = 189
        Me.Label194.Text = "(Analog Output Full Scale)"
        '
        'tbAVC5_aoScale1
        '
        Me.tbAVC5_aoScale1.Location = New System.Drawing.Point(163, 15)
        Me.tbAVC5_aoScale1.Name = "tbAVC5_aoScale1"
        Me.tbAVC5_aoScale1.ReadOnly = True
        Me.tbAVC5_aoScale1.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale1.TabIndex = 188
        Me.tbAVC5_aoScale1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aoScale1MaxOutput
        '
        Me.tbAVC5_aoScale1MaxOutput.Location = New System.Drawing.Point(163, 197)
        Me.tbAVC5_aoScale1MaxOutput.Name = "tbAVC5_aoScale1MaxOutput"
        Me.tbAVC5_aoScale1MaxOutput.ReadOnly = True
        Me.tbAVC5_aoScale1MaxOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale1MaxOutput.TabIndex = 187
        Me.tbAVC5_aoScale1MaxOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aoScale1MinOutput
        '
        Me.tbAVC5_aoScale1MinOutput.Location = New System.Drawing.Point(163, 171)
        Me.tbAVC5_aoScale1MinOutput.Name = "tbAVC5_aoScale1MinOutput"
        Me.tbAVC5_aoScale1MinOutput.ReadOnly = True
        Me.tbAVC5_aoScale1MinOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale1MinOutput.TabIndex = 186
        Me.tbAVC5_aoScale1MinOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aoScale1Cal2x
        '
        Me.tbAVC5_aoScale1Cal2x.Location = New System.Drawing.Point(163, 119)
        Me.tbAVC5_aoScale1Cal2x.Name = "tbAVC5_aoScale1Cal2x"
        Me.tbAVC5_aoScale1Cal2x.ReadOnly = True
        Me.tbAVC5_aoScale1Cal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale1Cal2x.TabIndex = 185
        Me.tbAVC5_aoScale1Cal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aoScale1Cal1y
        '
        Me.tbAVC5_aoScale1Cal1y.Location = New System.Drawing.Point(163, 93)
        Me.tbAVC5_aoScale1Cal1y.Name = "tbAVC5_aoScale1Cal1y"
        Me.tbAVC5_aoScale1Cal1y.ReadOnly = True
        Me.tbAVC5_aoScale1Cal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale1Cal1y.TabIndex = 184
        Me.tbAVC5_aoScale1Cal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aoScale1Cal1x
        '
        Me.tbAVC5_aoScale1Cal1x.Location = New System.Drawing.Point(163, 67)
        Me.tbAVC5_aoScale1Cal1x.Name = "tbAVC5_aoScale1Cal1x"
        Me.tbAVC5_aoScale1Cal1x.ReadOnly = True
        Me.tbAVC5_aoScale1Cal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale1Cal1x.TabIndex = 183
        Me.tbAVC5_aoScale1Cal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aoScale1FullScaleOutput
        '
        Me.tbAVC5_aoScale1FullScaleOutput.Location = New System.Drawing.Point(163, 41)
        Me.tbAVC5_aoScale1FullScaleOutput.Name = "tbAVC5_aoScale1FullScaleOutput"
        Me.tbAVC5_aoScale1FullScaleOutput.ReadOnly = True
        Me.tbAVC5_aoScale1FullScaleOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale1FullScaleOutput.TabIndex = 182
        Me.tbAVC5_aoScale1FullScaleOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Location = New System.Drawing.Point(71, 44)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(91, 13)
        Me.Label195.TabIndex = 175
        Me.Label195.Text = "Full Scale Output:"
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Location = New System.Drawing.Point(62, 70)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(100, 13)
        Me.Label196.TabIndex = 176
        Me.Label196.Text = "Calibration Point 1x:"
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Location = New System.Drawing.Point(62, 96)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(100, 13)
        Me.Label197.TabIndex = 177
        Me.Label197.Text = "Calibration Point 1y:"
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Location = New System.Drawing.Point(62, 121)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(100, 13)
        Me.Label198.TabIndex = 178
        Me.Label198.Text = "Calibration Point 2x:"
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Location = New System.Drawing.Point(76, 174)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(86, 13)
        Me.Label199.TabIndex = 179
        Me.Label199.Text = "Minimum Output:"
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Location = New System.Drawing.Point(73, 200)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(89, 13)
        Me.Label200.TabIndex = 180
        Me.Label200.Text = "Maximum Output:"
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Location = New System.Drawing.Point(33, 18)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(129, 13)
        Me.Label201.TabIndex = 181
        Me.Label201.Text = "Analog Output 1 Channel:"
        '
        'tpAVC5_aoScale2
        '
        Me.tpAVC5_aoScale2.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC5_aoScale2.Controls.Add(Me.Label202)
        Me.tpAVC5_aoScale2.Controls.Add(Me.tbAVC5_aoScale2Cal2y)
        Me.tpAVC5_aoScale2.Controls.Add(Me.Label203)
        Me.tpAVC5_aoScale2.Controls.Add(Me.Label204)
        Me.tpAVC5_aoScale2.Controls.Add(Me.Label205)
        Me.tpAVC5_aoScale2.Controls.Add(Me.Label206)
        Me.tpAVC5_aoScale2.Controls.Add(Me.Label207)
        Me.tpAVC5_aoScale2.Controls.Add(Me.Label208)
        Me.tpAVC5_aoScale2.Controls.Add(Me.Label209)
        Me.tpAVC5_aoScale2.Controls.Add(Me.Label210)
        Me.tpAVC5_aoScale2.Controls.Add(Me.tbAVC5_aoScale2)
        Me.tpAVC5_aoScale2.Controls.Add(Me.tbAVC5_aoScale2MaxOutput)
        Me.tpAVC5_aoScale2.Controls.Add(Me.tbAVC5_aoScale2MinOutput)
        Me.tpAVC5_aoScale2.Controls.Add(Me.tbAVC5_aoScale2Cal2x)
        Me.tpAVC5_aoScale2.Controls.Add(Me.tbAVC5_aoScale2Cal1y)
        Me.tpAVC5_aoScale2.Controls.Add(Me.tbAVC5_aoScale2Cal1x)
        Me.tpAVC5_aoScale2.Controls.Add(Me.tbAVC5_aoScale2FullScaleOutput)
        Me.tpAVC5_aoScale2.Controls.Add(Me.Label211)
        Me.tpAVC5_aoScale2.Controls.Add(Me.Label212)
        Me.tpAVC5_aoScale2.Controls.Add(Me.Label213)
        Me.tpAVC5_aoScale2.Controls.Add(Me.Label214)
        Me.tpAVC5_aoScale2.Controls.Add(Me.Label215)
        Me.tpAVC5_aoScale2.Controls.Add(Me.Label216)
        Me.tpAVC5_aoScale2.Controls.Add(Me.Label217)
        Me.tpAVC5_aoScale2.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC5_aoScale2.Name = "tpAVC5_aoScale2"
        Me.tpAVC5_aoScale2.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC5_aoScale2.Size = New System.Drawing.Size(494, 571)
        Me.tpAVC5_aoScale2.TabIndex = 1
        Me.tpAVC5_aoScale2.Text = "Analog Output 2 Scale"
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.Location = New System.Drawing.Point(281, 151)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(116, 13)
        Me.Label202.TabIndex = 222
        Me.Label202.Text = "(Point 2 - Y Coordinate)"
        '
        'tbAVC5_aoScale2Cal2y
        '
        Me.tbAVC5_aoScale2Cal2y.Location = New System.Drawing.Point(163, 145)
        Me.tbAVC5_aoScale2Cal2y.Name = "tbAVC5_aoScale2Cal2y"
        Me.tbAVC5_aoScale2Cal2y.ReadOnly = True
        Me.tbAVC5_aoScale2Cal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aoScale2Cal2y.TabIndex = 221
        Me.tbAVC5_aoScale2Cal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Location = New System.Drawing.Point(62, 145)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(100, 13)
        Me.Label203.TabIndex = 220
        Me.Label203.Text = "Calibration Point 2y:"
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.Location = New System.Drawing.Point(281, 18)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(52, 13)
        Me.Label204.TabIndex = 219
        Me.Label204.Text = "(Channel)"
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.Location = New System.Drawing.Point(281, 203)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(170, 13)
        Me.Label205.TabIndex = 218
        Me.Label205.Text = "(Maximum Bit Value on the Output)"
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.Location = New System.Drawing.Point(281, 177)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(167, 13)
        Me.Label206.TabIndex = 217
        Me.Label206.Text = "(Minimum Bit Value on the Output)"
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.Location = New System.Drawing.Point(281, 125)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(116, 13)
        Me.Label207.TabIndex = 216
        Me.Label207.Text = "(Point 2 - X Coordinate)"
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.Location = New System.Drawing.Point(281, 99)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(116, 13)
        Me.Label208.TabIndex = 215
        Me.Label208.Text = "(Point 1 - Y Coordinate)"
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.Location = New System.Drawing.Point(281, 73)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(116, 13)
        Me.Label209.TabIndex = 214
        Me.Label209.Text = "(Point 1 - X Coordinate)"
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.Location = New System.Drawing.Point(281, 44)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(130, 13)
        Me.Label210.TabIndex = 213
    End Sub

End Class
