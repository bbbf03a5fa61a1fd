Partial Class frmAVCConverter
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.tpAVC5_aiScale2.Controls.Add(Me.Label100)
        Me.tpAVC5_aiScale2.Controls.Add(Me.Label101)
        Me.tpAVC5_aiScale2.Controls.Add(Me.Label102)
        Me.tpAVC5_aiScale2.Controls.Add(Me.Label103)
        Me.tpAVC5_aiScale2.Controls.Add(Me.Label104)
        Me.tpAVC5_aiScale2.Controls.Add(Me.Label105)
        Me.tpAVC5_aiScale2.Controls.Add(Me.Label106)
        Me.tpAVC5_aiScale2.Controls.Add(Me.tbAVC5_aiScale2_MaxInput)
        Me.tpAVC5_aiScale2.Controls.Add(Me.tbAVC5_aiScale2_MinInput)
        Me.tpAVC5_aiScale2.Controls.Add(Me.tbAVC5_aiScale2_SecondaryCal2y)
        Me.tpAVC5_aiScale2.Controls.Add(Me.tbAVC5_aiScale2_SecondaryCal2x)
        Me.tpAVC5_aiScale2.Controls.Add(Me.tbAVC5_aiScale2_SecondaryCal1y)
        Me.tpAVC5_aiScale2.Controls.Add(Me.tbAVC5_aiScale2_TypeP4)
        Me.tpAVC5_aiScale2.Controls.Add(Me.tbAVC5_aiScale2_TypeP3)
        Me.tpAVC5_aiScale2.Controls.Add(Me.tbAVC5_aiScale2_TypeP2)
        Me.tpAVC5_aiScale2.Controls.Add(Me.tbAVC5_aiScale2_TypeP1)
        Me.tpAVC5_aiScale2.Controls.Add(Me.tbAVC5_aiScale2_Type)
        Me.tpAVC5_aiScale2.Controls.Add(Me.tbAVC5_aiScale2_PrimaryCal2x)
        Me.tpAVC5_aiScale2.Controls.Add(Me.tbAVC5_aiScale2_PrimaryCal1y)
        Me.tpAVC5_aiScale2.Controls.Add(Me.tbAVC5_aiScale2_PrimaryCal1x)
        Me.tpAVC5_aiScale2.Controls.Add(Me.tbAVC5_aiScale2_FullScaleInput)
        Me.tpAVC5_aiScale2.Controls.Add(Me.tbAVC5_aiScale2_SecondaryCal1x)
        Me.tpAVC5_aiScale2.Controls.Add(Me.Label107)
        Me.tpAVC5_aiScale2.Controls.Add(Me.Label108)
        Me.tpAVC5_aiScale2.Controls.Add(Me.Label109)
        Me.tpAVC5_aiScale2.Controls.Add(Me.Label110)
        Me.tpAVC5_aiScale2.Controls.Add(Me.Label111)
        Me.tpAVC5_aiScale2.Controls.Add(Me.Label112)
        Me.tpAVC5_aiScale2.Controls.Add(Me.Label113)
        Me.tpAVC5_aiScale2.Controls.Add(Me.Label114)
        Me.tpAVC5_aiScale2.Controls.Add(Me.Label115)
        Me.tpAVC5_aiScale2.Controls.Add(Me.Label116)
        Me.tpAVC5_aiScale2.Controls.Add(Me.Label117)
        Me.tpAVC5_aiScale2.Controls.Add(Me.Label118)
        Me.tpAVC5_aiScale2.Controls.Add(Me.Label119)
        Me.tpAVC5_aiScale2.Controls.Add(Me.Label120)
        Me.tpAVC5_aiScale2.Controls.Add(Me.Label121)
        Me.tpAVC5_aiScale2.Location = New System.Drawing.Point(4, 25)
        Me.tpAVC5_aiScale2.Name = "tpAVC5_aiScale2"
        Me.tpAVC5_aiScale2.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC5_aiScale2.Size = New System.Drawing.Size(494, 619)
        Me.tpAVC5_aiScale2.TabIndex = 1
        Me.tpAVC5_aiScale2.Text = "Analog Input 2 Scale"
        Me.tpAVC5_aiScale2.ToolTipText = "AI-2 Configuration"
        '
        'Label787
        '
        Me.Label787.AutoSize = True
        Me.Label787.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label787.Location = New System.Drawing.Point(280, 45)
        Me.Label787.Name = "Label787"
        Me.Label787.Size = New System.Drawing.Size(104, 13)
        Me.Label787.TabIndex = 129
        Me.Label787.Text = "(Analog Input VREF)"
        '
        'tbAVC5_aiScale2_Vref
        '
        Me.tbAVC5_aiScale2_Vref.Location = New System.Drawing.Point(162, 42)
        Me.tbAVC5_aiScale2_Vref.Name = "tbAVC5_aiScale2_Vref"
        Me.tbAVC5_aiScale2_Vref.ReadOnly = True
        Me.tbAVC5_aiScale2_Vref.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale2_Vref.TabIndex = 128
        Me.tbAVC5_aiScale2_Vref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label788
        '
        Me.Label788.AutoSize = True
        Me.Label788.Location = New System.Drawing.Point(115, 45)
        Me.Label788.Name = "Label788"
        Me.Label788.Size = New System.Drawing.Size(38, 13)
        Me.Label788.TabIndex = 127
        Me.Label788.Text = "VREF:"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(280, 152)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(153, 13)
        Me.Label73.TabIndex = 126
        Me.Label73.Text = "(Primary Point 2 - Y Coordinate)"
        '
        'tbAVC5_aiScale2_PrimaryCal2y
        '
        Me.tbAVC5_aiScale2_PrimaryCal2y.BackColor = System.Drawing.SystemColors.Control
        Me.tbAVC5_aiScale2_PrimaryCal2y.Location = New System.Drawing.Point(162, 146)
        Me.tbAVC5_aiScale2_PrimaryCal2y.Name = "tbAVC5_aiScale2_PrimaryCal2y"
        Me.tbAVC5_aiScale2_PrimaryCal2y.ReadOnly = True
        Me.tbAVC5_aiScale2_PrimaryCal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale2_PrimaryCal2y.TabIndex = 125
        Me.tbAVC5_aiScale2_PrimaryCal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(19, 147)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(137, 13)
        Me.Label74.TabIndex = 124
        Me.Label74.Text = "Primary Calibration Point 2y:"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(280, 438)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(209, 13)
        Me.Label75.TabIndex = 123
        Me.Label75.Text = "(Max. Input on the Analog Input 2 channel)"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(280, 412)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(206, 13)
        Me.Label76.TabIndex = 122
        Me.Label76.Text = "(Min. Input on the Analog Input 2 channel)"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(280, 386)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(170, 13)
        Me.Label77.TabIndex = 121
        Me.Label77.Text = "(Secondary Point 2 - Y Coordinate)"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(280, 360)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(170, 13)
        Me.Label95.TabIndex = 120
        Me.Label95.Text = "(Secondary Point 2 - X Coordinate)"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(280, 334)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(170, 13)
        Me.Label96.TabIndex = 119
        Me.Label96.Text = "(Secondary Point 1 - Y Coordinate)"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(280, 282)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(166, 13)
        Me.Label97.TabIndex = 117
        Me.Label97.Text = "(Parameter 4 for the Analog Input)"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(280, 256)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(166, 13)
        Me.Label98.TabIndex = 116
        Me.Label98.Text = "(Parameter 3 for the Analog Input)"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(280, 230)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(166, 13)
        Me.Label99.TabIndex = 115
        Me.Label99.Text = "(Parameter 2 for the Analog Input)"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(280, 204)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(166, 13)
        Me.Label100.TabIndex = 114
        Me.Label100.Text = "(Parameter 1 for the Analog Input)"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(280, 178)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(197, 13)
        Me.Label101.TabIndex = 113
        Me.Label101.Text = "(Type of Input [Volts, Amps, Ohms, etc.])"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(280, 126)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(153, 13)
        Me.Label102.TabIndex = 112
        Me.Label102.Text = "(Primary Point 2 - X Coordinate)"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(280, 100)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(153, 13)
        Me.Label103.TabIndex = 111
        Me.Label103.Text = "(Primary Point 1 - Y Coordinate)"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(280, 74)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(153, 13)
        Me.Label104.TabIndex = 110
        Me.Label104.Text = "(Primary Point 1 - X Coordinate)"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(280, 19)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(122, 13)
        Me.Label105.TabIndex = 109
        Me.Label105.Text = "(Analog Input Full Scale)"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(280, 308)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(170, 13)
        Me.Label106.TabIndex = 118
        Me.Label106.Text = "(Secondary Point 1 - X Coordinate)"
        '
        'tbAVC5_aiScale2_MaxInput
        '
        Me.tbAVC5_aiScale2_MaxInput.Location = New System.Drawing.Point(162, 432)
        Me.tbAVC5_aiScale2_MaxInput.Name = "tbAVC5_aiScale2_MaxInput"
        Me.tbAVC5_aiScale2_MaxInput.ReadOnly = True
        Me.tbAVC5_aiScale2_MaxInput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale2_MaxInput.TabIndex = 108
        Me.tbAVC5_aiScale2_MaxInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale2_MinInput
        '
        Me.tbAVC5_aiScale2_MinInput.Location = New System.Drawing.Point(162, 406)
        Me.tbAVC5_aiScale2_MinInput.Name = "tbAVC5_aiScale2_MinInput"
        Me.tbAVC5_aiScale2_MinInput.ReadOnly = True
        Me.tbAVC5_aiScale2_MinInput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale2_MinInput.TabIndex = 107
        Me.tbAVC5_aiScale2_MinInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale2_SecondaryCal2y
        '
        Me.tbAVC5_aiScale2_SecondaryCal2y.Location = New System.Drawing.Point(162, 380)
        Me.tbAVC5_aiScale2_SecondaryCal2y.Name = "tbAVC5_aiScale2_SecondaryCal2y"
        Me.tbAVC5_aiScale2_SecondaryCal2y.ReadOnly = True
        Me.tbAVC5_aiScale2_SecondaryCal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale2_SecondaryCal2y.TabIndex = 106
        Me.tbAVC5_aiScale2_SecondaryCal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale2_SecondaryCal2x
        '
        Me.tbAVC5_aiScale2_SecondaryCal2x.Location = New System.Drawing.Point(162, 354)
        Me.tbAVC5_aiScale2_SecondaryCal2x.Name = "tbAVC5_aiScale2_SecondaryCal2x"
        Me.tbAVC5_aiScale2_SecondaryCal2x.ReadOnly = True
        Me.tbAVC5_aiScale2_SecondaryCal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale2_SecondaryCal2x.TabIndex = 105
        Me.tbAVC5_aiScale2_SecondaryCal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale2_SecondaryCal1y
        '
        Me.tbAVC5_aiScale2_SecondaryCal1y.Location = New System.Drawing.Point(162, 328)
        Me.tbAVC5_aiScale2_SecondaryCal1y.Name = "tbAVC5_aiScale2_SecondaryCal1y"
        Me.tbAVC5_aiScale2_SecondaryCal1y.ReadOnly = True
        Me.tbAVC5_aiScale2_SecondaryCal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale2_SecondaryCal1y.TabIndex = 104
        Me.tbAVC5_aiScale2_SecondaryCal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale2_TypeP4
        '
        Me.tbAVC5_aiScale2_TypeP4.Location = New System.Drawing.Point(162, 276)
        Me.tbAVC5_aiScale2_TypeP4.Name = "tbAVC5_aiScale2_TypeP4"
        Me.tbAVC5_aiScale2_TypeP4.ReadOnly = True
        Me.tbAVC5_aiScale2_TypeP4.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale2_TypeP4.TabIndex = 103
        Me.tbAVC5_aiScale2_TypeP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale2_TypeP3
        '
        Me.tbAVC5_aiScale2_TypeP3.Location = New System.Drawing.Point(162, 250)
        Me.tbAVC5_aiScale2_TypeP3.Name = "tbAVC5_aiScale2_TypeP3"
        Me.tbAVC5_aiScale2_TypeP3.ReadOnly = True
        Me.tbAVC5_aiScale2_TypeP3.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale2_TypeP3.TabIndex = 102
        Me.tbAVC5_aiScale2_TypeP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale2_TypeP2
        '
        Me.tbAVC5_aiScale2_TypeP2.Location = New System.Drawing.Point(162, 224)
        Me.tbAVC5_aiScale2_TypeP2.Name = "tbAVC5_aiScale2_TypeP2"
        Me.tbAVC5_aiScale2_TypeP2.ReadOnly = True
        Me.tbAVC5_aiScale2_TypeP2.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale2_TypeP2.TabIndex = 101
        Me.tbAVC5_aiScale2_TypeP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale2_TypeP1
        '
        Me.tbAVC5_aiScale2_TypeP1.Location = New System.Drawing.Point(162, 198)
        Me.tbAVC5_aiScale2_TypeP1.Name = "tbAVC5_aiScale2_TypeP1"
        Me.tbAVC5_aiScale2_TypeP1.ReadOnly = True
        Me.tbAVC5_aiScale2_TypeP1.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale2_TypeP1.TabIndex = 100
        Me.tbAVC5_aiScale2_TypeP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale2_Type
        '
        Me.tbAVC5_aiScale2_Type.Location = New System.Drawing.Point(162, 172)
        Me.tbAVC5_aiScale2_Type.Name = "tbAVC5_aiScale2_Type"
        Me.tbAVC5_aiScale2_Type.ReadOnly = True
        Me.tbAVC5_aiScale2_Type.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale2_Type.TabIndex = 99
        Me.tbAVC5_aiScale2_Type.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale2_PrimaryCal2x
        '
        Me.tbAVC5_aiScale2_PrimaryCal2x.Location = New System.Drawing.Point(162, 120)
        Me.tbAVC5_aiScale2_PrimaryCal2x.Name = "tbAVC5_aiScale2_PrimaryCal2x"
        Me.tbAVC5_aiScale2_PrimaryCal2x.ReadOnly = True
        Me.tbAVC5_aiScale2_PrimaryCal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale2_PrimaryCal2x.TabIndex = 98
        Me.tbAVC5_aiScale2_PrimaryCal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale2_PrimaryCal1y
        '
        Me.tbAVC5_aiScale2_PrimaryCal1y.Location = New System.Drawing.Point(162, 94)
        Me.tbAVC5_aiScale2_PrimaryCal1y.Name = "tbAVC5_aiScale2_PrimaryCal1y"
        Me.tbAVC5_aiScale2_PrimaryCal1y.ReadOnly = True
        Me.tbAVC5_aiScale2_PrimaryCal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale2_PrimaryCal1y.TabIndex = 97
        Me.tbAVC5_aiScale2_PrimaryCal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale2_PrimaryCal1x
        '
        Me.tbAVC5_aiScale2_PrimaryCal1x.Location = New System.Drawing.Point(162, 68)
        Me.tbAVC5_aiScale2_PrimaryCal1x.Name = "tbAVC5_aiScale2_PrimaryCal1x"
        Me.tbAVC5_aiScale2_PrimaryCal1x.ReadOnly = True
        Me.tbAVC5_aiScale2_PrimaryCal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale2_PrimaryCal1x.TabIndex = 96
        Me.tbAVC5_aiScale2_PrimaryCal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale2_FullScaleInput
        '
        Me.tbAVC5_aiScale2_FullScaleInput.Location = New System.Drawing.Point(162, 16)
        Me.tbAVC5_aiScale2_FullScaleInput.Name = "tbAVC5_aiScale2_FullScaleInput"
        Me.tbAVC5_aiScale2_FullScaleInput.ReadOnly = True
        Me.tbAVC5_aiScale2_FullScaleInput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale2_FullScaleInput.TabIndex = 95
        Me.tbAVC5_aiScale2_FullScaleInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale2_SecondaryCal1x
        '
        Me.tbAVC5_aiScale2_SecondaryCal1x.Location = New System.Drawing.Point(162, 302)
        Me.tbAVC5_aiScale2_SecondaryCal1x.Name = "tbAVC5_aiScale2_SecondaryCal1x"
        Me.tbAVC5_aiScale2_SecondaryCal1x.ReadOnly = True
        Me.tbAVC5_aiScale2_SecondaryCal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale2_SecondaryCal1x.TabIndex = 94
        Me.tbAVC5_aiScale2_SecondaryCal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(75, 435)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(81, 13)
        Me.Label107.TabIndex = 93
        Me.Label107.Text = "Maximum Input:"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(70, 19)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(83, 13)
        Me.Label108.TabIndex = 79
        Me.Label108.Text = "Full Scale Input:"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(16, 71)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(137, 13)
        Me.Label109.TabIndex = 80
        Me.Label109.Text = "Primary Calibration Point 1x:"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(75, 409)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(78, 13)
        Me.Label110.TabIndex = 92
        Me.Label110.Text = "Minimum Input:"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(16, 97)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(137, 13)
        Me.Label111.TabIndex = 81
        Me.Label111.Text = "Primary Calibration Point 1y:"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(19, 121)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(137, 13)
        Me.Label112.TabIndex = 82
        Me.Label112.Text = "Primary Calibration Point 2x:"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(2, 383)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(154, 13)
        Me.Label113.TabIndex = 91
        Me.Label113.Text = "Secondary Calibration Point 2y:"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(119, 175)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(34, 13)
        Me.Label114.TabIndex = 83
        Me.Label114.Text = "Type:"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(59, 201)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(94, 13)
        Me.Label115.TabIndex = 84
        Me.Label115.Text = "Type Parameter 1:"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(2, 357)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(154, 13)
        Me.Label116.TabIndex = 90
        Me.Label116.Text = "Secondary Calibration Point 2x:"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(59, 227)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(94, 13)
        Me.Label117.TabIndex = 85
        Me.Label117.Text = "Type Parameter 2:"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(59, 253)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(94, 13)
        Me.Label118.TabIndex = 86
        Me.Label118.Text = "Type Parameter 3:"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(2, 331)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(154, 13)
        Me.Label119.TabIndex = 89
        Me.Label119.Text = "Secondary Calibration Point 1y:"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(59, 279)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(94, 13)
        Me.Label120.TabIndex = 87
        Me.Label120.Text = "Type Parameter 4:"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(2, 306)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(154, 13)
        Me.Label121.TabIndex = 88
        Me.Label121.Text = "Secondary Calibration Point 1x:"
        '
        'tpAVC5_aiScale3
        '
        Me.tpAVC5_aiScale3.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label789)
        Me.tpAVC5_aiScale3.Controls.Add(Me.tbAVC5_aiScale3_Vref)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label790)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label122)
        Me.tpAVC5_aiScale3.Controls.Add(Me.tbAVC5_aiScale3_PrimaryCal2y)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label123)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label124)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label125)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label126)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label127)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label128)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label129)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label130)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label131)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label132)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label133)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label134)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label135)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label136)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label137)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label138)
        Me.tpAVC5_aiScale3.Controls.Add(Me.tbAVC5_aiScale3_MaxInput)
        Me.tpAVC5_aiScale3.Controls.Add(Me.tbAVC5_aiScale3_MinInput)
        Me.tpAVC5_aiScale3.Controls.Add(Me.tbAVC5_aiScale3_SecondaryCal2y)
        Me.tpAVC5_aiScale3.Controls.Add(Me.tbAVC5_aiScale3_SecondaryCal2x)
        Me.tpAVC5_aiScale3.Controls.Add(Me.tbAVC5_aiScale3_SecondaryCal1y)
        Me.tpAVC5_aiScale3.Controls.Add(Me.tbAVC5_aiScale3_TypeP4)
        Me.tpAVC5_aiScale3.Controls.Add(Me.tbAVC5_aiScale3_TypeP3)
        Me.tpAVC5_aiScale3.Controls.Add(Me.tbAVC5_aiScale3_TypeP2)
        Me.tpAVC5_aiScale3.Controls.Add(Me.tbAVC5_aiScale3_TypeP1)
        Me.tpAVC5_aiScale3.Controls.Add(Me.tbAVC5_aiScale3_Type)
        Me.tpAVC5_aiScale3.Controls.Add(Me.tbAVC5_aiScale3_PrimaryCal2x)
        Me.tpAVC5_aiScale3.Controls.Add(Me.tbAVC5_aiScale3_PrimaryCal1y)
        Me.tpAVC5_aiScale3.Controls.Add(Me.tbAVC5_aiScale3_PrimaryCal1x)
        Me.tpAVC5_aiScale3.Controls.Add(Me.tbAVC5_aiScale3_FullScaleInput)
        Me.tpAVC5_aiScale3.Controls.Add(Me.tbAVC5_aiScale3_SecondaryCal1x)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label139)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label140)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label141)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label142)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label143)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label144)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label145)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label146)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label147)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label148)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label149)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label150)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label151)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label152)
        Me.tpAVC5_aiScale3.Controls.Add(Me.Label153)
        Me.tpAVC5_aiScale3.Location = New System.Drawing.Point(4, 25)
        Me.tpAVC5_aiScale3.Name = "tpAVC5_aiScale3"
        Me.tpAVC5_aiScale3.Size = New System.Drawing.Size(494, 619)
        Me.tpAVC5_aiScale3.TabIndex = 2
        Me.tpAVC5_aiScale3.Text = "Analog Input 3 Scale"
        Me.tpAVC5_aiScale3.ToolTipText = "AI-3 Configuration"
        '
        'Label789
        '
        Me.Label789.AutoSize = True
        Me.Label789.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label789.Location = New System.Drawing.Point(280, 45)
        Me.Label789.Name = "Label789"
        Me.Label789.Size = New System.Drawing.Size(104, 13)
        Me.Label789.TabIndex = 177
        Me.Label789.Text = "(Analog Input VREF)"
        '
        'tbAVC5_aiScale3_Vref
        '
        Me.tbAVC5_aiScale3_Vref.Location = New System.Drawing.Point(162, 42)
        Me.tbAVC5_aiScale3_Vref.Name = "tbAVC5_aiScale3_Vref"
        Me.tbAVC5_aiScale3_Vref.ReadOnly = True
        Me.tbAVC5_aiScale3_Vref.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale3_Vref.TabIndex = 176
        Me.tbAVC5_aiScale3_Vref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label790
        '
        Me.Label790.AutoSize = True
        Me.Label790.Location = New System.Drawing.Point(115, 45)
        Me.Label790.Name = "Label790"
        Me.Label790.Size = New System.Drawing.Size(38, 13)
        Me.Label790.TabIndex = 175
        Me.Label790.Text = "VREF:"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(280, 152)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(153, 13)
        Me.Label122.TabIndex = 174
        Me.Label122.Text = "(Primary Point 2 - Y Coordinate)"
        '
        'tbAVC5_aiScale3_PrimaryCal2y
        '
        Me.tbAVC5_aiScale3_PrimaryCal2y.BackColor = System.Drawing.SystemColors.Control
        Me.tbAVC5_aiScale3_PrimaryCal2y.Location = New System.Drawing.Point(162, 146)
        Me.tbAVC5_aiScale3_PrimaryCal2y.Name = "tbAVC5_aiScale3_PrimaryCal2y"
        Me.tbAVC5_aiScale3_PrimaryCal2y.ReadOnly = True
        Me.tbAVC5_aiScale3_PrimaryCal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale3_PrimaryCal2y.TabIndex = 173
        Me.tbAVC5_aiScale3_PrimaryCal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(19, 147)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(137, 13)
        Me.Label123.TabIndex = 172
        Me.Label123.Text = "Primary Calibration Point 2y:"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(280, 438)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(209, 13)
        Me.Label124.TabIndex = 171
        Me.Label124.Text = "(Max. Input on the Analog Input 3 channel)"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(280, 412)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(206, 13)
        Me.Label125.TabIndex = 170
        Me.Label125.Text = "(Min. Input on the Analog Input 3 channel)"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(280, 386)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(170, 13)
        Me.Label126.TabIndex = 169
        Me.Label126.Text = "(Secondary Point 2 - Y Coordinate)"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(280, 360)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(170, 13)
        Me.Label127.TabIndex = 168
        Me.Label127.Text = "(Secondary Point 2 - X Coordinate)"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(280, 334)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(170, 13)
        Me.Label128.TabIndex = 167
        Me.Label128.Text = "(Secondary Point 1 - Y Coordinate)"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(280, 282)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(166, 13)
        Me.Label129.TabIndex = 165
        Me.Label129.Text = "(Parameter 4 for the Analog Input)"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(280, 256)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(166, 13)
        Me.Label130.TabIndex = 164
        Me.Label130.Text = "(Parameter 3 for the Analog Input)"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(280, 230)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(166, 13)
        Me.Label131.TabIndex = 163
        Me.Label131.Text = "(Parameter 2 for the Analog Input)"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(280, 204)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(166, 13)
        Me.Label132.TabIndex = 162
        Me.Label132.Text = "(Parameter 1 for the Analog Input)"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(280, 178)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(197, 13)
        Me.Label133.TabIndex = 161
        Me.Label133.Text = "(Type of Input [Volts, Amps, Ohms, etc.])"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(280, 126)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(153, 13)
        Me.Label134.TabIndex = 160
        Me.Label134.Text = "(Primary Point 2 - X Coordinate)"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(280, 100)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(153, 13)
        Me.Label135.TabIndex = 159
        Me.Label135.Text = "(Primary Point 1 - Y Coordinate)"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(280, 74)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(153, 13)
        Me.Label136.TabIndex = 158
        Me.Label136.Text = "(Primary Point 1 - X Coordinate)"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(280, 19)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(122, 13)
        Me.Label137.TabIndex = 157
        Me.Label137.Text = "(Analog Input Full Scale)"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(280, 308)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(170, 13)
        Me.Label138.TabIndex = 166
        Me.Label138.Text = "(Secondary Point 1 - X Coordinate)"
        '
        'tbAVC5_aiScale3_MaxInput
        '
        Me.tbAVC5_aiScale3_MaxInput.Location = New System.Drawing.Point(162, 432)
        Me.tbAVC5_aiScale3_MaxInput.Name = "tbAVC5_aiScale3_MaxInput"
        Me.tbAVC5_aiScale3_MaxInput.ReadOnly = True
        Me.tbAVC5_aiScale3_MaxInput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale3_MaxInput.TabIndex = 156
        Me.tbAVC5_aiScale3_MaxInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale3_MinInput
        '
        Me.tbAVC5_aiScale3_MinInput.Location = New System.Drawing.Point(162, 406)
        Me.tbAVC5_aiScale3_MinInput.Name = "tbAVC5_aiScale3_MinInput"
        Me.tbAVC5_aiScale3_MinInput.ReadOnly = True
        Me.tbAVC5_aiScale3_MinInput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale3_MinInput.TabIndex = 155
        Me.tbAVC5_aiScale3_MinInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale3_SecondaryCal2y
        '
        Me.tbAVC5_aiScale3_SecondaryCal2y.Location = New System.Drawing.Point(162, 380)
        Me.tbAVC5_aiScale3_SecondaryCal2y.Name = "tbAVC5_aiScale3_SecondaryCal2y"
        Me.tbAVC5_aiScale3_SecondaryCal2y.ReadOnly = True
        Me.tbAVC5_aiScale3_SecondaryCal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale3_SecondaryCal2y.TabIndex = 154
        Me.tbAVC5_aiScale3_SecondaryCal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale3_SecondaryCal2x
        '
        Me.tbAVC5_aiScale3_SecondaryCal2x.Location = New System.Drawing.Point(162, 354)
        Me.tbAVC5_aiScale3_SecondaryCal2x.Name = "tbAVC5_aiScale3_SecondaryCal2x"
        Me.tbAVC5_aiScale3_SecondaryCal2x.ReadOnly = True
        Me.tbAVC5_aiScale3_SecondaryCal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale3_SecondaryCal2x.TabIndex = 153
        Me.tbAVC5_aiScale3_SecondaryCal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale3_SecondaryCal1y
        '
        Me.tbAVC5_aiScale3_SecondaryCal1y.Location = New System.Drawing.Point(162, 328)
        Me.tbAVC5_aiScale3_SecondaryCal1y.Name = "tbAVC5_aiScale3_SecondaryCal1y"
        Me.tbAVC5_aiScale3_SecondaryCal1y.ReadOnly = True
        Me.tbAVC5_aiScale3_SecondaryCal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale3_SecondaryCal1y.TabIndex = 152
        Me.tbAVC5_aiScale3_SecondaryCal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale3_TypeP4
        '
        Me.tbAVC5_aiScale3_TypeP4.Location = New System.Drawing.Point(162, 276)
        Me.tbAVC5_aiScale3_TypeP4.Name = "tbAVC5_aiScale3_TypeP4"
        Me.tbAVC5_aiScale3_TypeP4.ReadOnly = True
        Me.tbAVC5_aiScale3_TypeP4.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale3_TypeP4.TabIndex = 151
        Me.tbAVC5_aiScale3_TypeP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale3_TypeP3
        '
        Me.tbAVC5_aiScale3_TypeP3.Location = New System.Drawing.Point(162, 250)
        Me.tbAVC5_aiScale3_TypeP3.Name = "tbAVC5_aiScale3_TypeP3"
        Me.tbAVC5_aiScale3_TypeP3.ReadOnly = True
        Me.tbAVC5_aiScale3_TypeP3.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale3_TypeP3.TabIndex = 150
        Me.tbAVC5_aiScale3_TypeP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale3_TypeP2
        '
        Me.tbAVC5_aiScale3_TypeP2.Location = New System.Drawing.Point(162, 224)
        Me.tbAVC5_aiScale3_TypeP2.Name = "tbAVC5_aiScale3_TypeP2"
        Me.tbAVC5_aiScale3_TypeP2.ReadOnly = True
        Me.tbAVC5_aiScale3_TypeP2.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale3_TypeP2.TabIndex = 149
        Me.tbAVC5_aiScale3_TypeP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale3_TypeP1
        '
        Me.tbAVC5_aiScale3_TypeP1.Location = New System.Drawing.Point(162, 198)
        Me.tbAVC5_aiScale3_TypeP1.Name = "tbAVC5_aiScale3_TypeP1"
        Me.tbAVC5_aiScale3_TypeP1.ReadOnly = True
        Me.tbAVC5_aiScale3_TypeP1.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale3_TypeP1.TabIndex = 148
        Me.tbAVC5_aiScale3_TypeP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale3_Type
        '
        Me.tbAVC5_aiScale3_Type.Location = New System.Drawing.Point(162, 172)
        Me.tbAVC5_aiScale3_Type.Name = "tbAVC5_aiScale3_Type"
        Me.tbAVC5_aiScale3_Type.ReadOnly = True
        Me.tbAVC5_aiScale3_Type.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale3_Type.TabIndex = 147
        Me.tbAVC5_aiScale3_Type.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale3_PrimaryCal2x
        '
        Me.tbAVC5_aiScale3_PrimaryCal2x.Location = New System.Drawing.Point(162, 120)
        Me.tbAVC5_aiScale3_PrimaryCal2x.Name = "tbAVC5_aiScale3_PrimaryCal2x"
        Me.tbAVC5_aiScale3_PrimaryCal2x.ReadOnly = True
        Me.tbAVC5_aiScale3_PrimaryCal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale3_PrimaryCal2x.TabIndex = 146
        Me.tbAVC5_aiScale3_PrimaryCal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale3_PrimaryCal1y
        '
        Me.tbAVC5_aiScale3_PrimaryCal1y.Location = New System.Drawing.Point(162, 94)
        Me.tbAVC5_aiScale3_PrimaryCal1y.Name = "tbAVC5_aiScale3_PrimaryCal1y"
        Me.tbAVC5_aiScale3_PrimaryCal1y.ReadOnly = True
        Me.tbAVC5_aiScale3_PrimaryCal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale3_PrimaryCal1y.TabIndex = 145
        Me.tbAVC5_aiScale3_PrimaryCal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale3_PrimaryCal1x
        '
        Me.tbAVC5_aiScale3_PrimaryCal1x.Location = New System.Drawing.Point(162, 68)
        Me.tbAVC5_aiScale3_PrimaryCal1x.Name = "tbAVC5_aiScale3_PrimaryCal1x"
        Me.tbAVC5_aiScale3_PrimaryCal1x.ReadOnly = True
        Me.tbAVC5_aiScale3_PrimaryCal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale3_PrimaryCal1x.TabIndex = 144
        Me.tbAVC5_aiScale3_PrimaryCal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale3_FullScaleInput
        '
        Me.tbAVC5_aiScale3_FullScaleInput.Location = New System.Drawing.Point(162, 16)
        Me.tbAVC5_aiScale3_FullScaleInput.Name = "tbAVC5_aiScale3_FullScaleInput"
        Me.tbAVC5_aiScale3_FullScaleInput.ReadOnly = True
        Me.tbAVC5_aiScale3_FullScaleInput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale3_FullScaleInput.TabIndex = 143
        Me.tbAVC5_aiScale3_FullScaleInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC5_aiScale3_SecondaryCal1x
        '
        Me.tbAVC5_aiScale3_SecondaryCal1x.Location = New System.Drawing.Point(162, 302)
        Me.tbAVC5_aiScale3_SecondaryCal1x.Name = "tbAVC5_aiScale3_SecondaryCal1x"
        Me.tbAVC5_aiScale3_SecondaryCal1x.ReadOnly = True
        Me.tbAVC5_aiScale3_SecondaryCal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC5_aiScale3_SecondaryCal1x.TabIndex = 142
        Me.tbAVC5_aiScale3_SecondaryCal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(75, 435)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(81, 13)
        Me.Label139.TabIndex = 141
        Me.Label139.Text = "Maximum Input:"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(70, 19)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(83, 13)
        Me.Label140.TabIndex = 127
        Me.Label140.Text = "Full Scale Input:"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(16, 71)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(137, 13)
        Me.Label141.TabIndex = 128
        Me.Label141.Text = "Primary Calibration Point 1x:"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(75, 409)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(78, 13)
        Me.Label142.TabIndex = 140
        Me.Label142.Text = "Minimum Input:"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(16, 97)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(137, 13)
        Me.Label143.TabIndex = 129
        Me.Label143.Text = "Primary Calibration Point 1y:"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(19, 121)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(137, 13)
        Me.Label144.TabIndex = 130
        Me.Label144.Text = "Primary Calibration Point 2x:"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(2, 383)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(154, 13)
        Me.Label145.TabIndex = 139
        Me.Label145.Text = "Secondary Calibration Point 2y:"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(119, 175)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(34, 13)
        Me.Label146.TabIndex = 131
        Me.Label146.Text = "Type:"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(59, 201)
    End Sub
End Class
