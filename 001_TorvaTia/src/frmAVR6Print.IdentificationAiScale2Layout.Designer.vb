Partial Class frmAVR6Print
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()


        '
        'gbIdentification
        '
        Me.gbIdentification.Controls.Add(Me.Label65)
        Me.gbIdentification.Controls.Add(Me.Label66)
        Me.gbIdentification.Controls.Add(Me.Label68)
        Me.gbIdentification.Controls.Add(Me.Label684)
        Me.gbIdentification.Controls.Add(Me.Label685)
        Me.gbIdentification.Controls.Add(Me.Label759)
        Me.gbIdentification.Controls.Add(Me.Label762)
        Me.gbIdentification.Controls.Add(Me.Label814)
        Me.gbIdentification.Controls.Add(Me.tbAVC6_ElecSerialNumber)
        Me.gbIdentification.Controls.Add(Me.tbAVC6_BACnetDeviceId)
        Me.gbIdentification.Controls.Add(Me.tbAVC6_DevMfrDate)
        Me.gbIdentification.Controls.Add(Me.tbAVC6_DevTagString)
        Me.gbIdentification.Controls.Add(Me.tbAVC6_cavSetName4)
        Me.gbIdentification.Controls.Add(Me.tbAVC6_cavSetName3)
        Me.gbIdentification.Controls.Add(Me.tbAVC6_cavSetName2)
        Me.gbIdentification.Controls.Add(Me.tbAVC6_cavSetName1)
        Me.gbIdentification.Controls.Add(Me.tbAVC6_macAddress)
        Me.gbIdentification.Controls.Add(Me.tbAVC6_CpuType)
        Me.gbIdentification.Controls.Add(Me.tbAVC6_CpuIdNumber)
        Me.gbIdentification.Controls.Add(Me.tbAVC6_DisplayVersion)
        Me.gbIdentification.Controls.Add(Me.tbAVC6_CompileDate)
        Me.gbIdentification.Controls.Add(Me.tbAVC6_TransmitterVersion)
        Me.gbIdentification.Controls.Add(Me.Label815)
        Me.gbIdentification.Controls.Add(Me.Label816)
        Me.gbIdentification.Controls.Add(Me.Label817)
        Me.gbIdentification.Controls.Add(Me.Label818)
        Me.gbIdentification.Controls.Add(Me.Label819)
        Me.gbIdentification.Controls.Add(Me.Label820)
        Me.gbIdentification.Controls.Add(Me.Label821)
        Me.gbIdentification.Controls.Add(Me.Label822)
        Me.gbIdentification.Controls.Add(Me.Label823)
        Me.gbIdentification.Controls.Add(Me.Label825)
        Me.gbIdentification.Controls.Add(Me.Label827)
        Me.gbIdentification.Controls.Add(Me.Label828)
        Me.gbIdentification.Controls.Add(Me.Label829)
        Me.gbIdentification.Location = New System.Drawing.Point(125, 96)
        Me.gbIdentification.Name = "gbIdentification"
        Me.gbIdentification.Size = New System.Drawing.Size(543, 607)
        Me.gbIdentification.TabIndex = 4
        Me.gbIdentification.TabStop = False
        Me.gbIdentification.Text = "Device Identification"
        Me.gbIdentification.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.Window
        Me.Label21.Location = New System.Drawing.Point(95, 543)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(89, 13)
        Me.Label21.TabIndex = 141
        Me.Label21.Text = "BT Auto-Refresh:"
        '
        'tbAVC6_BTTagNumber
        '
        Me.tbAVC6_BTTagNumber.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_BTTagNumber.Location = New System.Drawing.Point(189, 436)
        Me.tbAVC6_BTTagNumber.Name = "tbAVC6_BTTagNumber"
        Me.tbAVC6_BTTagNumber.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_BTTagNumber.TabIndex = 126
        Me.tbAVC6_BTTagNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label826
        '
        Me.Label826.AutoSize = True
        Me.Label826.BackColor = System.Drawing.SystemColors.Window
        Me.Label826.Location = New System.Drawing.Point(107, 439)
        Me.Label826.Name = "Label826"
        Me.Label826.Size = New System.Drawing.Size(77, 13)
        Me.Label826.TabIndex = 124
        Me.Label826.Text = "BT Tag Name:"
        '
        'tbAVC6_bleEnabled
        '
        Me.tbAVC6_bleEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_bleEnabled.Location = New System.Drawing.Point(189, 462)
        Me.tbAVC6_bleEnabled.Name = "tbAVC6_bleEnabled"
        Me.tbAVC6_bleEnabled.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_bleEnabled.TabIndex = 127
        Me.tbAVC6_bleEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_bleConfigured
        '
        Me.tbAVC6_bleConfigured.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_bleConfigured.Location = New System.Drawing.Point(189, 488)
        Me.tbAVC6_bleConfigured.Name = "tbAVC6_bleConfigured"
        Me.tbAVC6_bleConfigured.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_bleConfigured.TabIndex = 128
        Me.tbAVC6_bleConfigured.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.Window
        Me.Label22.Location = New System.Drawing.Point(76, 517)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(108, 13)
        Me.Label22.TabIndex = 140
        Me.Label22.Text = "BT Request Timeout:"
        '
        'tbAVC6_bleRequestsTimeout
        '
        Me.tbAVC6_bleRequestsTimeout.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_bleRequestsTimeout.Location = New System.Drawing.Point(189, 514)
        Me.tbAVC6_bleRequestsTimeout.Name = "tbAVC6_bleRequestsTimeout"
        Me.tbAVC6_bleRequestsTimeout.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_bleRequestsTimeout.TabIndex = 129
        Me.tbAVC6_bleRequestsTimeout.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label830
        '
        Me.Label830.AutoSize = True
        Me.Label830.BackColor = System.Drawing.SystemColors.Window
        Me.Label830.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label830.Location = New System.Drawing.Point(361, 543)
        Me.Label830.Name = "Label830"
        Me.Label830.Size = New System.Drawing.Size(132, 13)
        Me.Label830.TabIndex = 136
        Me.Label830.Text = "(BT Auto Refresh Time [s])"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.SystemColors.Window
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(361, 569)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(69, 13)
        Me.Label67.TabIndex = 137
        Me.Label67.Text = "(AccuNet ID)"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.SystemColors.Window
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(361, 439)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(80, 13)
        Me.Label72.TabIndex = 131
        Me.Label72.Text = "(BT Tag Name)"
        '
        'tbAVC6_AccuNetId
        '
        Me.tbAVC6_AccuNetId.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_AccuNetId.Location = New System.Drawing.Point(189, 566)
        Me.tbAVC6_AccuNetId.Name = "tbAVC6_AccuNetId"
        Me.tbAVC6_AccuNetId.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_AccuNetId.TabIndex = 130
        Me.tbAVC6_AccuNetId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label824
        '
        Me.Label824.AutoSize = True
        Me.Label824.BackColor = System.Drawing.SystemColors.Window
        Me.Label824.Location = New System.Drawing.Point(108, 569)
        Me.Label824.Name = "Label824"
        Me.Label824.Size = New System.Drawing.Size(76, 13)
        Me.Label824.TabIndex = 125
        Me.Label824.Text = "AimAccunetId:"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.SystemColors.Window
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(360, 465)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(92, 13)
        Me.Label71.TabIndex = 132
        Me.Label71.Text = "(BT Enabled Flag)"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.Window
        Me.Label23.Location = New System.Drawing.Point(106, 491)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(78, 13)
        Me.Label23.TabIndex = 139
        Me.Label23.Text = "BT Configured:"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.SystemColors.Window
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(361, 491)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(104, 13)
        Me.Label70.TabIndex = 133
        Me.Label70.Text = "(BT Configured Flag)"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.SystemColors.Window
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(361, 517)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(130, 13)
        Me.Label69.TabIndex = 134
        Me.Label69.Text = "(BT Requests Timeout [s])"
        '
        'tbAVC6_resetBluetoothTimeout
        '
        Me.tbAVC6_resetBluetoothTimeout.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_resetBluetoothTimeout.Location = New System.Drawing.Point(189, 540)
        Me.tbAVC6_resetBluetoothTimeout.Name = "tbAVC6_resetBluetoothTimeout"
        Me.tbAVC6_resetBluetoothTimeout.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_resetBluetoothTimeout.TabIndex = 135
        Me.tbAVC6_resetBluetoothTimeout.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.SystemColors.Window
        Me.Label24.Location = New System.Drawing.Point(118, 465)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(66, 13)
        Me.Label24.TabIndex = 138
        Me.Label24.Text = "BT Enabled:"
        '
        'tbAVC6_ModelOptions
        '
        Me.tbAVC6_ModelOptions.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_ModelOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_ModelOptions.Location = New System.Drawing.Point(300, 305)
        Me.tbAVC6_ModelOptions.Name = "tbAVC6_ModelOptions"
        Me.tbAVC6_ModelOptions.Size = New System.Drawing.Size(54, 20)
        Me.tbAVC6_ModelOptions.TabIndex = 122
        '
        'cbAVC6_actuatorType
        '
        Me.cbAVC6_actuatorType.BackColor = System.Drawing.SystemColors.Window
        Me.cbAVC6_actuatorType.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cbAVC6_actuatorType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAVC6_actuatorType.FormattingEnabled = True
        Me.cbAVC6_actuatorType.Items.AddRange(New Object() {"03", "05", "07"})
        Me.cbAVC6_actuatorType.Location = New System.Drawing.Point(250, 305)
        Me.cbAVC6_actuatorType.Name = "cbAVC6_actuatorType"
        Me.cbAVC6_actuatorType.Size = New System.Drawing.Size(42, 21)
        Me.cbAVC6_actuatorType.TabIndex = 121
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.SystemColors.Window
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(360, 308)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(82, 13)
        Me.Label32.TabIndex = 120
        Me.Label32.Text = "(Model Number)"
        '
        'tbAVC6_DevModelString
        '
        Me.tbAVC6_DevModelString.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_DevModelString.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAVC6_DevModelString.Location = New System.Drawing.Point(189, 305)
        Me.tbAVC6_DevModelString.Name = "tbAVC6_DevModelString"
        Me.tbAVC6_DevModelString.Size = New System.Drawing.Size(55, 20)
        Me.tbAVC6_DevModelString.TabIndex = 118
        Me.tbAVC6_DevModelString.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1580
        '
        Me.Label1580.BackColor = System.Drawing.SystemColors.Window
        Me.Label1580.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1580.Location = New System.Drawing.Point(291, 308)
        Me.Label1580.Name = "Label1580"
        Me.Label1580.Size = New System.Drawing.Size(10, 13)
        Me.Label1580.TabIndex = 119
        Me.Label1580.Text = "-"
        '
        'Label1581
        '
        Me.Label1581.BackColor = System.Drawing.SystemColors.Window
        Me.Label1581.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1581.Location = New System.Drawing.Point(242, 308)
        Me.Label1581.Name = "Label1581"
        Me.Label1581.Size = New System.Drawing.Size(10, 13)
        Me.Label1581.TabIndex = 123
        Me.Label1581.Text = "-"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.SystemColors.Window
        Me.Label25.Location = New System.Drawing.Point(102, 74)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(82, 13)
        Me.Label25.TabIndex = 117
        Me.Label25.Text = "Display Version:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.SystemColors.Window
        Me.Label26.Location = New System.Drawing.Point(106, 48)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(78, 13)
        Me.Label26.TabIndex = 116
        Me.Label26.Text = "Firmware Date:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.SystemColors.Window
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(361, 413)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(142, 13)
        Me.Label27.TabIndex = 115
        Me.Label27.Text = "(Number of Active Channels)"
        '
        'tbAVC6_ActiveChannels
        '
        Me.tbAVC6_ActiveChannels.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_ActiveChannels.Location = New System.Drawing.Point(189, 410)
        Me.tbAVC6_ActiveChannels.Name = "tbAVC6_ActiveChannels"
        Me.tbAVC6_ActiveChannels.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_ActiveChannels.TabIndex = 114
        Me.tbAVC6_ActiveChannels.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.SystemColors.Window
        Me.Label28.Location = New System.Drawing.Point(97, 413)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(87, 13)
        Me.Label28.TabIndex = 113
        Me.Label28.Text = "Active Channels:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.SystemColors.Window
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(361, 387)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(116, 13)
        Me.Label29.TabIndex = 112
        Me.Label29.Text = "(Device Serial Number)"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.SystemColors.Window
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(361, 361)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(100, 13)
        Me.Label30.TabIndex = 111
        Me.Label30.Text = "(BACnet Device ID)"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.SystemColors.Window
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(361, 335)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(133, 13)
        Me.Label31.TabIndex = 110
        Me.Label31.Text = "(Date of Mfr [since epoch])"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.SystemColors.Window
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(361, 282)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(120, 13)
        Me.Label48.TabIndex = 109
        Me.Label48.Text = "(User Configured Name)"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.SystemColors.Window
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(361, 256)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(74, 13)
        Me.Label62.TabIndex = 108
        Me.Label62.Text = "(CAV 3 Name)"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.SystemColors.Window
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(361, 230)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(74, 13)
        Me.Label63.TabIndex = 107
        Me.Label63.Text = "(CAV 2 Name)"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.SystemColors.Window
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(361, 204)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(74, 13)
        Me.Label65.TabIndex = 106
        Me.Label65.Text = "(CAV 1 Name)"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.SystemColors.Window
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(360, 178)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(74, 13)
        Me.Label66.TabIndex = 105
        Me.Label66.Text = "(CAV 0 Name)"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.SystemColors.Window
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(360, 152)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(113, 13)
        Me.Label68.TabIndex = 104
        Me.Label68.Text = "(MAC Address [1-127])"
        '
        'Label684
        '
        Me.Label684.AutoSize = True
        Me.Label684.BackColor = System.Drawing.SystemColors.Window
        Me.Label684.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label684.Location = New System.Drawing.Point(361, 126)
        Me.Label684.Name = "Label684"
        Me.Label684.Size = New System.Drawing.Size(62, 13)
        Me.Label684.TabIndex = 103
        Me.Label684.Text = "(CPU Type)"
        '
        'Label685
        '
        Me.Label685.AutoSize = True
        Me.Label685.BackColor = System.Drawing.SystemColors.Window
        Me.Label685.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label685.Location = New System.Drawing.Point(361, 100)
        Me.Label685.Name = "Label685"
        Me.Label685.Size = New System.Drawing.Size(49, 13)
        Me.Label685.TabIndex = 102
        Me.Label685.Text = "(CPU ID)"
        '
        'Label759
        '
        Me.Label759.AutoSize = True
        Me.Label759.BackColor = System.Drawing.SystemColors.Window
        Me.Label759.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label759.Location = New System.Drawing.Point(361, 74)
        Me.Label759.Name = "Label759"
        Me.Label759.Size = New System.Drawing.Size(85, 13)
        Me.Label759.TabIndex = 101
        Me.Label759.Text = "(Display Version)"
        '
        'Label762
        '
        Me.Label762.AutoSize = True
        Me.Label762.BackColor = System.Drawing.SystemColors.Window
        Me.Label762.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label762.Location = New System.Drawing.Point(361, 48)
        Me.Label762.Name = "Label762"
        Me.Label762.Size = New System.Drawing.Size(119, 13)
        Me.Label762.TabIndex = 100
        Me.Label762.Text = "(Firmware Version Time)"
        '
        'Label814
        '
        Me.Label814.AutoSize = True
        Me.Label814.BackColor = System.Drawing.SystemColors.Window
        Me.Label814.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label814.Location = New System.Drawing.Point(360, 22)
        Me.Label814.Name = "Label814"
        Me.Label814.Size = New System.Drawing.Size(140, 13)
        Me.Label814.TabIndex = 99
        Me.Label814.Text = "(Firmware Version and Date)"
        '
        'tbAVC6_ElecSerialNumber
        '
        Me.tbAVC6_ElecSerialNumber.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_ElecSerialNumber.Location = New System.Drawing.Point(189, 384)
        Me.tbAVC6_ElecSerialNumber.Name = "tbAVC6_ElecSerialNumber"
        Me.tbAVC6_ElecSerialNumber.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_ElecSerialNumber.TabIndex = 98
        Me.tbAVC6_ElecSerialNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_BACnetDeviceId
        '
        Me.tbAVC6_BACnetDeviceId.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_BACnetDeviceId.Location = New System.Drawing.Point(189, 358)
        Me.tbAVC6_BACnetDeviceId.Name = "tbAVC6_BACnetDeviceId"
        Me.tbAVC6_BACnetDeviceId.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_BACnetDeviceId.TabIndex = 97
        Me.tbAVC6_BACnetDeviceId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_DevMfrDate
        '
        Me.tbAVC6_DevMfrDate.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_DevMfrDate.Location = New System.Drawing.Point(189, 332)
        Me.tbAVC6_DevMfrDate.Name = "tbAVC6_DevMfrDate"
        Me.tbAVC6_DevMfrDate.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_DevMfrDate.TabIndex = 96
        Me.tbAVC6_DevMfrDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_DevTagString
        '
        Me.tbAVC6_DevTagString.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_DevTagString.Location = New System.Drawing.Point(189, 279)
        Me.tbAVC6_DevTagString.Name = "tbAVC6_DevTagString"
        Me.tbAVC6_DevTagString.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_DevTagString.TabIndex = 95
        Me.tbAVC6_DevTagString.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_cavSetName4
        '
        Me.tbAVC6_cavSetName4.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_cavSetName4.Location = New System.Drawing.Point(189, 253)
        Me.tbAVC6_cavSetName4.Name = "tbAVC6_cavSetName4"
        Me.tbAVC6_cavSetName4.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_cavSetName4.TabIndex = 94
        Me.tbAVC6_cavSetName4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_cavSetName3
        '
        Me.tbAVC6_cavSetName3.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_cavSetName3.Location = New System.Drawing.Point(189, 227)
        Me.tbAVC6_cavSetName3.Name = "tbAVC6_cavSetName3"
        Me.tbAVC6_cavSetName3.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_cavSetName3.TabIndex = 93
        Me.tbAVC6_cavSetName3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_cavSetName2
        '
        Me.tbAVC6_cavSetName2.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_cavSetName2.Location = New System.Drawing.Point(189, 201)
        Me.tbAVC6_cavSetName2.Name = "tbAVC6_cavSetName2"
        Me.tbAVC6_cavSetName2.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_cavSetName2.TabIndex = 92
        Me.tbAVC6_cavSetName2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_cavSetName1
        '
        Me.tbAVC6_cavSetName1.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_cavSetName1.Location = New System.Drawing.Point(189, 175)
        Me.tbAVC6_cavSetName1.Name = "tbAVC6_cavSetName1"
        Me.tbAVC6_cavSetName1.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_cavSetName1.TabIndex = 91
        Me.tbAVC6_cavSetName1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_macAddress
        '
        Me.tbAVC6_macAddress.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_macAddress.Location = New System.Drawing.Point(189, 149)
        Me.tbAVC6_macAddress.Name = "tbAVC6_macAddress"
        Me.tbAVC6_macAddress.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_macAddress.TabIndex = 90
        Me.tbAVC6_macAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_CpuType
        '
        Me.tbAVC6_CpuType.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_CpuType.Location = New System.Drawing.Point(189, 123)
        Me.tbAVC6_CpuType.Name = "tbAVC6_CpuType"
        Me.tbAVC6_CpuType.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_CpuType.TabIndex = 89
        Me.tbAVC6_CpuType.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_CpuIdNumber
        '
        Me.tbAVC6_CpuIdNumber.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_CpuIdNumber.Location = New System.Drawing.Point(189, 97)
        Me.tbAVC6_CpuIdNumber.Name = "tbAVC6_CpuIdNumber"
        Me.tbAVC6_CpuIdNumber.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_CpuIdNumber.TabIndex = 88
        Me.tbAVC6_CpuIdNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_DisplayVersion
        '
        Me.tbAVC6_DisplayVersion.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_DisplayVersion.Location = New System.Drawing.Point(189, 71)
        Me.tbAVC6_DisplayVersion.Name = "tbAVC6_DisplayVersion"
        Me.tbAVC6_DisplayVersion.ReadOnly = True
        Me.tbAVC6_DisplayVersion.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_DisplayVersion.TabIndex = 87
        Me.tbAVC6_DisplayVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_CompileDate
        '
        Me.tbAVC6_CompileDate.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_CompileDate.Location = New System.Drawing.Point(189, 45)
        Me.tbAVC6_CompileDate.Name = "tbAVC6_CompileDate"
        Me.tbAVC6_CompileDate.ReadOnly = True
        Me.tbAVC6_CompileDate.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_CompileDate.TabIndex = 86
        Me.tbAVC6_CompileDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_TransmitterVersion
        '
        Me.tbAVC6_TransmitterVersion.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_TransmitterVersion.Location = New System.Drawing.Point(189, 19)
        Me.tbAVC6_TransmitterVersion.Name = "tbAVC6_TransmitterVersion"
        Me.tbAVC6_TransmitterVersion.ReadOnly = True
        Me.tbAVC6_TransmitterVersion.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_TransmitterVersion.TabIndex = 85
        Me.tbAVC6_TransmitterVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label815
        '
        Me.Label815.AutoSize = True
        Me.Label815.BackColor = System.Drawing.SystemColors.Window
        Me.Label815.Location = New System.Drawing.Point(108, 387)
        Me.Label815.Name = "Label815"
        Me.Label815.Size = New System.Drawing.Size(76, 13)
        Me.Label815.TabIndex = 84
        Me.Label815.Text = "Serial Number:"
        '
        'Label816
        '
        Me.Label816.AutoSize = True
        Me.Label816.BackColor = System.Drawing.SystemColors.Window
        Me.Label816.Location = New System.Drawing.Point(124, 361)
        Me.Label816.Name = "Label816"
        Me.Label816.Size = New System.Drawing.Size(60, 13)
        Me.Label816.TabIndex = 83
        Me.Label816.Text = "BACnet ID:"
        '
        'Label817
        '
        Me.Label817.AutoSize = True
        Me.Label817.BackColor = System.Drawing.SystemColors.Window
        Me.Label817.Location = New System.Drawing.Point(125, 335)
        Me.Label817.Name = "Label817"
        Me.Label817.Size = New System.Drawing.Size(59, 13)
        Me.Label817.TabIndex = 82
        Me.Label817.Text = "MFR Date:"
        '
        'Label818
        '
        Me.Label818.AutoSize = True
        Me.Label818.BackColor = System.Drawing.SystemColors.Window
        Me.Label818.Location = New System.Drawing.Point(145, 308)
        Me.Label818.Name = "Label818"
        Me.Label818.Size = New System.Drawing.Size(39, 13)
        Me.Label818.TabIndex = 81
        Me.Label818.Text = "Model:"
        '
        'Label819
        '
        Me.Label819.AutoSize = True
        Me.Label819.BackColor = System.Drawing.SystemColors.Window
        Me.Label819.Location = New System.Drawing.Point(118, 282)
        Me.Label819.Name = "Label819"
        Me.Label819.Size = New System.Drawing.Size(66, 13)
        Me.Label819.TabIndex = 80
        Me.Label819.Text = "Device Tag:"
        '
        'Label820
        '
        Me.Label820.AutoSize = True
        Me.Label820.BackColor = System.Drawing.SystemColors.Window
        Me.Label820.Location = New System.Drawing.Point(103, 256)
        Me.Label820.Name = "Label820"
        Me.Label820.Size = New System.Drawing.Size(81, 13)
        Me.Label820.TabIndex = 79
        Me.Label820.Text = "cavSetName=3"
        '
        'Label821
        '
        Me.Label821.AutoSize = True
        Me.Label821.BackColor = System.Drawing.SystemColors.Window
        Me.Label821.Location = New System.Drawing.Point(103, 230)
        Me.Label821.Name = "Label821"
        Me.Label821.Size = New System.Drawing.Size(81, 13)
        Me.Label821.TabIndex = 78
        Me.Label821.Text = "cavSetName=2"
        '
        'Label822
        '
        Me.Label822.AutoSize = True
        Me.Label822.BackColor = System.Drawing.SystemColors.Window
        Me.Label822.Location = New System.Drawing.Point(103, 204)
        Me.Label822.Name = "Label822"
        Me.Label822.Size = New System.Drawing.Size(81, 13)
        Me.Label822.TabIndex = 77
        Me.Label822.Text = "cavSetName=1"
        '
        'Label823
        '
        Me.Label823.AutoSize = True
        Me.Label823.BackColor = System.Drawing.SystemColors.Window
        Me.Label823.Location = New System.Drawing.Point(103, 178)
        Me.Label823.Name = "Label823"
        Me.Label823.Size = New System.Drawing.Size(81, 13)
        Me.Label823.TabIndex = 76
        Me.Label823.Text = "cavSetName=0"
        '
        'Label825
        '
        Me.Label825.AutoSize = True
        Me.Label825.BackColor = System.Drawing.SystemColors.Window
        Me.Label825.Location = New System.Drawing.Point(110, 152)
        Me.Label825.Name = "Label825"
        Me.Label825.Size = New System.Drawing.Size(74, 13)
        Me.Label825.TabIndex = 75
        Me.Label825.Text = "MAC Address:"
        '
        'Label827
        '
        Me.Label827.AutoSize = True
        Me.Label827.BackColor = System.Drawing.SystemColors.Window
        Me.Label827.Location = New System.Drawing.Point(125, 126)
        Me.Label827.Name = "Label827"
        Me.Label827.Size = New System.Drawing.Size(59, 13)
        Me.Label827.TabIndex = 74
        Me.Label827.Text = "CPU Type:"
        '
        'Label828
        '
        Me.Label828.AutoSize = True
        Me.Label828.BackColor = System.Drawing.SystemColors.Window
        Me.Label828.Location = New System.Drawing.Point(138, 100)
        Me.Label828.Name = "Label828"
        Me.Label828.Size = New System.Drawing.Size(46, 13)
        Me.Label828.TabIndex = 73
        Me.Label828.Text = "CPU ID:"
        '
        'Label829
        '
        Me.Label829.AutoSize = True
        Me.Label829.BackColor = System.Drawing.SystemColors.Window
        Me.Label829.Location = New System.Drawing.Point(94, 22)
        Me.Label829.Name = "Label829"
        Me.Label829.Size = New System.Drawing.Size(90, 13)
        Me.Label829.TabIndex = 72
        Me.Label829.Text = "Firmware Version:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(559, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(360, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Label2"
        Me.Label2.Visible = False
        '
        'gbAiScale2
        '
        Me.gbAiScale2.BackColor = System.Drawing.SystemColors.Window
        Me.gbAiScale2.Controls.Add(Me.Label865)
        Me.gbAiScale2.Controls.Add(Me.tbAVC6_aiScale2_Vref)
        Me.gbAiScale2.Controls.Add(Me.Label866)
        Me.gbAiScale2.Controls.Add(Me.Label867)
        Me.gbAiScale2.Controls.Add(Me.tbAVC6_aiScale2_PrimaryCal2y)
        Me.gbAiScale2.Controls.Add(Me.Label868)
        Me.gbAiScale2.Controls.Add(Me.Label869)
        Me.gbAiScale2.Controls.Add(Me.Label870)
        Me.gbAiScale2.Controls.Add(Me.Label871)
        Me.gbAiScale2.Controls.Add(Me.Label872)
        Me.gbAiScale2.Controls.Add(Me.Label873)
        Me.gbAiScale2.Controls.Add(Me.Label874)
        Me.gbAiScale2.Controls.Add(Me.Label875)
        Me.gbAiScale2.Controls.Add(Me.Label876)
        Me.gbAiScale2.Controls.Add(Me.Label877)
        Me.gbAiScale2.Controls.Add(Me.Label878)
        Me.gbAiScale2.Controls.Add(Me.Label879)
        Me.gbAiScale2.Controls.Add(Me.Label880)
        Me.gbAiScale2.Controls.Add(Me.Label881)
        Me.gbAiScale2.Controls.Add(Me.Label882)
        Me.gbAiScale2.Controls.Add(Me.Label883)
        Me.gbAiScale2.Controls.Add(Me.tbAVC6_aiScale2_MaxInput)
        Me.gbAiScale2.Controls.Add(Me.tbAVC6_aiScale2_MinInput)
        Me.gbAiScale2.Controls.Add(Me.tbAVC6_aiScale2_SecondaryCal2y)
        Me.gbAiScale2.Controls.Add(Me.tbAVC6_aiScale2_SecondaryCal2x)
        Me.gbAiScale2.Controls.Add(Me.tbAVC6_aiScale2_SecondaryCal1y)
        Me.gbAiScale2.Controls.Add(Me.tbAVC6_aiScale2_TypeP4)
        Me.gbAiScale2.Controls.Add(Me.tbAVC6_aiScale2_TypeP3)
        Me.gbAiScale2.Controls.Add(Me.tbAVC6_aiScale2_TypeP2)
        Me.gbAiScale2.Controls.Add(Me.tbAVC6_aiScale2_TypeP1)
        Me.gbAiScale2.Controls.Add(Me.tbAVC6_aiScale2_Type)
        Me.gbAiScale2.Controls.Add(Me.tbAVC6_aiScale2_PrimaryCal2x)
        Me.gbAiScale2.Controls.Add(Me.tbAVC6_aiScale2_PrimaryCal1y)
        Me.gbAiScale2.Controls.Add(Me.tbAVC6_aiScale2_PrimaryCal1x)
        Me.gbAiScale2.Controls.Add(Me.tbAVC6_aiScale2_FullScaleInput)
        Me.gbAiScale2.Controls.Add(Me.tbAVC6_aiScale2_SecondaryCal1x)
        Me.gbAiScale2.Controls.Add(Me.Label884)
        Me.gbAiScale2.Controls.Add(Me.Label885)
        Me.gbAiScale2.Controls.Add(Me.Label886)
        Me.gbAiScale2.Controls.Add(Me.Label887)
        Me.gbAiScale2.Controls.Add(Me.Label888)
        Me.gbAiScale2.Controls.Add(Me.Label889)
        Me.gbAiScale2.Controls.Add(Me.Label890)
        Me.gbAiScale2.Controls.Add(Me.Label891)
        Me.gbAiScale2.Controls.Add(Me.Label892)
        Me.gbAiScale2.Controls.Add(Me.Label893)
        Me.gbAiScale2.Controls.Add(Me.Label894)
        Me.gbAiScale2.Controls.Add(Me.Label895)
        Me.gbAiScale2.Controls.Add(Me.Label896)
        Me.gbAiScale2.Controls.Add(Me.Label897)
        Me.gbAiScale2.Controls.Add(Me.Label898)
        Me.gbAiScale2.Location = New System.Drawing.Point(125, 96)
        Me.gbAiScale2.Name = "gbAiScale2"
        Me.gbAiScale2.Size = New System.Drawing.Size(543, 476)
        Me.gbAiScale2.TabIndex = 4
        Me.gbAiScale2.TabStop = False
        Me.gbAiScale2.Text = "Analog Input 2 Scale"
        Me.gbAiScale2.Visible = False
        '
        'Label865
        '
        Me.Label865.AutoSize = True
        Me.Label865.BackColor = System.Drawing.SystemColors.Window
        Me.Label865.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label865.Location = New System.Drawing.Point(317, 48)
        Me.Label865.Name = "Label865"
        Me.Label865.Size = New System.Drawing.Size(104, 13)
        Me.Label865.TabIndex = 180
        Me.Label865.Text = "(Analog Input VREF)"
        '
        'tbAVC6_aiScale2_Vref
        '
        Me.tbAVC6_aiScale2_Vref.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_aiScale2_Vref.Location = New System.Drawing.Point(199, 45)
        Me.tbAVC6_aiScale2_Vref.Name = "tbAVC6_aiScale2_Vref"
        Me.tbAVC6_aiScale2_Vref.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale2_Vref.TabIndex = 179
        Me.tbAVC6_aiScale2_Vref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label866
        '
        Me.Label866.AutoSize = True
        Me.Label866.BackColor = System.Drawing.SystemColors.Window
        Me.Label866.Location = New System.Drawing.Point(152, 48)
        Me.Label866.Name = "Label866"
        Me.Label866.Size = New System.Drawing.Size(38, 13)
        Me.Label866.TabIndex = 178
        Me.Label866.Text = "VREF:"
        '
        'Label867
        '
        Me.Label867.AutoSize = True
        Me.Label867.BackColor = System.Drawing.SystemColors.Window
        Me.Label867.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label867.Location = New System.Drawing.Point(317, 155)
        Me.Label867.Name = "Label867"
        Me.Label867.Size = New System.Drawing.Size(153, 13)
        Me.Label867.TabIndex = 177
        Me.Label867.Text = "(Primary Point 2 - Y Coordinate)"
        '
        'tbAVC6_aiScale2_PrimaryCal2y
        '
        Me.tbAVC6_aiScale2_PrimaryCal2y.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_aiScale2_PrimaryCal2y.Location = New System.Drawing.Point(199, 149)
        Me.tbAVC6_aiScale2_PrimaryCal2y.Name = "tbAVC6_aiScale2_PrimaryCal2y"
        Me.tbAVC6_aiScale2_PrimaryCal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aiScale2_PrimaryCal2y.TabIndex = 176
        Me.tbAVC6_aiScale2_PrimaryCal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label868
        '
        Me.Label868.AutoSize = True
        Me.Label868.BackColor = System.Drawing.SystemColors.Window
        Me.Label868.Location = New System.Drawing.Point(56, 150)
        Me.Label868.Name = "Label868"
        Me.Label868.Size = New System.Drawing.Size(137, 13)
        Me.Label868.TabIndex = 175
        Me.Label868.Text = "Primary Calibration Point 2y:"
        '
        'Label869
        '
        Me.Label869.AutoSize = True
        Me.Label869.BackColor = System.Drawing.SystemColors.Window
        Me.Label869.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label869.Location = New System.Drawing.Point(317, 441)
        Me.Label869.Name = "Label869"
        Me.Label869.Size = New System.Drawing.Size(206, 13)
        Me.Label869.TabIndex = 174
        Me.Label869.Text = "(Max. Input on the Analog Input 2 channel)"
        '
        'Label870
        '
        Me.Label870.AutoSize = True
        Me.Label870.BackColor = System.Drawing.SystemColors.Window
        Me.Label870.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label870.Location = New System.Drawing.Point(317, 415)
        Me.Label870.Name = "Label870"
        Me.Label870.Size = New System.Drawing.Size(206, 13)
        Me.Label870.TabIndex = 173
        Me.Label870.Text = "(Min. Input on the Analog Input 2 channel)"
        '
        'Label871
        '
        Me.Label871.AutoSize = True
        Me.Label871.BackColor = System.Drawing.SystemColors.Window
        Me.Label871.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label871.Location = New System.Drawing.Point(317, 389)
        Me.Label871.Name = "Label871"
        Me.Label871.Size = New System.Drawing.Size(170, 13)
        Me.Label871.TabIndex = 172
        Me.Label871.Text = "(Secondary Point 2 - Y Coordinate)"
        '
        'Label872
        '
        Me.Label872.AutoSize = True
        Me.Label872.BackColor = System.Drawing.SystemColors.Window
        Me.Label872.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label872.Location = New System.Drawing.Point(317, 363)
        Me.Label872.Name = "Label872"
        Me.Label872.Size = New System.Drawing.Size(170, 13)
        Me.Label872.TabIndex = 171
        Me.Label872.Text = "(Secondary Point 2 - X Coordinate)"
        '
        'Label873
        '
        Me.Label873.AutoSize = True
        Me.Label873.BackColor = System.Drawing.SystemColors.Window
        Me.Label873.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label873.Location = New System.Drawing.Point(317, 337)
        Me.Label873.Name = "Label873"
        Me.Label873.Size = New System.Drawing.Size(170, 13)
        Me.Label873.TabIndex = 170
        Me.Label873.Text = "(Secondary Point 1 - Y Coordinate)"
        '
        'Label874
        '
        Me.Label874.AutoSize = True
        Me.Label874.BackColor = System.Drawing.SystemColors.Window
        Me.Label874.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label874.Location = New System.Drawing.Point(317, 285)
        Me.Label874.Name = "Label874"
        Me.Label874.Size = New System.Drawing.Size(166, 13)
        Me.Label874.TabIndex = 168
        Me.Label874.Text = "(Parameter 4 for the Analog Input)"
        '
        'Label875
        '
        Me.Label875.AutoSize = True
        Me.Label875.BackColor = System.Drawing.SystemColors.Window
        Me.Label875.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label875.Location = New System.Drawing.Point(317, 259)
        Me.Label875.Name = "Label875"
        Me.Label875.Size = New System.Drawing.Size(166, 13)
        Me.Label875.TabIndex = 167
        Me.Label875.Text = "(Parameter 3 for the Analog Input)"
        '
        'Label876
        '
        Me.Label876.AutoSize = True
        Me.Label876.BackColor = System.Drawing.SystemColors.Window
        Me.Label876.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label876.Location = New System.Drawing.Point(317, 233)
        Me.Label876.Name = "Label876"
        Me.Label876.Size = New System.Drawing.Size(166, 13)
        Me.Label876.TabIndex = 166
        Me.Label876.Text = "(Parameter 2 for the Analog Input)"
        '
        'Label877
        '
        Me.Label877.AutoSize = True
        Me.Label877.BackColor = System.Drawing.SystemColors.Window
        Me.Label877.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label877.Location = New System.Drawing.Point(317, 207)
        Me.Label877.Name = "Label877"
        Me.Label877.Size = New System.Drawing.Size(166, 13)
        Me.Label877.TabIndex = 165
        Me.Label877.Text = "(Parameter 1 for the Analog Input)"
        '
        'Label878
        '
        Me.Label878.AutoSize = True
        Me.Label878.BackColor = System.Drawing.SystemColors.Window
        Me.Label878.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label878.Location = New System.Drawing.Point(317, 181)
        Me.Label878.Name = "Label878"
        Me.Label878.Size = New System.Drawing.Size(197, 13)
        Me.Label878.TabIndex = 164
        Me.Label878.Text = "(Type of Input [Volts, Amps, Ohms, etc.])"
        '
        'Label879
        '
        Me.Label879.AutoSize = True
        Me.Label879.BackColor = System.Drawing.SystemColors.Window
        Me.Label879.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label879.Location = New System.Drawing.Point(317, 129)
        Me.Label879.Name = "Label879"
        Me.Label879.Size = New System.Drawing.Size(153, 13)
        Me.Label879.TabIndex = 163
        Me.Label879.Text = "(Primary Point 2 - X Coordinate)"
        '
        'Label880
        '
        Me.Label880.AutoSize = True
        Me.Label880.BackColor = System.Drawing.SystemColors.Window
        Me.Label880.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label880.Location = New System.Drawing.Point(317, 103)
        Me.Label880.Name = "Label880"
        Me.Label880.Size = New System.Drawing.Size(153, 13)
        Me.Label880.TabIndex = 162
        Me.Label880.Text = "(Primary Point 1 - Y Coordinate)"
        '
        'Label881
        '
        Me.Label881.AutoSize = True
        Me.Label881.BackColor = System.Drawing.SystemColors.Window
    End Sub
End Class
