Partial Public Class frmAVCViewer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'tbAVC6_TransmitterVersion
        '
        Me.tbAVC6_TransmitterVersion.Name = "tbAVC6_TransmitterVersion"
        Me.tbAVC6_TransmitterVersion.ReadOnly = True
        Me.tbAVC6_TransmitterVersion.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_TransmitterVersion.TabIndex = 15
        Me.tbAVC6_TransmitterVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label815
        '
        Me.Label815.AutoSize = True
        Me.Label815.Location = New System.Drawing.Point(88, 409)
        Me.Label815.Name = "Label815"
        Me.Label815.Size = New System.Drawing.Size(76, 13)
        Me.Label815.TabIndex = 14
        Me.Label815.Text = "Serial Number:"
        '
        'Label816
        '
        Me.Label816.AutoSize = True
        Me.Label816.Location = New System.Drawing.Point(104, 383)
        Me.Label816.Name = "Label816"
        Me.Label816.Size = New System.Drawing.Size(60, 13)
        Me.Label816.TabIndex = 13
        Me.Label816.Text = "BACnet ID:"
        '
        'Label817
        '
        Me.Label817.AutoSize = True
        Me.Label817.Location = New System.Drawing.Point(105, 357)
        Me.Label817.Name = "Label817"
        Me.Label817.Size = New System.Drawing.Size(59, 13)
        Me.Label817.TabIndex = 12
        Me.Label817.Text = "MFR Date:"
        '
        'Label818
        '
        Me.Label818.AutoSize = True
        Me.Label818.Location = New System.Drawing.Point(125, 330)
        Me.Label818.Name = "Label818"
        Me.Label818.Size = New System.Drawing.Size(39, 13)
        Me.Label818.TabIndex = 11
        Me.Label818.Text = "Model:"
        '
        'Label819
        '
        Me.Label819.AutoSize = True
        Me.Label819.Location = New System.Drawing.Point(98, 304)
        Me.Label819.Name = "Label819"
        Me.Label819.Size = New System.Drawing.Size(66, 13)
        Me.Label819.TabIndex = 10
        Me.Label819.Text = "Device Tag:"
        '
        'Label820
        '
        Me.Label820.AutoSize = True
        Me.Label820.Location = New System.Drawing.Point(83, 278)
        Me.Label820.Name = "Label820"
        Me.Label820.Size = New System.Drawing.Size(81, 13)
        Me.Label820.TabIndex = 9
        Me.Label820.Text = "cavSetName=3"
        '
        'Label821
        '
        Me.Label821.AutoSize = True
        Me.Label821.Location = New System.Drawing.Point(83, 252)
        Me.Label821.Name = "Label821"
        Me.Label821.Size = New System.Drawing.Size(81, 13)
        Me.Label821.TabIndex = 8
        Me.Label821.Text = "cavSetName=2"
        '
        'Label822
        '
        Me.Label822.AutoSize = True
        Me.Label822.Location = New System.Drawing.Point(83, 226)
        Me.Label822.Name = "Label822"
        Me.Label822.Size = New System.Drawing.Size(81, 13)
        Me.Label822.TabIndex = 7
        Me.Label822.Text = "cavSetName=1"
        '
        'Label823
        '
        Me.Label823.AutoSize = True
        Me.Label823.Location = New System.Drawing.Point(83, 200)
        Me.Label823.Name = "Label823"
        Me.Label823.Size = New System.Drawing.Size(81, 13)
        Me.Label823.TabIndex = 6
        Me.Label823.Text = "cavSetName=0"
        '
        'Label825
        '
        Me.Label825.AutoSize = True
        Me.Label825.Location = New System.Drawing.Point(90, 174)
        Me.Label825.Name = "Label825"
        Me.Label825.Size = New System.Drawing.Size(74, 13)
        Me.Label825.TabIndex = 4
        Me.Label825.Text = "MAC Address:"
        '
        'Label827
        '
        Me.Label827.AutoSize = True
        Me.Label827.Location = New System.Drawing.Point(105, 148)
        Me.Label827.Name = "Label827"
        Me.Label827.Size = New System.Drawing.Size(59, 13)
        Me.Label827.TabIndex = 2
        Me.Label827.Text = "CPU Type:"
        '
        'Label828
        '
        Me.Label828.AutoSize = True
        Me.Label828.Location = New System.Drawing.Point(118, 122)
        Me.Label828.Name = "Label828"
        Me.Label828.Size = New System.Drawing.Size(46, 13)
        Me.Label828.TabIndex = 1
        Me.Label828.Text = "CPU ID:"
        '
        'Label829
        '
        Me.Label829.AutoSize = True
        Me.Label829.Location = New System.Drawing.Point(74, 44)
        Me.Label829.Name = "Label829"
        Me.Label829.Size = New System.Drawing.Size(90, 13)
        Me.Label829.TabIndex = 0
        Me.Label829.Text = "Firmware Version:"
        '
        'Label1580
        '
        Me.Label1580.BackColor = System.Drawing.Color.Cornsilk
        Me.Label1580.Location = New System.Drawing.Point(271, 330)
        Me.Label1580.Name = "Label1580"
        Me.Label1580.Size = New System.Drawing.Size(10, 13)
        Me.Label1580.TabIndex = 37
        Me.Label1580.Text = "-"
        Me.Label1580.Visible = False
        '
        'Label1581
        '
        Me.Label1581.BackColor = System.Drawing.Color.Cornsilk
        Me.Label1581.Location = New System.Drawing.Point(222, 330)
        Me.Label1581.Name = "Label1581"
        Me.Label1581.Size = New System.Drawing.Size(10, 13)
        Me.Label1581.TabIndex = 65
        Me.Label1581.Text = "-"
        Me.Label1581.Visible = False
        '
        'tpAVC6_AI
        '
        Me.tpAVC6_AI.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_AI.Controls.Add(Me.tcAVC6_aiScale)
        Me.tpAVC6_AI.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC6_AI.Name = "tpAVC6_AI"
        Me.tpAVC6_AI.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_AI.Size = New System.Drawing.Size(509, 613)
        Me.tpAVC6_AI.TabIndex = 1
        Me.tpAVC6_AI.Text = "Analog Input"
        '
        'tcAVC6_aiScale
        '
        Me.tcAVC6_aiScale.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tcAVC6_aiScale.Controls.Add(Me.tpAVC6_aiScale1)
        Me.tcAVC6_aiScale.Controls.Add(Me.tpAVC6_aiScale2)
        Me.tcAVC6_aiScale.Controls.Add(Me.tpAVC6_aiScale3)
        Me.tcAVC6_aiScale.Controls.Add(Me.tpAVC6_aiScale4)
        Me.tcAVC6_aiScale.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.tcAVC6_aiScale.Location = New System.Drawing.Point(4, 0)
        Me.tcAVC6_aiScale.Multiline = True
        Me.tcAVC6_aiScale.Name = "tcAVC6_aiScale"
        Me.tcAVC6_aiScale.SelectedIndex = 0
        Me.tcAVC6_aiScale.Size = New System.Drawing.Size(502, 648)
        Me.tcAVC6_aiScale.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.tcAVC6_aiScale.TabIndex = 0
        '
        'tpAVC6_aiScale1
        '
        Me.tpAVC6_aiScale1.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label831)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_Vref)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label832)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label833)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_PrimaryCal2y)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label834)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label835)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label836)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label837)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label838)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label839)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label840)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label841)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label842)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label843)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label844)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label845)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label846)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label847)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label848)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label849)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_MaxInput)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_MinInput)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_SecondaryCal2y)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_SecondaryCal2x)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_SecondaryCal1y)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_TypeP4)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_TypeP3)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_TypeP2)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_TypeP1)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_Type)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_PrimaryCal2x)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_PrimaryCal1y)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_PrimaryCal1x)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_FullScaleInput)
        Me.tpAVC6_aiScale1.Controls.Add(Me.tbAVC6_aiScale1_SecondaryCal1x)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label850)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label851)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label852)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label853)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label854)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label855)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label856)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label857)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label858)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label859)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label860)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label861)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label862)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label863)
        Me.tpAVC6_aiScale1.Controls.Add(Me.Label864)
        Me.tpAVC6_aiScale1.Location = New System.Drawing.Point(4, 25)
        Me.tpAVC6_aiScale1.Name = "tpAVC6_aiScale1"
        Me.tpAVC6_aiScale1.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_aiScale1.Size = New System.Drawing.Size(494, 619)
        Me.tpAVC6_aiScale1.TabIndex = 0
        Me.tpAVC6_aiScale1.Text = "Analog Input 1 Scale"
        Me.tpAVC6_aiScale1.ToolTipText = "AI-1 Configuration"
        '
        'Label831
        '
        Me.Label831.AutoSize = True
        Me.Label831.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label831.Location = New System.Drawing.Point(280, 45)
        Me.Label831.Name = "Label831"
        Me.Label831.Size = New System.Drawing.Size(104, 13)
        Me.Label831.TabIndex = 81
        Me.Label831.Text = "(Analog Input VREF)"
        '
        'tbAVC6_aiScale1_Vref
        '
        Me.tbAVC6_aiScale1_Vref.Location = New System.Drawing.Point(162, 42)
        Me.tbAVC6_aiScale1_Vref.Name = "tbAVC6_aiScale1_Vref"
        Me.tbAVC6_aiScale1_Vref.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_Vref.TabIndex = 80
        Me.tbAVC6_aiScale1_Vref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label832
        '
        Me.Label832.AutoSize = True
        Me.Label832.Location = New System.Drawing.Point(115, 45)
        Me.Label832.Name = "Label832"
        Me.Label832.Size = New System.Drawing.Size(38, 13)
        Me.Label832.TabIndex = 79
        Me.Label832.Text = "VREF:"
        '
        'Label833
        '
        Me.Label833.AutoSize = True
        Me.Label833.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label833.Location = New System.Drawing.Point(280, 152)
        Me.Label833.Name = "Label833"
        Me.Label833.Size = New System.Drawing.Size(153, 13)
        Me.Label833.TabIndex = 78
        Me.Label833.Text = "(Primary Point 2 - Y Coordinate)"
        '
        'tbAVC6_aiScale1_PrimaryCal2y
        '
        Me.tbAVC6_aiScale1_PrimaryCal2y.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_aiScale1_PrimaryCal2y.Location = New System.Drawing.Point(162, 146)
        Me.tbAVC6_aiScale1_PrimaryCal2y.Name = "tbAVC6_aiScale1_PrimaryCal2y"
        Me.tbAVC6_aiScale1_PrimaryCal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_PrimaryCal2y.TabIndex = 77
        Me.tbAVC6_aiScale1_PrimaryCal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label834
        '
        Me.Label834.AutoSize = True
        Me.Label834.Location = New System.Drawing.Point(19, 147)
        Me.Label834.Name = "Label834"
        Me.Label834.Size = New System.Drawing.Size(137, 13)
        Me.Label834.TabIndex = 76
        Me.Label834.Text = "Primary Calibration Point 2y:"
        '
        'Label835
        '
        Me.Label835.AutoSize = True
        Me.Label835.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label835.Location = New System.Drawing.Point(280, 438)
        Me.Label835.Name = "Label835"
        Me.Label835.Size = New System.Drawing.Size(206, 13)
        Me.Label835.TabIndex = 70
        Me.Label835.Text = "(Max. Input on the Analog Input 1 channel)"
        '
        'Label836
        '
        Me.Label836.AutoSize = True
        Me.Label836.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label836.Location = New System.Drawing.Point(280, 412)
        Me.Label836.Name = "Label836"
        Me.Label836.Size = New System.Drawing.Size(206, 13)
        Me.Label836.TabIndex = 69
        Me.Label836.Text = "(Min. Input on the Analog Input 1 channel)"
        '
        'Label837
        '
        Me.Label837.AutoSize = True
        Me.Label837.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label837.Location = New System.Drawing.Point(280, 386)
        Me.Label837.Name = "Label837"
        Me.Label837.Size = New System.Drawing.Size(170, 13)
        Me.Label837.TabIndex = 68
        Me.Label837.Text = "(Secondary Point 2 - Y Coordinate)"
        '
        'Label838
        '
        Me.Label838.AutoSize = True
        Me.Label838.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label838.Location = New System.Drawing.Point(280, 360)
        Me.Label838.Name = "Label838"
        Me.Label838.Size = New System.Drawing.Size(170, 13)
        Me.Label838.TabIndex = 67
        Me.Label838.Text = "(Secondary Point 2 - X Coordinate)"
        '
        'Label839
        '
        Me.Label839.AutoSize = True
        Me.Label839.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label839.Location = New System.Drawing.Point(280, 334)
        Me.Label839.Name = "Label839"
        Me.Label839.Size = New System.Drawing.Size(170, 13)
        Me.Label839.TabIndex = 66
        Me.Label839.Text = "(Secondary Point 1 - Y Coordinate)"
        '
        'Label840
        '
        Me.Label840.AutoSize = True
        Me.Label840.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label840.Location = New System.Drawing.Point(280, 282)
        Me.Label840.Name = "Label840"
        Me.Label840.Size = New System.Drawing.Size(166, 13)
        Me.Label840.TabIndex = 64
        Me.Label840.Text = "(Parameter 4 for the Analog Input)"
        '
        'Label841
        '
        Me.Label841.AutoSize = True
        Me.Label841.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label841.Location = New System.Drawing.Point(280, 256)
        Me.Label841.Name = "Label841"
        Me.Label841.Size = New System.Drawing.Size(166, 13)
        Me.Label841.TabIndex = 63
        Me.Label841.Text = "(Parameter 3 for the Analog Input)"
        '
        'Label842
        '
        Me.Label842.AutoSize = True
        Me.Label842.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label842.Location = New System.Drawing.Point(280, 230)
        Me.Label842.Name = "Label842"
        Me.Label842.Size = New System.Drawing.Size(166, 13)
        Me.Label842.TabIndex = 62
        Me.Label842.Text = "(Parameter 2 for the Analog Input)"
        '
        'Label843
        '
        Me.Label843.AutoSize = True
        Me.Label843.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label843.Location = New System.Drawing.Point(280, 204)
        Me.Label843.Name = "Label843"
        Me.Label843.Size = New System.Drawing.Size(166, 13)
        Me.Label843.TabIndex = 61
        Me.Label843.Text = "(Parameter 1 for the Analog Input)"
        '
        'Label844
        '
        Me.Label844.AutoSize = True
        Me.Label844.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label844.Location = New System.Drawing.Point(280, 178)
        Me.Label844.Name = "Label844"
        Me.Label844.Size = New System.Drawing.Size(197, 13)
        Me.Label844.TabIndex = 60
        Me.Label844.Text = "(Type of Input [Volts, Amps, Ohms, etc.])"
        '
        'Label845
        '
        Me.Label845.AutoSize = True
        Me.Label845.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label845.Location = New System.Drawing.Point(280, 126)
        Me.Label845.Name = "Label845"
        Me.Label845.Size = New System.Drawing.Size(153, 13)
        Me.Label845.TabIndex = 59
        Me.Label845.Text = "(Primary Point 2 - X Coordinate)"
        '
        'Label846
        '
        Me.Label846.AutoSize = True
        Me.Label846.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label846.Location = New System.Drawing.Point(280, 100)
        Me.Label846.Name = "Label846"
        Me.Label846.Size = New System.Drawing.Size(153, 13)
        Me.Label846.TabIndex = 58
        Me.Label846.Text = "(Primary Point 1 - Y Coordinate)"
        '
        'Label847
        '
        Me.Label847.AutoSize = True
        Me.Label847.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label847.Location = New System.Drawing.Point(280, 74)
        Me.Label847.Name = "Label847"
        Me.Label847.Size = New System.Drawing.Size(153, 13)
        Me.Label847.TabIndex = 57
        Me.Label847.Text = "(Primary Point 1 - X Coordinate)"
        '
        'Label848
        '
        Me.Label848.AutoSize = True
        Me.Label848.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label848.Location = New System.Drawing.Point(280, 19)
        Me.Label848.Name = "Label848"
        Me.Label848.Size = New System.Drawing.Size(122, 13)
        Me.Label848.TabIndex = 56
        Me.Label848.Text = "(Analog Input Full Scale)"
        '
        'Label849
        '
        Me.Label849.AutoSize = True
        Me.Label849.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label849.Location = New System.Drawing.Point(280, 308)
        Me.Label849.Name = "Label849"
        Me.Label849.Size = New System.Drawing.Size(170, 13)
        Me.Label849.TabIndex = 65
        Me.Label849.Text = "(Secondary Point 1 - X Coordinate)"
        '
        'tbAVC6_aiScale1_MaxInput
        '
        Me.tbAVC6_aiScale1_MaxInput.Location = New System.Drawing.Point(162, 432)
        Me.tbAVC6_aiScale1_MaxInput.Name = "tbAVC6_aiScale1_MaxInput"
        Me.tbAVC6_aiScale1_MaxInput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_MaxInput.TabIndex = 46
        Me.tbAVC6_aiScale1_MaxInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_MinInput
        '
        Me.tbAVC6_aiScale1_MinInput.Location = New System.Drawing.Point(162, 406)
        Me.tbAVC6_aiScale1_MinInput.Name = "tbAVC6_aiScale1_MinInput"
        Me.tbAVC6_aiScale1_MinInput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_MinInput.TabIndex = 45
        Me.tbAVC6_aiScale1_MinInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_SecondaryCal2y
        '
        Me.tbAVC6_aiScale1_SecondaryCal2y.Location = New System.Drawing.Point(162, 380)
        Me.tbAVC6_aiScale1_SecondaryCal2y.Name = "tbAVC6_aiScale1_SecondaryCal2y"
        Me.tbAVC6_aiScale1_SecondaryCal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_SecondaryCal2y.TabIndex = 44
        Me.tbAVC6_aiScale1_SecondaryCal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_SecondaryCal2x
        '
        Me.tbAVC6_aiScale1_SecondaryCal2x.Location = New System.Drawing.Point(162, 354)
        Me.tbAVC6_aiScale1_SecondaryCal2x.Name = "tbAVC6_aiScale1_SecondaryCal2x"
        Me.tbAVC6_aiScale1_SecondaryCal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_SecondaryCal2x.TabIndex = 43
        Me.tbAVC6_aiScale1_SecondaryCal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_SecondaryCal1y
        '
        Me.tbAVC6_aiScale1_SecondaryCal1y.Location = New System.Drawing.Point(162, 328)
        Me.tbAVC6_aiScale1_SecondaryCal1y.Name = "tbAVC6_aiScale1_SecondaryCal1y"
        Me.tbAVC6_aiScale1_SecondaryCal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_SecondaryCal1y.TabIndex = 42
        Me.tbAVC6_aiScale1_SecondaryCal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_TypeP4
        '
        Me.tbAVC6_aiScale1_TypeP4.Location = New System.Drawing.Point(162, 276)
        Me.tbAVC6_aiScale1_TypeP4.Name = "tbAVC6_aiScale1_TypeP4"
        Me.tbAVC6_aiScale1_TypeP4.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_TypeP4.TabIndex = 41
        Me.tbAVC6_aiScale1_TypeP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_TypeP3
        '
        Me.tbAVC6_aiScale1_TypeP3.Location = New System.Drawing.Point(162, 250)
        Me.tbAVC6_aiScale1_TypeP3.Name = "tbAVC6_aiScale1_TypeP3"
        Me.tbAVC6_aiScale1_TypeP3.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_TypeP3.TabIndex = 40
        Me.tbAVC6_aiScale1_TypeP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_TypeP2
        '
        Me.tbAVC6_aiScale1_TypeP2.Location = New System.Drawing.Point(162, 224)
        Me.tbAVC6_aiScale1_TypeP2.Name = "tbAVC6_aiScale1_TypeP2"
        Me.tbAVC6_aiScale1_TypeP2.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_TypeP2.TabIndex = 39
        Me.tbAVC6_aiScale1_TypeP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_TypeP1
        '
        Me.tbAVC6_aiScale1_TypeP1.Location = New System.Drawing.Point(162, 198)
        Me.tbAVC6_aiScale1_TypeP1.Name = "tbAVC6_aiScale1_TypeP1"
        Me.tbAVC6_aiScale1_TypeP1.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_TypeP1.TabIndex = 38
        Me.tbAVC6_aiScale1_TypeP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_Type
        '
        Me.tbAVC6_aiScale1_Type.Location = New System.Drawing.Point(162, 172)
        Me.tbAVC6_aiScale1_Type.Name = "tbAVC6_aiScale1_Type"
        Me.tbAVC6_aiScale1_Type.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_Type.TabIndex = 37
        Me.tbAVC6_aiScale1_Type.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_PrimaryCal2x
        '
        Me.tbAVC6_aiScale1_PrimaryCal2x.Location = New System.Drawing.Point(162, 120)
        Me.tbAVC6_aiScale1_PrimaryCal2x.Name = "tbAVC6_aiScale1_PrimaryCal2x"
        Me.tbAVC6_aiScale1_PrimaryCal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_PrimaryCal2x.TabIndex = 36
        Me.tbAVC6_aiScale1_PrimaryCal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_PrimaryCal1y
        '
        Me.tbAVC6_aiScale1_PrimaryCal1y.Location = New System.Drawing.Point(162, 94)
        Me.tbAVC6_aiScale1_PrimaryCal1y.Name = "tbAVC6_aiScale1_PrimaryCal1y"
        Me.tbAVC6_aiScale1_PrimaryCal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_PrimaryCal1y.TabIndex = 35
        Me.tbAVC6_aiScale1_PrimaryCal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_PrimaryCal1x
        '
        Me.tbAVC6_aiScale1_PrimaryCal1x.Location = New System.Drawing.Point(162, 68)
        Me.tbAVC6_aiScale1_PrimaryCal1x.Name = "tbAVC6_aiScale1_PrimaryCal1x"
        Me.tbAVC6_aiScale1_PrimaryCal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_PrimaryCal1x.TabIndex = 34
        Me.tbAVC6_aiScale1_PrimaryCal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_FullScaleInput
        '
        Me.tbAVC6_aiScale1_FullScaleInput.Location = New System.Drawing.Point(162, 16)
        Me.tbAVC6_aiScale1_FullScaleInput.Name = "tbAVC6_aiScale1_FullScaleInput"
        Me.tbAVC6_aiScale1_FullScaleInput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_FullScaleInput.TabIndex = 33
        Me.tbAVC6_aiScale1_FullScaleInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale1_SecondaryCal1x
        '
        Me.tbAVC6_aiScale1_SecondaryCal1x.Location = New System.Drawing.Point(162, 302)
        Me.tbAVC6_aiScale1_SecondaryCal1x.Name = "tbAVC6_aiScale1_SecondaryCal1x"
        Me.tbAVC6_aiScale1_SecondaryCal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale1_SecondaryCal1x.TabIndex = 32
        Me.tbAVC6_aiScale1_SecondaryCal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label850
        '
        Me.Label850.AutoSize = True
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
        Me.tbAVC6_aiScale2_PrimaryCal2y.BackColor = System.Drawing.SystemColors.Window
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
    End Sub

End Class
