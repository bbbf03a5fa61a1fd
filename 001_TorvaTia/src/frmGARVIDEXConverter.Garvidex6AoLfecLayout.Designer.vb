Partial Class frmGARVIDEXConverter
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(307, 204)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(69, 13)
        Me.Label67.TabIndex = 47
        Me.Label67.Text = "(AccuNet ID)"
        '
        'Label824
        '
        Me.Label824.AutoSize = True
        Me.Label824.Location = New System.Drawing.Point(82, 204)
        Me.Label824.Name = "Label824"
        Me.Label824.Size = New System.Drawing.Size(76, 13)
        Me.Label824.TabIndex = 5
        Me.Label824.Text = "AimAccunetId:"
        '
        'tbGARVIDEX6_bleEnabled
        '
        Me.tbGARVIDEX6_bleEnabled.BackColor = System.Drawing.Color.Gold
        Me.tbGARVIDEX6_bleEnabled.Location = New System.Drawing.Point(163, 97)
        Me.tbGARVIDEX6_bleEnabled.Name = "tbGARVIDEX6_bleEnabled"
        Me.tbGARVIDEX6_bleEnabled.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_bleEnabled.TabIndex = 28
        Me.tbGARVIDEX6_bleEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_BTTagNumber
        '
        Me.tbGARVIDEX6_BTTagNumber.BackColor = System.Drawing.Color.Gold
        Me.tbGARVIDEX6_BTTagNumber.Location = New System.Drawing.Point(163, 71)
        Me.tbGARVIDEX6_BTTagNumber.Name = "tbGARVIDEX6_BTTagNumber"
        Me.tbGARVIDEX6_BTTagNumber.Size = New System.Drawing.Size(138, 20)
        Me.tbGARVIDEX6_BTTagNumber.TabIndex = 27
        Me.tbGARVIDEX6_BTTagNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(82, 96)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(82, 13)
        Me.Label25.TabIndex = 61
        Me.Label25.Text = "Display Version:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(86, 70)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(78, 13)
        Me.Label26.TabIndex = 60
        Me.Label26.Text = "Firmware Date:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(340, 278)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(142, 13)
        Me.Label27.TabIndex = 59
        Me.Label27.Text = "(Number of Active Channels)"
        '
        'tbGARVIDEX6_ActiveChannels
        '
        Me.tbGARVIDEX6_ActiveChannels.Location = New System.Drawing.Point(169, 275)
        Me.tbGARVIDEX6_ActiveChannels.Name = "tbGARVIDEX6_ActiveChannels"
        Me.tbGARVIDEX6_ActiveChannels.Size = New System.Drawing.Size(165, 20)
        Me.tbGARVIDEX6_ActiveChannels.TabIndex = 24
        Me.tbGARVIDEX6_ActiveChannels.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(77, 278)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(87, 13)
        Me.Label28.TabIndex = 57
        Me.Label28.Text = "Active Channels:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(340, 252)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(116, 13)
        Me.Label29.TabIndex = 56
        Me.Label29.Text = "(Device Serial Number)"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(340, 226)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(100, 13)
        Me.Label30.TabIndex = 55
        Me.Label30.Text = "(BACnet Device ID)"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(340, 200)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(133, 13)
        Me.Label31.TabIndex = 54
        Me.Label31.Text = "(Date of Mfr [since epoch])"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(341, 148)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(120, 13)
        Me.Label48.TabIndex = 52
        Me.Label48.Text = "(User Configured Name)"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(340, 122)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(113, 13)
        Me.Label68.TabIndex = 46
        Me.Label68.Text = "(MAC Address [1-127])"
        '
        'tbGARVIDEX6_macAddress
        '
        Me.tbGARVIDEX6_macAddress.Location = New System.Drawing.Point(169, 119)
        Me.tbGARVIDEX6_macAddress.Name = "tbGARVIDEX6_macAddress"
        Me.tbGARVIDEX6_macAddress.Size = New System.Drawing.Size(165, 20)
        Me.tbGARVIDEX6_macAddress.TabIndex = 18
        Me.tbGARVIDEX6_macAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label825
        '
        Me.Label825.AutoSize = True
        Me.Label825.Location = New System.Drawing.Point(90, 122)
        Me.Label825.Name = "Label825"
        Me.Label825.Size = New System.Drawing.Size(74, 13)
        Me.Label825.TabIndex = 4
        Me.Label825.Text = "MAC Address:"
        '
        'Label759
        '
        Me.Label759.AutoSize = True
        Me.Label759.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label759.Location = New System.Drawing.Point(341, 96)
        Me.Label759.Name = "Label759"
        Me.Label759.Size = New System.Drawing.Size(85, 13)
        Me.Label759.TabIndex = 37
        Me.Label759.Text = "(Display Version)"
        '
        'Label762
        '
        Me.Label762.AutoSize = True
        Me.Label762.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label762.Location = New System.Drawing.Point(341, 70)
        Me.Label762.Name = "Label762"
        Me.Label762.Size = New System.Drawing.Size(119, 13)
        Me.Label762.TabIndex = 36
        Me.Label762.Text = "(Firmware Version Time)"
        '
        'Label814
        '
        Me.Label814.AutoSize = True
        Me.Label814.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label814.Location = New System.Drawing.Point(340, 44)
        Me.Label814.Name = "Label814"
        Me.Label814.Size = New System.Drawing.Size(140, 13)
        Me.Label814.TabIndex = 35
        Me.Label814.Text = "(Firmware Version and Date)"
        '
        'tbGARVIDEX6_ElecSerialNumber
        '
        Me.tbGARVIDEX6_ElecSerialNumber.BackColor = System.Drawing.Color.Red
        Me.tbGARVIDEX6_ElecSerialNumber.Location = New System.Drawing.Point(169, 249)
        Me.tbGARVIDEX6_ElecSerialNumber.Name = "tbGARVIDEX6_ElecSerialNumber"
        Me.tbGARVIDEX6_ElecSerialNumber.Size = New System.Drawing.Size(165, 20)
        Me.tbGARVIDEX6_ElecSerialNumber.TabIndex = 23
        Me.tbGARVIDEX6_ElecSerialNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_BACnetDeviceId
        '
        Me.tbGARVIDEX6_BACnetDeviceId.Location = New System.Drawing.Point(169, 223)
        Me.tbGARVIDEX6_BACnetDeviceId.Name = "tbGARVIDEX6_BACnetDeviceId"
        Me.tbGARVIDEX6_BACnetDeviceId.Size = New System.Drawing.Size(165, 20)
        Me.tbGARVIDEX6_BACnetDeviceId.TabIndex = 22
        Me.tbGARVIDEX6_BACnetDeviceId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_DevMfrDate
        '
        Me.tbGARVIDEX6_DevMfrDate.BackColor = System.Drawing.Color.Gold
        Me.tbGARVIDEX6_DevMfrDate.Location = New System.Drawing.Point(169, 197)
        Me.tbGARVIDEX6_DevMfrDate.Name = "tbGARVIDEX6_DevMfrDate"
        Me.tbGARVIDEX6_DevMfrDate.Size = New System.Drawing.Size(165, 20)
        Me.tbGARVIDEX6_DevMfrDate.TabIndex = 21
        Me.tbGARVIDEX6_DevMfrDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_DevTagString
        '
        Me.tbGARVIDEX6_DevTagString.Location = New System.Drawing.Point(169, 145)
        Me.tbGARVIDEX6_DevTagString.Name = "tbGARVIDEX6_DevTagString"
        Me.tbGARVIDEX6_DevTagString.Size = New System.Drawing.Size(165, 20)
        Me.tbGARVIDEX6_DevTagString.TabIndex = 19
        Me.tbGARVIDEX6_DevTagString.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_DisplayVersion
        '
        Me.tbGARVIDEX6_DisplayVersion.BackColor = System.Drawing.Color.Gainsboro
        Me.tbGARVIDEX6_DisplayVersion.Location = New System.Drawing.Point(169, 93)
        Me.tbGARVIDEX6_DisplayVersion.Name = "tbGARVIDEX6_DisplayVersion"
        Me.tbGARVIDEX6_DisplayVersion.ReadOnly = True
        Me.tbGARVIDEX6_DisplayVersion.Size = New System.Drawing.Size(165, 20)
        Me.tbGARVIDEX6_DisplayVersion.TabIndex = 17
        Me.tbGARVIDEX6_DisplayVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_CompileDate
        '
        Me.tbGARVIDEX6_CompileDate.BackColor = System.Drawing.Color.Gainsboro
        Me.tbGARVIDEX6_CompileDate.Location = New System.Drawing.Point(169, 67)
        Me.tbGARVIDEX6_CompileDate.Name = "tbGARVIDEX6_CompileDate"
        Me.tbGARVIDEX6_CompileDate.ReadOnly = True
        Me.tbGARVIDEX6_CompileDate.Size = New System.Drawing.Size(165, 20)
        Me.tbGARVIDEX6_CompileDate.TabIndex = 16
        Me.tbGARVIDEX6_CompileDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_TransmitterVersion
        '
        Me.tbGARVIDEX6_TransmitterVersion.BackColor = System.Drawing.Color.Gainsboro
        Me.tbGARVIDEX6_TransmitterVersion.Location = New System.Drawing.Point(169, 41)
        Me.tbGARVIDEX6_TransmitterVersion.Name = "tbGARVIDEX6_TransmitterVersion"
        Me.tbGARVIDEX6_TransmitterVersion.ReadOnly = True
        Me.tbGARVIDEX6_TransmitterVersion.Size = New System.Drawing.Size(165, 20)
        Me.tbGARVIDEX6_TransmitterVersion.TabIndex = 15
        Me.tbGARVIDEX6_TransmitterVersion.Text = "v8.1.x.x"
        Me.tbGARVIDEX6_TransmitterVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label815
        '
        Me.Label815.AutoSize = True
        Me.Label815.Location = New System.Drawing.Point(88, 252)
        Me.Label815.Name = "Label815"
        Me.Label815.Size = New System.Drawing.Size(76, 13)
        Me.Label815.TabIndex = 14
        Me.Label815.Text = "Serial Number:"
        '
        'Label816
        '
        Me.Label816.AutoSize = True
        Me.Label816.Location = New System.Drawing.Point(104, 226)
        Me.Label816.Name = "Label816"
        Me.Label816.Size = New System.Drawing.Size(60, 13)
        Me.Label816.TabIndex = 13
        Me.Label816.Text = "BACnet ID:"
        '
        'Label817
        '
        Me.Label817.AutoSize = True
        Me.Label817.Location = New System.Drawing.Point(105, 200)
        Me.Label817.Name = "Label817"
        Me.Label817.Size = New System.Drawing.Size(59, 13)
        Me.Label817.TabIndex = 12
        Me.Label817.Text = "MFR Date:"
        '
        'Label819
        '
        Me.Label819.AutoSize = True
        Me.Label819.Location = New System.Drawing.Point(98, 148)
        Me.Label819.Name = "Label819"
        Me.Label819.Size = New System.Drawing.Size(66, 13)
        Me.Label819.TabIndex = 10
        Me.Label819.Text = "Device Tag:"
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
        'tpAVC6_AO
        '
        Me.tpAVC6_AO.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_AO.Controls.Add(Me.tcGARVIDEX6_AnalogOut)
        Me.tpAVC6_AO.Location = New System.Drawing.Point(4, 49)
        Me.tpAVC6_AO.Name = "tpAVC6_AO"
        Me.tpAVC6_AO.Size = New System.Drawing.Size(509, 624)
        Me.tpAVC6_AO.TabIndex = 2
        Me.tpAVC6_AO.Text = "Analog Output"
        '
        'tcGARVIDEX6_AnalogOut
        '
        Me.tcGARVIDEX6_AnalogOut.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tcGARVIDEX6_AnalogOut.Controls.Add(Me.tpGARVIDEX6_aoScale1)
        Me.tcGARVIDEX6_AnalogOut.Controls.Add(Me.tpGARVIDEX6_aoCfg1)
        Me.tcGARVIDEX6_AnalogOut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.tcGARVIDEX6_AnalogOut.Location = New System.Drawing.Point(3, 1)
        Me.tcGARVIDEX6_AnalogOut.Multiline = True
        Me.tcGARVIDEX6_AnalogOut.Name = "tcGARVIDEX6_AnalogOut"
        Me.tcGARVIDEX6_AnalogOut.SelectedIndex = 0
        Me.tcGARVIDEX6_AnalogOut.Size = New System.Drawing.Size(502, 648)
        Me.tcGARVIDEX6_AnalogOut.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.tcGARVIDEX6_AnalogOut.TabIndex = 1
        '
        'tpGARVIDEX6_aoScale1
        '
        Me.tpGARVIDEX6_aoScale1.BackColor = System.Drawing.Color.Cornsilk
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label967)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.tbGARVIDEX6_aoScale1Cal2y)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label968)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label969)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label970)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label971)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label972)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label973)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label974)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label975)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.tbGARVIDEX6_aoScale1)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.tbGARVIDEX6_aoScale1MaxOutput)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.tbGARVIDEX6_aoScale1MinOutput)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.tbGARVIDEX6_aoScale1Cal2x)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.tbGARVIDEX6_aoScale1Cal1y)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.tbGARVIDEX6_aoScale1Cal1x)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.tbGARVIDEX6_aoScale1FullScaleOutput)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label976)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label977)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label978)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label979)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label980)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label981)
        Me.tpGARVIDEX6_aoScale1.Controls.Add(Me.Label982)
        Me.tpGARVIDEX6_aoScale1.Location = New System.Drawing.Point(4, 25)
        Me.tpGARVIDEX6_aoScale1.Name = "tpGARVIDEX6_aoScale1"
        Me.tpGARVIDEX6_aoScale1.Padding = New System.Windows.Forms.Padding(3)
        Me.tpGARVIDEX6_aoScale1.Size = New System.Drawing.Size(494, 619)
        Me.tpGARVIDEX6_aoScale1.TabIndex = 0
        Me.tpGARVIDEX6_aoScale1.Text = "Analog Output 1 Scale"
        '
        'Label967
        '
        Me.Label967.AutoSize = True
        Me.Label967.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label967.Location = New System.Drawing.Point(280, 151)
        Me.Label967.Name = "Label967"
        Me.Label967.Size = New System.Drawing.Size(116, 13)
        Me.Label967.TabIndex = 198
        Me.Label967.Text = "(Point 2 - Y Coordinate)"
        '
        'tbGARVIDEX6_aoScale1Cal2y
        '
        Me.tbGARVIDEX6_aoScale1Cal2y.Location = New System.Drawing.Point(162, 145)
        Me.tbGARVIDEX6_aoScale1Cal2y.Name = "tbGARVIDEX6_aoScale1Cal2y"
        Me.tbGARVIDEX6_aoScale1Cal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX6_aoScale1Cal2y.TabIndex = 201
        Me.tbGARVIDEX6_aoScale1Cal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label968
        '
        Me.Label968.AutoSize = True
        Me.Label968.Location = New System.Drawing.Point(61, 145)
        Me.Label968.Name = "Label968"
        Me.Label968.Size = New System.Drawing.Size(100, 13)
        Me.Label968.TabIndex = 196
        Me.Label968.Text = "Calibration Point 2y:"
        '
        'Label969
        '
        Me.Label969.AutoSize = True
        Me.Label969.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label969.Location = New System.Drawing.Point(280, 18)
        Me.Label969.Name = "Label969"
        Me.Label969.Size = New System.Drawing.Size(134, 13)
        Me.Label969.TabIndex = 195
        Me.Label969.Text = "(Scaling for Analog Output)"
        '
        'Label970
        '
        Me.Label970.AutoSize = True
        Me.Label970.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label970.Location = New System.Drawing.Point(280, 203)
        Me.Label970.Name = "Label970"
        Me.Label970.Size = New System.Drawing.Size(155, 13)
        Me.Label970.TabIndex = 194
        Me.Label970.Text = "(Maximum Value on the Output)"
        '
        'Label971
        '
        Me.Label971.AutoSize = True
        Me.Label971.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label971.Location = New System.Drawing.Point(280, 177)
        Me.Label971.Name = "Label971"
        Me.Label971.Size = New System.Drawing.Size(152, 13)
        Me.Label971.TabIndex = 193
        Me.Label971.Text = "(Minimum Value on the Output)"
        '
        'Label972
        '
        Me.Label972.AutoSize = True
        Me.Label972.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label972.Location = New System.Drawing.Point(280, 125)
        Me.Label972.Name = "Label972"
        Me.Label972.Size = New System.Drawing.Size(116, 13)
        Me.Label972.TabIndex = 192
        Me.Label972.Text = "(Point 2 - X Coordinate)"
        '
        'Label973
        '
        Me.Label973.AutoSize = True
        Me.Label973.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label973.Location = New System.Drawing.Point(280, 99)
        Me.Label973.Name = "Label973"
        Me.Label973.Size = New System.Drawing.Size(116, 13)
        Me.Label973.TabIndex = 191
        Me.Label973.Text = "(Point 1 - Y Coordinate)"
        '
        'Label974
        '
        Me.Label974.AutoSize = True
        Me.Label974.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label974.Location = New System.Drawing.Point(280, 73)
        Me.Label974.Name = "Label974"
        Me.Label974.Size = New System.Drawing.Size(116, 13)
        Me.Label974.TabIndex = 190
        Me.Label974.Text = "(Point 1 - X Coordinate)"
        '
        'Label975
        '
        Me.Label975.AutoSize = True
        Me.Label975.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label975.Location = New System.Drawing.Point(280, 44)
        Me.Label975.Name = "Label975"
        Me.Label975.Size = New System.Drawing.Size(130, 13)
        Me.Label975.TabIndex = 189
        Me.Label975.Text = "(Analog Output Full Scale)"
        '
        'tbGARVIDEX6_aoScale1
        '
        Me.tbGARVIDEX6_aoScale1.Location = New System.Drawing.Point(162, 15)
        Me.tbGARVIDEX6_aoScale1.Name = "tbGARVIDEX6_aoScale1"
        Me.tbGARVIDEX6_aoScale1.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX6_aoScale1.TabIndex = 196
        Me.tbGARVIDEX6_aoScale1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_aoScale1MaxOutput
        '
        Me.tbGARVIDEX6_aoScale1MaxOutput.Location = New System.Drawing.Point(162, 197)
        Me.tbGARVIDEX6_aoScale1MaxOutput.Name = "tbGARVIDEX6_aoScale1MaxOutput"
        Me.tbGARVIDEX6_aoScale1MaxOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX6_aoScale1MaxOutput.TabIndex = 203
        Me.tbGARVIDEX6_aoScale1MaxOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_aoScale1MinOutput
        '
        Me.tbGARVIDEX6_aoScale1MinOutput.Location = New System.Drawing.Point(162, 171)
        Me.tbGARVIDEX6_aoScale1MinOutput.Name = "tbGARVIDEX6_aoScale1MinOutput"
        Me.tbGARVIDEX6_aoScale1MinOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX6_aoScale1MinOutput.TabIndex = 202
        Me.tbGARVIDEX6_aoScale1MinOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_aoScale1Cal2x
        '
        Me.tbGARVIDEX6_aoScale1Cal2x.Location = New System.Drawing.Point(162, 119)
        Me.tbGARVIDEX6_aoScale1Cal2x.Name = "tbGARVIDEX6_aoScale1Cal2x"
        Me.tbGARVIDEX6_aoScale1Cal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX6_aoScale1Cal2x.TabIndex = 200
        Me.tbGARVIDEX6_aoScale1Cal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_aoScale1Cal1y
        '
        Me.tbGARVIDEX6_aoScale1Cal1y.Location = New System.Drawing.Point(162, 93)
        Me.tbGARVIDEX6_aoScale1Cal1y.Name = "tbGARVIDEX6_aoScale1Cal1y"
        Me.tbGARVIDEX6_aoScale1Cal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX6_aoScale1Cal1y.TabIndex = 199
        Me.tbGARVIDEX6_aoScale1Cal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_aoScale1Cal1x
        '
        Me.tbGARVIDEX6_aoScale1Cal1x.Location = New System.Drawing.Point(162, 67)
        Me.tbGARVIDEX6_aoScale1Cal1x.Name = "tbGARVIDEX6_aoScale1Cal1x"
        Me.tbGARVIDEX6_aoScale1Cal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX6_aoScale1Cal1x.TabIndex = 198
        Me.tbGARVIDEX6_aoScale1Cal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_aoScale1FullScaleOutput
        '
        Me.tbGARVIDEX6_aoScale1FullScaleOutput.Location = New System.Drawing.Point(162, 41)
        Me.tbGARVIDEX6_aoScale1FullScaleOutput.Name = "tbGARVIDEX6_aoScale1FullScaleOutput"
        Me.tbGARVIDEX6_aoScale1FullScaleOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbGARVIDEX6_aoScale1FullScaleOutput.TabIndex = 197
        Me.tbGARVIDEX6_aoScale1FullScaleOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label976
        '
        Me.Label976.AutoSize = True
        Me.Label976.Location = New System.Drawing.Point(70, 44)
        Me.Label976.Name = "Label976"
        Me.Label976.Size = New System.Drawing.Size(91, 13)
        Me.Label976.TabIndex = 175
        Me.Label976.Text = "Full Scale Output:"
        '
        'Label977
        '
        Me.Label977.AutoSize = True
        Me.Label977.Location = New System.Drawing.Point(61, 70)
        Me.Label977.Name = "Label977"
        Me.Label977.Size = New System.Drawing.Size(100, 13)
        Me.Label977.TabIndex = 176
        Me.Label977.Text = "Calibration Point 1x:"
        '
        'Label978
        '
        Me.Label978.AutoSize = True
        Me.Label978.Location = New System.Drawing.Point(61, 96)
        Me.Label978.Name = "Label978"
        Me.Label978.Size = New System.Drawing.Size(100, 13)
        Me.Label978.TabIndex = 177
        Me.Label978.Text = "Calibration Point 1y:"
        '
        'Label979
        '
        Me.Label979.AutoSize = True
        Me.Label979.Location = New System.Drawing.Point(61, 121)
        Me.Label979.Name = "Label979"
        Me.Label979.Size = New System.Drawing.Size(100, 13)
        Me.Label979.TabIndex = 178
        Me.Label979.Text = "Calibration Point 2x:"
        '
        'Label980
        '
        Me.Label980.AutoSize = True
        Me.Label980.Location = New System.Drawing.Point(75, 174)
        Me.Label980.Name = "Label980"
        Me.Label980.Size = New System.Drawing.Size(86, 13)
        Me.Label980.TabIndex = 179
        Me.Label980.Text = "Minimum Output:"
        '
        'Label981
        '
        Me.Label981.AutoSize = True
        Me.Label981.Location = New System.Drawing.Point(72, 200)
        Me.Label981.Name = "Label981"
        Me.Label981.Size = New System.Drawing.Size(89, 13)
        Me.Label981.TabIndex = 180
        Me.Label981.Text = "Maximum Output:"
        '
        'Label982
        '
        Me.Label982.AutoSize = True
        Me.Label982.Location = New System.Drawing.Point(44, 18)
        Me.Label982.Name = "Label982"
        Me.Label982.Size = New System.Drawing.Size(117, 13)
        Me.Label982.TabIndex = 181
        Me.Label982.Text = "Analog Output 1 Scale:"
        '
        'tpGARVIDEX6_LFEC
        '
        Me.tpGARVIDEX6_LFEC.BackColor = System.Drawing.Color.Cornsilk
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1526)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1527)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1528)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1529)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_MinFreq3_4)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_MinFreq1_2)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_Hi_LoCutoffRatio3_4)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_Hi_LoCutoffRatio1_2)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1553)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1554)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1555)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1556)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1428)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1429)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1430)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1431)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1432)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1433)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1434)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1435)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1436)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1438)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1439)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1440)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1441)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1442)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_lfecOff2)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_lfecOff1)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_HzToDisableLFEC1SideFlow)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_LFECCutEnable_3_4)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_LFECCutDisable_3_4)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_LFECCutEnable_1_2)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_LFECCutDisable_1_2)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_lfecOn4)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_lfecOn3)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_lfecOn2)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_lfecOn1)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_lfecOff4)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.tbGARVIDEX6_lfecOff3)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1443)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1444)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1445)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1446)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1447)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1448)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1449)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1450)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1451)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1452)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1453)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1454)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1455)
        Me.tpGARVIDEX6_LFEC.Controls.Add(Me.Label1437)
        Me.tpGARVIDEX6_LFEC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tpGARVIDEX6_LFEC.Location = New System.Drawing.Point(4, 49)
        Me.tpGARVIDEX6_LFEC.Name = "tpGARVIDEX6_LFEC"
        Me.tpGARVIDEX6_LFEC.Padding = New System.Windows.Forms.Padding(3)
        Me.tpGARVIDEX6_LFEC.Size = New System.Drawing.Size(509, 624)
        Me.tpGARVIDEX6_LFEC.TabIndex = 5
        Me.tpGARVIDEX6_LFEC.Text = "LFEC"
        '
        'Label1526
        '
        Me.Label1526.AutoSize = True
        Me.Label1526.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1526.Location = New System.Drawing.Point(263, 486)
        Me.Label1526.Name = "Label1526"
        Me.Label1526.Size = New System.Drawing.Size(169, 13)
        Me.Label1526.TabIndex = 74
        Me.Label1526.Text = "(Minimum frequency for channel 2)"
        '
        'Label1527
        '
        Me.Label1527.AutoSize = True
        Me.Label1527.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1527.Location = New System.Drawing.Point(263, 460)
        Me.Label1527.Name = "Label1527"
        Me.Label1527.Size = New System.Drawing.Size(169, 13)
        Me.Label1527.TabIndex = 73
        Me.Label1527.Text = "(Minimum frequency for channel 1)"
        '
        'Label1528
        '
        Me.Label1528.AutoSize = True
        Me.Label1528.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1528.Location = New System.Drawing.Point(263, 434)
        Me.Label1528.Name = "Label1528"
        Me.Label1528.Size = New System.Drawing.Size(129, 13)
        Me.Label1528.TabIndex = 72
        Me.Label1528.Text = "(Cutoff ratio for channel 2)"
        '
        'Label1529
        '
        Me.Label1529.AutoSize = True
        Me.Label1529.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1529.Location = New System.Drawing.Point(263, 408)
        Me.Label1529.Name = "Label1529"
        Me.Label1529.Size = New System.Drawing.Size(129, 13)
        Me.Label1529.TabIndex = 71
        Me.Label1529.Text = "(Cutoff ratio for channel 1)"
        '
        'tbGARVIDEX6_MinFreq3_4
        '
        Me.tbGARVIDEX6_MinFreq3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_MinFreq3_4.Location = New System.Drawing.Point(169, 483)
        Me.tbGARVIDEX6_MinFreq3_4.Name = "tbGARVIDEX6_MinFreq3_4"
        Me.tbGARVIDEX6_MinFreq3_4.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_MinFreq3_4.TabIndex = 70
        Me.tbGARVIDEX6_MinFreq3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_MinFreq1_2
        '
        Me.tbGARVIDEX6_MinFreq1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_MinFreq1_2.Location = New System.Drawing.Point(169, 457)
        Me.tbGARVIDEX6_MinFreq1_2.Name = "tbGARVIDEX6_MinFreq1_2"
        Me.tbGARVIDEX6_MinFreq1_2.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_MinFreq1_2.TabIndex = 69
        Me.tbGARVIDEX6_MinFreq1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_Hi_LoCutoffRatio3_4
        '
        Me.tbGARVIDEX6_Hi_LoCutoffRatio3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_Hi_LoCutoffRatio3_4.Location = New System.Drawing.Point(169, 431)
        Me.tbGARVIDEX6_Hi_LoCutoffRatio3_4.Name = "tbGARVIDEX6_Hi_LoCutoffRatio3_4"
        Me.tbGARVIDEX6_Hi_LoCutoffRatio3_4.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_Hi_LoCutoffRatio3_4.TabIndex = 68
        Me.tbGARVIDEX6_Hi_LoCutoffRatio3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_Hi_LoCutoffRatio1_2
        '
        Me.tbGARVIDEX6_Hi_LoCutoffRatio1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_Hi_LoCutoffRatio1_2.Location = New System.Drawing.Point(169, 405)
        Me.tbGARVIDEX6_Hi_LoCutoffRatio1_2.Name = "tbGARVIDEX6_Hi_LoCutoffRatio1_2"
        Me.tbGARVIDEX6_Hi_LoCutoffRatio1_2.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_Hi_LoCutoffRatio1_2.TabIndex = 67
        Me.tbGARVIDEX6_Hi_LoCutoffRatio1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1553
        '
        Me.Label1553.AutoSize = True
        Me.Label1553.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1553.Location = New System.Drawing.Point(98, 486)
        Me.Label1553.Name = "Label1553"
        Me.Label1553.Size = New System.Drawing.Size(72, 13)
        Me.Label1553.TabIndex = 66
        Me.Label1553.Text = "Min Freq 3_4:"
        '
        'Label1554
        '
        Me.Label1554.AutoSize = True
        Me.Label1554.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1554.Location = New System.Drawing.Point(98, 460)
        Me.Label1554.Name = "Label1554"
        Me.Label1554.Size = New System.Drawing.Size(72, 13)
        Me.Label1554.TabIndex = 65
        Me.Label1554.Text = "Min Freq 1_2:"
        '
        'Label1555
        '
        Me.Label1555.AutoSize = True
        Me.Label1555.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1555.Location = New System.Drawing.Point(52, 434)
        Me.Label1555.Name = "Label1555"
        Me.Label1555.Size = New System.Drawing.Size(118, 13)
        Me.Label1555.TabIndex = 64
        Me.Label1555.Text = "Hi_Lo Cutoff Ratio 3_4:"
        '
        'Label1556
        '
        Me.Label1556.AutoSize = True
        Me.Label1556.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1556.Location = New System.Drawing.Point(52, 408)
        Me.Label1556.Name = "Label1556"
        Me.Label1556.Size = New System.Drawing.Size(118, 13)
        Me.Label1556.TabIndex = 63
        Me.Label1556.Text = "Hi_Lo Cutoff Ratio 1_2:"
        '
        'Label1428
        '
        Me.Label1428.AutoSize = True
        Me.Label1428.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1428.Location = New System.Drawing.Point(263, 379)
        Me.Label1428.Name = "Label1428"
        Me.Label1428.Size = New System.Drawing.Size(146, 26)
        Me.Label1428.TabIndex = 62
        Me.Label1428.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz rises above this)"
        '
        'Label1429
        '
        Me.Label1429.AutoSize = True
        Me.Label1429.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1429.Location = New System.Drawing.Point(263, 353)
        Me.Label1429.Name = "Label1429"
        Me.Label1429.Size = New System.Drawing.Size(146, 26)
        Me.Label1429.TabIndex = 61
        Me.Label1429.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz rises above this)"
        '
        'Label1430
        '
        Me.Label1430.AutoSize = True
        Me.Label1430.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1430.Location = New System.Drawing.Point(263, 327)
        Me.Label1430.Name = "Label1430"
        Me.Label1430.Size = New System.Drawing.Size(146, 26)
        Me.Label1430.TabIndex = 60
        Me.Label1430.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz rises above this)"
        '
        'Label1431
        '
        Me.Label1431.AutoSize = True
        Me.Label1431.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1431.Location = New System.Drawing.Point(263, 301)
        Me.Label1431.Name = "Label1431"
        Me.Label1431.Size = New System.Drawing.Size(146, 26)
        Me.Label1431.TabIndex = 59
        Me.Label1431.Text = "(If Off, this will start reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz rises above this)"
        '
        'Label1432
        '
        Me.Label1432.AutoSize = True
        Me.Label1432.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1432.Location = New System.Drawing.Point(263, 223)
        Me.Label1432.Name = "Label1432"
        Me.Label1432.Size = New System.Drawing.Size(142, 26)
        Me.Label1432.TabIndex = 58
        Me.Label1432.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz falls below this)"
        '
        'Label1433
        '
        Me.Label1433.AutoSize = True
        Me.Label1433.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1433.Location = New System.Drawing.Point(263, 249)
        Me.Label1433.Name = "Label1433"
        Me.Label1433.Size = New System.Drawing.Size(142, 26)
        Me.Label1433.TabIndex = 57
        Me.Label1433.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz falls below this)"
        '
        'Label1434
        '
        Me.Label1434.AutoSize = True
        Me.Label1434.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1434.Location = New System.Drawing.Point(263, 275)
        Me.Label1434.Name = "Label1434"
        Me.Label1434.Size = New System.Drawing.Size(142, 26)
        Me.Label1434.TabIndex = 56
        Me.Label1434.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz falls below this)"
        '
        'Label1435
        '
        Me.Label1435.AutoSize = True
        Me.Label1435.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1435.Location = New System.Drawing.Point(263, 122)
        Me.Label1435.Name = "Label1435"
        Me.Label1435.Size = New System.Drawing.Size(184, 13)
        Me.Label1435.TabIndex = 55
        Me.Label1435.Text = "(Turns on LFEC if Hz rises above this)"
        '
        'Label1436
        '
        Me.Label1436.AutoSize = True
        Me.Label1436.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1436.Location = New System.Drawing.Point(263, 96)
        Me.Label1436.Name = "Label1436"
        Me.Label1436.Size = New System.Drawing.Size(179, 13)
        Me.Label1436.TabIndex = 54
        Me.Label1436.Text = "(Turns off LFEC if Hz falls below this)"
        '
        'Label1438
        '
        Me.Label1438.AutoSize = True
        Me.Label1438.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1438.Location = New System.Drawing.Point(263, 197)
        Me.Label1438.Name = "Label1438"
        Me.Label1438.Size = New System.Drawing.Size(142, 26)
        Me.Label1438.TabIndex = 46
        Me.Label1438.Text = "(If On, this will stop reporting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when the Hz falls below this)"
        '
        'Label1439
        '
        Me.Label1439.AutoSize = True
        Me.Label1439.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1439.Location = New System.Drawing.Point(263, 171)
        Me.Label1439.Name = "Label1439"
        Me.Label1439.Size = New System.Drawing.Size(196, 26)
        Me.Label1439.TabIndex = 45
        Me.Label1439.Text = "(Will disable LFEC if valve % is over this " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[combined with total Hz])"
        '
        'Label1440
        '
        Me.Label1440.AutoSize = True
        Me.Label1440.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1440.Location = New System.Drawing.Point(263, 145)
        Me.Label1440.Name = "Label1440"
        Me.Label1440.Size = New System.Drawing.Size(201, 26)
        Me.Label1440.TabIndex = 44
        Me.Label1440.Text = "(Will disable LFEC if total Hz exceeds this" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[combined with valve %])"
        '
        'Label1441
        '
        Me.Label1441.AutoSize = True
        Me.Label1441.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1441.Location = New System.Drawing.Point(263, 70)
        Me.Label1441.Name = "Label1441"
        Me.Label1441.Size = New System.Drawing.Size(184, 13)
        Me.Label1441.TabIndex = 41
        Me.Label1441.Text = "(Turns on LFEC if Hz rises above this)"
        '
        'Label1442
        '
        Me.Label1442.AutoSize = True
        Me.Label1442.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1442.Location = New System.Drawing.Point(263, 44)
        Me.Label1442.Name = "Label1442"
        Me.Label1442.Size = New System.Drawing.Size(179, 13)
        Me.Label1442.TabIndex = 40
        Me.Label1442.Text = "(Turns off LFEC if Hz falls below this)"
        '
        'tbGARVIDEX6_lfecOff2
        '
        Me.tbGARVIDEX6_lfecOff2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_lfecOff2.Location = New System.Drawing.Point(169, 223)
        Me.tbGARVIDEX6_lfecOff2.Name = "tbGARVIDEX6_lfecOff2"
        Me.tbGARVIDEX6_lfecOff2.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_lfecOff2.TabIndex = 53
        Me.tbGARVIDEX6_lfecOff2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_lfecOff1
        '
        Me.tbGARVIDEX6_lfecOff1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_lfecOff1.Location = New System.Drawing.Point(169, 197)
        Me.tbGARVIDEX6_lfecOff1.Name = "tbGARVIDEX6_lfecOff1"
        Me.tbGARVIDEX6_lfecOff1.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_lfecOff1.TabIndex = 52
        Me.tbGARVIDEX6_lfecOff1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow
        '
        Me.tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow.Location = New System.Drawing.Point(169, 171)
        Me.tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow.Name = "tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow"
        Me.tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow.TabIndex = 51
        Me.tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_HzToDisableLFEC1SideFlow
        '
        Me.tbGARVIDEX6_HzToDisableLFEC1SideFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_HzToDisableLFEC1SideFlow.Location = New System.Drawing.Point(169, 145)
        Me.tbGARVIDEX6_HzToDisableLFEC1SideFlow.Name = "tbGARVIDEX6_HzToDisableLFEC1SideFlow"
        Me.tbGARVIDEX6_HzToDisableLFEC1SideFlow.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_HzToDisableLFEC1SideFlow.TabIndex = 50
        Me.tbGARVIDEX6_HzToDisableLFEC1SideFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_LFECCutEnable_3_4
        '
        Me.tbGARVIDEX6_LFECCutEnable_3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_LFECCutEnable_3_4.Location = New System.Drawing.Point(169, 119)
        Me.tbGARVIDEX6_LFECCutEnable_3_4.Name = "tbGARVIDEX6_LFECCutEnable_3_4"
        Me.tbGARVIDEX6_LFECCutEnable_3_4.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_LFECCutEnable_3_4.TabIndex = 49
        Me.tbGARVIDEX6_LFECCutEnable_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_LFECCutDisable_3_4
        '
        Me.tbGARVIDEX6_LFECCutDisable_3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_LFECCutDisable_3_4.Location = New System.Drawing.Point(169, 93)
        Me.tbGARVIDEX6_LFECCutDisable_3_4.Name = "tbGARVIDEX6_LFECCutDisable_3_4"
        Me.tbGARVIDEX6_LFECCutDisable_3_4.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_LFECCutDisable_3_4.TabIndex = 48
        Me.tbGARVIDEX6_LFECCutDisable_3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_LFECCutEnable_1_2
        '
        Me.tbGARVIDEX6_LFECCutEnable_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_LFECCutEnable_1_2.Location = New System.Drawing.Point(169, 67)
        Me.tbGARVIDEX6_LFECCutEnable_1_2.Name = "tbGARVIDEX6_LFECCutEnable_1_2"
        Me.tbGARVIDEX6_LFECCutEnable_1_2.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_LFECCutEnable_1_2.TabIndex = 47
        Me.tbGARVIDEX6_LFECCutEnable_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_LFECCutDisable_1_2
        '
        Me.tbGARVIDEX6_LFECCutDisable_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_LFECCutDisable_1_2.Location = New System.Drawing.Point(169, 41)
        Me.tbGARVIDEX6_LFECCutDisable_1_2.Name = "tbGARVIDEX6_LFECCutDisable_1_2"
        Me.tbGARVIDEX6_LFECCutDisable_1_2.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_LFECCutDisable_1_2.TabIndex = 46
        Me.tbGARVIDEX6_LFECCutDisable_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_lfecOn4
        '
        Me.tbGARVIDEX6_lfecOn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_lfecOn4.Location = New System.Drawing.Point(169, 379)
        Me.tbGARVIDEX6_lfecOn4.Name = "tbGARVIDEX6_lfecOn4"
        Me.tbGARVIDEX6_lfecOn4.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_lfecOn4.TabIndex = 59
        Me.tbGARVIDEX6_lfecOn4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_lfecOn3
        '
        Me.tbGARVIDEX6_lfecOn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_lfecOn3.Location = New System.Drawing.Point(169, 353)
        Me.tbGARVIDEX6_lfecOn3.Name = "tbGARVIDEX6_lfecOn3"
        Me.tbGARVIDEX6_lfecOn3.Size = New System.Drawing.Size(88, 20)
        Me.tbGARVIDEX6_lfecOn3.TabIndex = 58
        Me.tbGARVIDEX6_lfecOn3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGARVIDEX6_lfecOn2
        '
        Me.tbGARVIDEX6_lfecOn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGARVIDEX6_lfecOn2.Location = New System.Drawing.Point(169, 327)
        Me.tbGARVIDEX6_lfecOn2.Name = "tbGARVIDEX6_lfecOn2"
    End Sub

End Class
