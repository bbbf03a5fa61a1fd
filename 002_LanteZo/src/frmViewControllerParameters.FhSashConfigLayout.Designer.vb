Partial Class frmViewControllerParameters
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'lbl_vav2_cfg_setpoint
        '
        Me.lbl_vav2_cfg_setpoint.Location = New System.Drawing.Point(236, 135)
        Me.lbl_vav2_cfg_setpoint.Name = "lbl_vav2_cfg_setpoint"
        Me.lbl_vav2_cfg_setpoint.Size = New System.Drawing.Size(76, 23)
        Me.lbl_vav2_cfg_setpoint.TabIndex = 273
        Me.lbl_vav2_cfg_setpoint.Text = "x"
        Me.lbl_vav2_cfg_setpoint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label410
        '
        Label410.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label410.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label410.Location = New System.Drawing.Point(120, 112)
        Label410.Name = "Label410"
        Label410.Size = New System.Drawing.Size(116, 23)
        Label410.TabIndex = 272
        Label410.Text = "OPEN"
        Label410.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label411
        '
        Label411.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label411.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label411.Location = New System.Drawing.Point(4, 112)
        Label411.Name = "Label411"
        Label411.Size = New System.Drawing.Size(116, 23)
        Label411.TabIndex = 271
        Label411.Text = "CLOSE"
        Label411.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_vav1_Cfg_cfmMaxVol
        '
        Me.lbl_vav1_Cfg_cfmMaxVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_vav1_Cfg_cfmMaxVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_vav1_Cfg_cfmMaxVol.ForeColor = System.Drawing.Color.Blue
        Me.lbl_vav1_Cfg_cfmMaxVol.Location = New System.Drawing.Point(376, 112)
        Me.lbl_vav1_Cfg_cfmMaxVol.Name = "lbl_vav1_Cfg_cfmMaxVol"
        Me.lbl_vav1_Cfg_cfmMaxVol.Size = New System.Drawing.Size(68, 23)
        Me.lbl_vav1_Cfg_cfmMaxVol.TabIndex = 270
        Me.lbl_vav1_Cfg_cfmMaxVol.Text = "x"
        Me.lbl_vav1_Cfg_cfmMaxVol.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_vav1_Cfg_cfmMinVol
        '
        Me.lbl_vav1_Cfg_cfmMinVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_vav1_Cfg_cfmMinVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_vav1_Cfg_cfmMinVol.ForeColor = System.Drawing.Color.Blue
        Me.lbl_vav1_Cfg_cfmMinVol.Location = New System.Drawing.Point(312, 112)
        Me.lbl_vav1_Cfg_cfmMinVol.Name = "lbl_vav1_Cfg_cfmMinVol"
        Me.lbl_vav1_Cfg_cfmMinVol.Size = New System.Drawing.Size(65, 23)
        Me.lbl_vav1_Cfg_cfmMinVol.TabIndex = 269
        Me.lbl_vav1_Cfg_cfmMinVol.Text = "x"
        Me.lbl_vav1_Cfg_cfmMinVol.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_vav1_cfg_setpoint
        '
        Me.lbl_vav1_cfg_setpoint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_vav1_cfg_setpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_vav1_cfg_setpoint.ForeColor = System.Drawing.Color.Blue
        Me.lbl_vav1_cfg_setpoint.Location = New System.Drawing.Point(236, 112)
        Me.lbl_vav1_cfg_setpoint.Name = "lbl_vav1_cfg_setpoint"
        Me.lbl_vav1_cfg_setpoint.Size = New System.Drawing.Size(76, 23)
        Me.lbl_vav1_cfg_setpoint.TabIndex = 268
        Me.lbl_vav1_cfg_setpoint.Text = "x"
        Me.lbl_vav1_cfg_setpoint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label412
        '
        Label412.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label412.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label412.Location = New System.Drawing.Point(120, 89)
        Label412.Name = "Label412"
        Label412.Size = New System.Drawing.Size(116, 23)
        Label412.TabIndex = 267
        Label412.Text = "OPEN"
        Label412.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label413
        '
        Label413.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label413.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label413.Location = New System.Drawing.Point(4, 89)
        Label413.Name = "Label413"
        Label413.Size = New System.Drawing.Size(116, 23)
        Label413.TabIndex = 266
        Label413.Text = "OPEN"
        Label413.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_vav0_Cfg_cfmMaxVol
        '
        Me.lbl_vav0_Cfg_cfmMaxVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_vav0_Cfg_cfmMaxVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_vav0_Cfg_cfmMaxVol.ForeColor = System.Drawing.Color.Blue
        Me.lbl_vav0_Cfg_cfmMaxVol.Location = New System.Drawing.Point(376, 89)
        Me.lbl_vav0_Cfg_cfmMaxVol.Name = "lbl_vav0_Cfg_cfmMaxVol"
        Me.lbl_vav0_Cfg_cfmMaxVol.Size = New System.Drawing.Size(68, 23)
        Me.lbl_vav0_Cfg_cfmMaxVol.TabIndex = 265
        Me.lbl_vav0_Cfg_cfmMaxVol.Text = "x"
        Me.lbl_vav0_Cfg_cfmMaxVol.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_vav0_Cfg_cfmMinVol
        '
        Me.lbl_vav0_Cfg_cfmMinVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_vav0_Cfg_cfmMinVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_vav0_Cfg_cfmMinVol.ForeColor = System.Drawing.Color.Blue
        Me.lbl_vav0_Cfg_cfmMinVol.Location = New System.Drawing.Point(312, 89)
        Me.lbl_vav0_Cfg_cfmMinVol.Name = "lbl_vav0_Cfg_cfmMinVol"
        Me.lbl_vav0_Cfg_cfmMinVol.Size = New System.Drawing.Size(65, 23)
        Me.lbl_vav0_Cfg_cfmMinVol.TabIndex = 264
        Me.lbl_vav0_Cfg_cfmMinVol.Text = "x"
        Me.lbl_vav0_Cfg_cfmMinVol.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_vav0_cfg_setpoint
        '
        Me.lbl_vav0_cfg_setpoint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_vav0_cfg_setpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_vav0_cfg_setpoint.ForeColor = System.Drawing.Color.Blue
        Me.lbl_vav0_cfg_setpoint.Location = New System.Drawing.Point(236, 89)
        Me.lbl_vav0_cfg_setpoint.Name = "lbl_vav0_cfg_setpoint"
        Me.lbl_vav0_cfg_setpoint.Size = New System.Drawing.Size(76, 23)
        Me.lbl_vav0_cfg_setpoint.TabIndex = 263
        Me.lbl_vav0_cfg_setpoint.Text = "x"
        Me.lbl_vav0_cfg_setpoint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbldi1CfgLcdMessage
        '
        Me.lbldi1CfgLcdMessage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbldi1CfgLcdMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldi1CfgLcdMessage.ForeColor = System.Drawing.Color.Blue
        Me.lbldi1CfgLcdMessage.Location = New System.Drawing.Point(120, 66)
        Me.lbldi1CfgLcdMessage.Name = "lbldi1CfgLcdMessage"
        Me.lbldi1CfgLcdMessage.Size = New System.Drawing.Size(116, 23)
        Me.lbldi1CfgLcdMessage.TabIndex = 262
        Me.lbldi1CfgLcdMessage.Text = "x"
        Me.lbldi1CfgLcdMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbldi0CfgLcdMessage
        '
        Me.lbldi0CfgLcdMessage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbldi0CfgLcdMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldi0CfgLcdMessage.ForeColor = System.Drawing.Color.Blue
        Me.lbldi0CfgLcdMessage.Location = New System.Drawing.Point(4, 66)
        Me.lbldi0CfgLcdMessage.Name = "lbldi0CfgLcdMessage"
        Me.lbldi0CfgLcdMessage.Size = New System.Drawing.Size(116, 23)
        Me.lbldi0CfgLcdMessage.TabIndex = 261
        Me.lbldi0CfgLcdMessage.Text = "x"
        Me.lbldi0CfgLcdMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label414
        '
        Label414.AutoSize = True
        Label414.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label414.Location = New System.Drawing.Point(4, 0)
        Label414.Name = "Label414"
        Label414.Size = New System.Drawing.Size(227, 17)
        Label414.TabIndex = 242
        Label414.Text = "Control Setpoint Configuration"
        '
        'Label415
        '
        Label415.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label415.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label415.Location = New System.Drawing.Point(4, 22)
        Label415.Name = "Label415"
        Label415.Size = New System.Drawing.Size(232, 20)
        Label415.TabIndex = 151
        Label415.Text = "Digital Inputs"
        Label415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label416
        '
        Label416.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label416.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label416.Location = New System.Drawing.Point(312, 22)
        Label416.Name = "Label416"
        Label416.Size = New System.Drawing.Size(132, 44)
        Label416.TabIndex = 153
        Label416.Text = "Volume Limits"
        Label416.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label417
        '
        Label417.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label417.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label417.Location = New System.Drawing.Point(236, 22)
        Label417.Name = "Label417"
        Label417.Size = New System.Drawing.Size(76, 44)
        Label417.TabIndex = 152
        Label417.Text = "Face Velocity"
        Label417.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label418
        '
        Label418.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label418.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label418.Location = New System.Drawing.Point(376, 66)
        Label418.Name = "Label418"
        Label418.Size = New System.Drawing.Size(68, 23)
        Label418.TabIndex = 150
        Label418.Text = "Maximum"
        Label418.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label419
        '
        Label419.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label419.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label419.Location = New System.Drawing.Point(312, 66)
        Label419.Name = "Label419"
        Label419.Size = New System.Drawing.Size(65, 23)
        Label419.TabIndex = 149
        Label419.Text = "Minimum"
        Label419.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label420
        '
        Label420.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label420.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label420.Location = New System.Drawing.Point(236, 66)
        Label420.Name = "Label420"
        Label420.Size = New System.Drawing.Size(76, 23)
        Label420.TabIndex = 148
        Label420.Text = "Setpoint"
        Label420.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label421
        '
        Label421.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label421.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label421.Location = New System.Drawing.Point(4, 42)
        Label421.Name = "Label421"
        Label421.Size = New System.Drawing.Size(116, 24)
        Label421.TabIndex = 146
        Label421.Text = "DI-1"
        Label421.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label422
        '
        Label422.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label422.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label422.Location = New System.Drawing.Point(120, 42)
        Label422.Name = "Label422"
        Label422.Size = New System.Drawing.Size(116, 24)
        Label422.TabIndex = 147
        Label422.Text = "DI-2"
        Label422.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel22
        '
        Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel22.Controls.Add(Label390)
        Panel22.Controls.Add(Label391)
        Panel22.Controls.Add(Label392)
        Panel22.Controls.Add(Label393)
        Panel22.Controls.Add(Label394)
        Panel22.Controls.Add(Label395)
        Panel22.Controls.Add(Me.lblSashConfiguration)
        Panel22.Controls.Add(Me.lblAirfoilSlotHeight)
        Panel22.Controls.Add(Label396)
        Panel22.Controls.Add(Me.lblBypassOpeningHeight)
        Panel22.Controls.Add(Label397)
        Panel22.Controls.Add(Me.lblMaxHorzSashOpenHeight)
        Panel22.Controls.Add(Label398)
        Panel22.Controls.Add(Me.lblMaxHorzSashOpenWidth)
        Panel22.Controls.Add(Label399)
        Panel22.Controls.Add(Me.lblMaxVertSashOpenHeight)
        Panel22.Controls.Add(Label400)
        Panel22.Controls.Add(Me.lblMaxVertSashOpenWidth)
        Panel22.Controls.Add(Label401)
        Panel22.Controls.Add(Label402)
        Panel22.Controls.Add(Label403)
        Panel22.Location = New System.Drawing.Point(18, 111)
        Panel22.Name = "Panel22"
        Panel22.Size = New System.Drawing.Size(240, 178)
        Panel22.TabIndex = 256
        '
        'Label390
        '
        Label390.AutoSize = True
        Label390.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label390.Location = New System.Drawing.Point(200, 155)
        Label390.Name = "Label390"
        Label390.Size = New System.Drawing.Size(28, 13)
        Label390.TabIndex = 159
        Label390.Text = "Inch"
        '
        'Label391
        '
        Label391.AutoSize = True
        Label391.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label391.Location = New System.Drawing.Point(200, 136)
        Label391.Name = "Label391"
        Label391.Size = New System.Drawing.Size(28, 13)
        Label391.TabIndex = 158
        Label391.Text = "Inch"
        '
        'Label392
        '
        Label392.AutoSize = True
        Label392.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label392.Location = New System.Drawing.Point(200, 117)
        Label392.Name = "Label392"
        Label392.Size = New System.Drawing.Size(28, 13)
        Label392.TabIndex = 157
        Label392.Text = "Inch"
        '
        'Label393
        '
        Label393.AutoSize = True
        Label393.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label393.Location = New System.Drawing.Point(200, 98)
        Label393.Name = "Label393"
        Label393.Size = New System.Drawing.Size(28, 13)
        Label393.TabIndex = 156
        Label393.Text = "Inch"
        '
        'Label394
        '
        Label394.AutoSize = True
        Label394.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label394.Location = New System.Drawing.Point(200, 79)
        Label394.Name = "Label394"
        Label394.Size = New System.Drawing.Size(28, 13)
        Label394.TabIndex = 155
        Label394.Text = "Inch"
        '
        'Label395
        '
        Label395.AutoSize = True
        Label395.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label395.Location = New System.Drawing.Point(200, 60)
        Label395.Name = "Label395"
        Label395.Size = New System.Drawing.Size(28, 13)
        Label395.TabIndex = 154
        Label395.Text = "Inch"
        '
        'lblSashConfiguration
        '
        Me.lblSashConfiguration.BackColor = System.Drawing.Color.Transparent
        Me.lblSashConfiguration.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSashConfiguration.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSashConfiguration.ForeColor = System.Drawing.Color.Blue
        Me.lblSashConfiguration.Location = New System.Drawing.Point(4, 36)
        Me.lblSashConfiguration.Name = "lblSashConfiguration"
        Me.lblSashConfiguration.Size = New System.Drawing.Size(232, 20)
        Me.lblSashConfiguration.TabIndex = 153
        Me.lblSashConfiguration.Text = "x"
        Me.lblSashConfiguration.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAirfoilSlotHeight
        '
        Me.lblAirfoilSlotHeight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAirfoilSlotHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAirfoilSlotHeight.ForeColor = System.Drawing.Color.Blue
        Me.lblAirfoilSlotHeight.Location = New System.Drawing.Point(128, 151)
        Me.lblAirfoilSlotHeight.Name = "lblAirfoilSlotHeight"
        Me.lblAirfoilSlotHeight.Size = New System.Drawing.Size(68, 20)
        Me.lblAirfoilSlotHeight.TabIndex = 150
        Me.lblAirfoilSlotHeight.Text = "x"
        Me.lblAirfoilSlotHeight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label396
        '
        Label396.AutoSize = True
        Label396.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label396.Location = New System.Drawing.Point(36, 155)
        Label396.Name = "Label396"
        Label396.Size = New System.Drawing.Size(90, 13)
        Label396.TabIndex = 151
        Label396.Text = "Airfoil Slot Height:"
        '
        'lblBypassOpeningHeight
        '
        Me.lblBypassOpeningHeight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBypassOpeningHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBypassOpeningHeight.ForeColor = System.Drawing.Color.Blue
        Me.lblBypassOpeningHeight.Location = New System.Drawing.Point(128, 132)
        Me.lblBypassOpeningHeight.Name = "lblBypassOpeningHeight"
        Me.lblBypassOpeningHeight.Size = New System.Drawing.Size(68, 20)
        Me.lblBypassOpeningHeight.TabIndex = 147
        Me.lblBypassOpeningHeight.Text = "x"
        Me.lblBypassOpeningHeight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label397
        '
        Label397.AutoSize = True
        Label397.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label397.Location = New System.Drawing.Point(4, 136)
        Label397.Name = "Label397"
        Label397.Size = New System.Drawing.Size(121, 13)
        Label397.TabIndex = 148
        Label397.Text = "Bypass Opening Height:"
        '
        'lblMaxHorzSashOpenHeight
        '
        Me.lblMaxHorzSashOpenHeight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMaxHorzSashOpenHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxHorzSashOpenHeight.ForeColor = System.Drawing.Color.Blue
        Me.lblMaxHorzSashOpenHeight.Location = New System.Drawing.Point(128, 94)
        Me.lblMaxHorzSashOpenHeight.Name = "lblMaxHorzSashOpenHeight"
        Me.lblMaxHorzSashOpenHeight.Size = New System.Drawing.Size(68, 20)
        Me.lblMaxHorzSashOpenHeight.TabIndex = 144
        Me.lblMaxHorzSashOpenHeight.Text = "x"
        Me.lblMaxHorzSashOpenHeight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label398
        '
        Label398.AutoSize = True
        Label398.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label398.Location = New System.Drawing.Point(8, 98)
        Label398.Name = "Label398"
        Label398.Size = New System.Drawing.Size(118, 13)
        Label398.TabIndex = 145
        Label398.Text = "Max Horz Open Height:"
        '
        'lblMaxHorzSashOpenWidth
        '
        Me.lblMaxHorzSashOpenWidth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMaxHorzSashOpenWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxHorzSashOpenWidth.ForeColor = System.Drawing.Color.Blue
        Me.lblMaxHorzSashOpenWidth.Location = New System.Drawing.Point(128, 113)
        Me.lblMaxHorzSashOpenWidth.Name = "lblMaxHorzSashOpenWidth"
        Me.lblMaxHorzSashOpenWidth.Size = New System.Drawing.Size(68, 20)
        Me.lblMaxHorzSashOpenWidth.TabIndex = 141
        Me.lblMaxHorzSashOpenWidth.Text = "x"
        Me.lblMaxHorzSashOpenWidth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label399
        '
        Label399.AutoSize = True
        Label399.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label399.Location = New System.Drawing.Point(11, 117)
        Label399.Name = "Label399"
        Label399.Size = New System.Drawing.Size(115, 13)
        Label399.TabIndex = 142
        Label399.Text = "Max Horz Open Width:"
        '
        'lblMaxVertSashOpenHeight
        '
        Me.lblMaxVertSashOpenHeight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMaxVertSashOpenHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxVertSashOpenHeight.ForeColor = System.Drawing.Color.Blue
        Me.lblMaxVertSashOpenHeight.Location = New System.Drawing.Point(128, 56)
        Me.lblMaxVertSashOpenHeight.Name = "lblMaxVertSashOpenHeight"
        Me.lblMaxVertSashOpenHeight.Size = New System.Drawing.Size(68, 20)
        Me.lblMaxVertSashOpenHeight.TabIndex = 138
        Me.lblMaxVertSashOpenHeight.Text = "x"
        Me.lblMaxVertSashOpenHeight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label400
        '
        Label400.AutoSize = True
        Label400.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label400.Location = New System.Drawing.Point(12, 60)
        Label400.Name = "Label400"
        Label400.Size = New System.Drawing.Size(115, 13)
        Label400.TabIndex = 139
        Label400.Text = "Max Vert Open Height:"
        '
        'lblMaxVertSashOpenWidth
        '
        Me.lblMaxVertSashOpenWidth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMaxVertSashOpenWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxVertSashOpenWidth.ForeColor = System.Drawing.Color.Blue
        Me.lblMaxVertSashOpenWidth.Location = New System.Drawing.Point(128, 75)
        Me.lblMaxVertSashOpenWidth.Name = "lblMaxVertSashOpenWidth"
        Me.lblMaxVertSashOpenWidth.Size = New System.Drawing.Size(68, 20)
        Me.lblMaxVertSashOpenWidth.TabIndex = 134
        Me.lblMaxVertSashOpenWidth.Text = "x"
        Me.lblMaxVertSashOpenWidth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label401
        '
        Label401.AutoSize = True
        Label401.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label401.Location = New System.Drawing.Point(14, 79)
        Label401.Name = "Label401"
        Label401.Size = New System.Drawing.Size(112, 13)
        Label401.TabIndex = 136
        Label401.Text = "Max Vert Open Width:"
        '
        'Label402
        '
        Label402.AutoSize = True
        Label402.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label402.Location = New System.Drawing.Point(4, 0)
        Label402.Name = "Label402"
        Label402.Size = New System.Drawing.Size(192, 17)
        Label402.TabIndex = 129
        Label402.Text = "Fume Hood Configuration"
        '
        'Label403
        '
        Label403.AutoSize = True
        Label403.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label403.Location = New System.Drawing.Point(56, 20)
        Label403.Name = "Label403"
        Label403.Size = New System.Drawing.Size(114, 13)
        Label403.TabIndex = 130
        Label403.Text = "Sash Configuration"
        '
        'lblBACnetFH
        '
        Me.lblBACnetFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBACnetFH.Location = New System.Drawing.Point(387, 158)
        Me.lblBACnetFH.Name = "lblBACnetFH"
        Me.lblBACnetFH.Size = New System.Drawing.Size(240, 16)
        Me.lblBACnetFH.TabIndex = 255
        Me.lblBACnetFH.Text = "BACnet"
        Me.lblBACnetFH.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label166
        '
        Label166.AutoSize = True
        Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label166.Location = New System.Drawing.Point(385, 35)
        Label166.Name = "Label166"
        Label166.Size = New System.Drawing.Size(116, 16)
        Label166.TabIndex = 171
        Label166.Text = "Display Vol. Units:"
        '
        'Label167
        '
        Label167.AutoSize = True
        Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label167.Location = New System.Drawing.Point(437, 174)
        Label167.Name = "Label167"
        Label167.Size = New System.Drawing.Size(64, 16)
        Label167.TabIndex = 169
        Label167.Text = "Vol Units:"
        '
        'Label168
        '
        Label168.AutoSize = True
        Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label168.Location = New System.Drawing.Point(394, 112)
        Label168.Name = "Label168"
        Label168.Size = New System.Drawing.Size(107, 16)
        Label168.TabIndex = 167
        Label168.Text = "Active Channels:"
        '
        'Label169
        '
        Label169.AutoSize = True
        Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label169.Location = New System.Drawing.Point(383, 273)
        Label169.Name = "Label169"
        Label169.Size = New System.Drawing.Size(118, 16)
        Label169.TabIndex = 162
        Label169.Text = "BACnet Device ID:"
        '
        'Label170
        '
        Label170.AutoSize = True
        Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label170.Location = New System.Drawing.Point(319, 257)
        Label170.Name = "Label170"
        Label170.Size = New System.Drawing.Size(182, 16)
        Label170.TabIndex = 160
        Label170.Text = "BACnet Dev. Obj. Description"
        '
        'Label171
        '
        Label171.AutoSize = True
        Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label171.Location = New System.Drawing.Point(347, 240)
        Label171.Name = "Label171"
        Label171.Size = New System.Drawing.Size(154, 16)
        Label171.TabIndex = 159
        Label171.Text = "BACnet Dev. Obj. Name:"
        '
        'Label172
        '
        Label172.AutoSize = True
        Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label172.Location = New System.Drawing.Point(378, 223)
        Label172.Name = "Label172"
        Label172.Size = New System.Drawing.Size(123, 16)
        Label172.TabIndex = 158
        Label172.Text = "BACnet Baud Rate:"
        '
        'Label173
        '
        Label173.AutoSize = True
        Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label173.Location = New System.Drawing.Point(359, 207)
        Label173.Name = "Label173"
        Label173.Size = New System.Drawing.Size(142, 16)
        Label173.TabIndex = 157
        Label173.Text = "BACnet MAC Address:"
        '
        'Label174
        '
        Label174.AutoSize = True
        Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label174.Location = New System.Drawing.Point(454, 19)
        Label174.Name = "Label174"
        Label174.Size = New System.Drawing.Size(93, 16)
        Label174.TabIndex = 156
        Label174.Text = "Airflow Units"
        '
        'lblFlUnitsVolDisplayFH
        '
        Me.lblFlUnitsVolDisplayFH.AutoSize = True
        Me.lblFlUnitsVolDisplayFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFlUnitsVolDisplayFH.Location = New System.Drawing.Point(507, 37)
        Me.lblFlUnitsVolDisplayFH.Name = "lblFlUnitsVolDisplayFH"
        Me.lblFlUnitsVolDisplayFH.Size = New System.Drawing.Size(97, 16)
        Me.lblFlUnitsVolDisplayFH.TabIndex = 155
        Me.lblFlUnitsVolDisplayFH.Text = "flUnits1Display"
        '
        'lblBACnetVolUnitsFH
        '
        Me.lblBACnetVolUnitsFH.AutoSize = True
        Me.lblBACnetVolUnitsFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBACnetVolUnitsFH.Location = New System.Drawing.Point(507, 174)
        Me.lblBACnetVolUnitsFH.Name = "lblBACnetVolUnitsFH"
        Me.lblBACnetVolUnitsFH.Size = New System.Drawing.Size(51, 16)
        Me.lblBACnetVolUnitsFH.TabIndex = 153
        Me.lblBACnetVolUnitsFH.Text = "flUnits1"
        '
        'lblActiveChannelsFH
        '
        Me.lblActiveChannelsFH.AutoSize = True
        Me.lblActiveChannelsFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActiveChannelsFH.Location = New System.Drawing.Point(505, 112)
        Me.lblActiveChannelsFH.Name = "lblActiveChannelsFH"
        Me.lblActiveChannelsFH.Size = New System.Drawing.Size(104, 16)
        Me.lblActiveChannelsFH.TabIndex = 150
        Me.lblActiveChannelsFH.Text = "Active Channels"
        '
        'Label178
        '
        Label178.AutoSize = True
        Label178.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label178.Location = New System.Drawing.Point(437, 90)
        Label178.Name = "Label178"
        Label178.Size = New System.Drawing.Size(126, 16)
        Label178.TabIndex = 149
        Label178.Text = "Application Type"
        '
        'lblBACnetDevIDFH
        '
        Me.lblBACnetDevIDFH.AutoSize = True
        Me.lblBACnetDevIDFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBACnetDevIDFH.Location = New System.Drawing.Point(507, 274)
        Me.lblBACnetDevIDFH.Name = "lblBACnetDevIDFH"
        Me.lblBACnetDevIDFH.Size = New System.Drawing.Size(67, 16)
        Me.lblBACnetDevIDFH.TabIndex = 143
        Me.lblBACnetDevIDFH.Text = "bacDevId"
        '
        'lblBACnetDevObjDescFH
        '
        Me.lblBACnetDevObjDescFH.AutoSize = True
        Me.lblBACnetDevObjDescFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBACnetDevObjDescFH.Location = New System.Drawing.Point(507, 257)
        Me.lblBACnetDevObjDescFH.Name = "lblBACnetDevObjDescFH"
        Me.lblBACnetDevObjDescFH.Size = New System.Drawing.Size(177, 16)
        Me.lblBACnetDevObjDescFH.TabIndex = 66
        Me.lblBACnetDevObjDescFH.Text = "bacdeviceobjectDescription"
        '
        'lblBACnetDevObjNameFH
        '
        Me.lblBACnetDevObjNameFH.AutoSize = True
        Me.lblBACnetDevObjNameFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBACnetDevObjNameFH.Location = New System.Drawing.Point(507, 240)
        Me.lblBACnetDevObjNameFH.Name = "lblBACnetDevObjNameFH"
        Me.lblBACnetDevObjNameFH.Size = New System.Drawing.Size(148, 16)
        Me.lblBACnetDevObjNameFH.TabIndex = 65
        Me.lblBACnetDevObjNameFH.Text = "bacDeviceobjectName"
        '
        'lblBACnetBaudFH
        '
        Me.lblBACnetBaudFH.AutoSize = True
        Me.lblBACnetBaudFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBACnetBaudFH.Location = New System.Drawing.Point(507, 223)
        Me.lblBACnetBaudFH.Name = "lblBACnetBaudFH"
        Me.lblBACnetBaudFH.Size = New System.Drawing.Size(192, 16)
        Me.lblBACnetBaudFH.TabIndex = 64
        Me.lblBACnetBaudFH.Text = "BACnet Hardware Not Installed"
        '
        'lblMacAddrFH
        '
        Me.lblMacAddrFH.AutoSize = True
        Me.lblMacAddrFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMacAddrFH.Location = New System.Drawing.Point(507, 207)
        Me.lblMacAddrFH.Name = "lblMacAddrFH"
        Me.lblMacAddrFH.Size = New System.Drawing.Size(63, 16)
        Me.lblMacAddrFH.TabIndex = 63
        Me.lblMacAddrFH.Text = "macAddr"
        '
        'Panel17
        '
        Panel17.BackgroundImage = Global.LanteZo.My.Resources.Resources.Valdarel_color_Logo_BG
        Panel17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Panel17.Location = New System.Drawing.Point(3, 3)
        Panel17.Name = "Panel17"
        Panel17.Size = New System.Drawing.Size(172, 82)
        Panel17.TabIndex = 253
        '
        'TabFHInformation
        '
        TabFHInformation.BackColor = System.Drawing.Color.White
        TabFHInformation.Controls.Add(Panel18)
        TabFHInformation.Controls.Add(Label184)
        TabFHInformation.Controls.Add(Label185)
        TabFHInformation.Controls.Add(Label186)
        TabFHInformation.Controls.Add(Label187)
        TabFHInformation.Controls.Add(Label188)
        TabFHInformation.Controls.Add(Label189)
        TabFHInformation.Controls.Add(Label190)
        TabFHInformation.Controls.Add(Label191)
        TabFHInformation.Controls.Add(Label192)
        TabFHInformation.Controls.Add(Label193)
        TabFHInformation.Controls.Add(Label194)
        TabFHInformation.Controls.Add(Label195)
        TabFHInformation.Controls.Add(Label196)
        TabFHInformation.Controls.Add(Label197)
        TabFHInformation.Controls.Add(Label198)
        TabFHInformation.Controls.Add(Label199)
        TabFHInformation.Controls.Add(Label200)
        TabFHInformation.Controls.Add(Label201)
        TabFHInformation.Controls.Add(Label202)
        TabFHInformation.Controls.Add(Label203)
        TabFHInformation.Controls.Add(Label204)
        TabFHInformation.Controls.Add(Label205)
        TabFHInformation.Controls.Add(Label206)
        TabFHInformation.Controls.Add(Label207)
        TabFHInformation.Controls.Add(Label208)
        TabFHInformation.Controls.Add(Label209)
        TabFHInformation.Controls.Add(Label210)
        TabFHInformation.Controls.Add(Label211)
        TabFHInformation.Controls.Add(Label212)
        TabFHInformation.Controls.Add(Label213)
        TabFHInformation.Controls.Add(Label214)
        TabFHInformation.Controls.Add(Me.lblAO)
        TabFHInformation.Controls.Add(Me.lblModelNumberFH)
        TabFHInformation.Controls.Add(Me.lblTagNameFH)
        TabFHInformation.Controls.Add(Me.lblFlashWriteCounterFH)
        TabFHInformation.Controls.Add(Me.lblMfgDateFH)
        TabFHInformation.Controls.Add(Me.lblEsnFH)
        TabFHInformation.Controls.Add(Me.lblDisplayVersionFH)
        TabFHInformation.Controls.Add(Me.lblFWRevisionFH)
        TabFHInformation.Controls.Add(Me.lblSysInfo1DisplayConnectedFH)
        TabFHInformation.Controls.Add(Me.lblSysInfo1ACPowerStateFH)
        TabFHInformation.Controls.Add(Me.lblSysInfo1DaughterBoardStateFH)
        TabFHInformation.Controls.Add(Me.lblSysInfo1USBSwitchStateFH)
        TabFHInformation.Controls.Add(Me.lblSysInfo1BACnetBoardStateFH)
        TabFHInformation.Location = New System.Drawing.Point(4, 28)
        TabFHInformation.Name = "TabFHInformation"
        TabFHInformation.Size = New System.Drawing.Size(704, 625)
        TabFHInformation.TabIndex = 3
        TabFHInformation.Text = "Information"
        '
        'Panel18
        '
        Panel18.BackgroundImage = Global.LanteZo.My.Resources.Resources.Valdarel_color_Logo_BG
        Panel18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Panel18.Location = New System.Drawing.Point(3, 3)
        Panel18.Name = "Panel18"
        Panel18.Size = New System.Drawing.Size(172, 82)
        Panel18.TabIndex = 252
        '
        'Label184
        '
        Label184.AutoSize = True
        Label184.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label184.Location = New System.Drawing.Point(196, 556)
        Label184.Name = "Label184"
        Label184.Size = New System.Drawing.Size(132, 17)
        Label184.TabIndex = 198
        Label184.Text = "AO Cal Max Output:"
        Label184.Visible = False
        '
        'Label185
        '
        Label185.AutoSize = True
        Label185.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label185.Location = New System.Drawing.Point(199, 537)
        Label185.Name = "Label185"
        Label185.Size = New System.Drawing.Size(129, 17)
        Label185.TabIndex = 197
        Label185.Text = "AO Cal Min Output:"
        Label185.Visible = False
        '
        'Label186
        '
        Label186.AutoSize = True
        Label186.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label186.Location = New System.Drawing.Point(253, 518)
        Label186.Name = "Label186"
        Label186.Size = New System.Drawing.Size(75, 17)
        Label186.TabIndex = 196
        Label186.Text = "AO Cal 2y:"
        Label186.Visible = False
        '
        'Label187
        '
        Label187.AutoSize = True
        Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label187.Location = New System.Drawing.Point(254, 499)
        Label187.Name = "Label187"
        Label187.Size = New System.Drawing.Size(74, 17)
        Label187.TabIndex = 195
        Label187.Text = "AO Cal 2x:"
        Label187.Visible = False
        '
        'Label188
        '
        Label188.AutoSize = True
        Label188.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label188.Location = New System.Drawing.Point(253, 480)
        Label188.Name = "Label188"
        Label188.Size = New System.Drawing.Size(75, 17)
        Label188.TabIndex = 194
        Label188.Text = "AO Cal 1y:"
        Label188.Visible = False
        '
        'Label189
        '
        Label189.AutoSize = True
        Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label189.Location = New System.Drawing.Point(254, 461)
        Label189.Name = "Label189"
        Label189.Size = New System.Drawing.Size(74, 17)
        Label189.TabIndex = 193
        Label189.Text = "AO Cal 1x:"
        Label189.Visible = False
        '
        'Label190
        '
        Label190.AutoSize = True
        Label190.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label190.Location = New System.Drawing.Point(231, 424)
        Label190.Name = "Label190"
        Label190.Size = New System.Drawing.Size(97, 17)
        Label190.TabIndex = 192
        Label190.Text = "AO Full Scale:"
        Label190.Visible = False
        '
        'Label191
        '
        Label191.AutoSize = True
        Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label191.Location = New System.Drawing.Point(218, 221)
        Label191.Name = "Label191"
        Label191.Size = New System.Drawing.Size(110, 17)
        Label191.TabIndex = 187
        Label191.Text = "Display Version:"
        '
        'Label192
        '
        Label192.AutoSize = True
        Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label192.Location = New System.Drawing.Point(201, 204)
        Label192.Name = "Label192"
        Label192.Size = New System.Drawing.Size(127, 17)
        Label192.TabIndex = 181
        Label192.Text = "Firmware Revision:"
        '
        'Label193
        '
        Label193.AutoSize = True
        Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label193.Location = New System.Drawing.Point(198, 335)
        Label193.Name = "Label193"
        Label193.Size = New System.Drawing.Size(130, 17)
        Label193.TabIndex = 179
        Label193.Text = "Display Connected:"
        '
        'Label194
        '
        Label194.AutoSize = True
        Label194.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label194.Location = New System.Drawing.Point(178, 316)
        Label194.Name = "Label194"
        Label194.Size = New System.Drawing.Size(150, 17)
        Label194.TabIndex = 178
        Label194.Text = "24v Power Connected:"
        '
        'Label195
        '
        Label195.AutoSize = True
        Label195.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label195.Location = New System.Drawing.Point(167, 297)
        Label195.Name = "Label195"
        Label195.Size = New System.Drawing.Size(161, 17)
        Label195.TabIndex = 177
        Label195.Text = "Accunet Board Installed:"
        '
        'Label196
        '
        Label196.AutoSize = True
        Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label196.Location = New System.Drawing.Point(189, 278)
        Label196.Name = "Label196"
        Label196.Size = New System.Drawing.Size(139, 17)
        Label196.TabIndex = 176
        Label196.Text = "Usb Power Selected:"
        '
        'Label197
        '
        Label197.AutoSize = True
        Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label197.Location = New System.Drawing.Point(171, 259)
        Label197.Name = "Label197"
        Label197.Size = New System.Drawing.Size(157, 17)
        Label197.TabIndex = 175
        Label197.Text = "BACnet Board Installed:"
        '
        'Label198
        '
        Label198.AutoSize = True
        Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label198.Location = New System.Drawing.Point(167, 407)
        Label198.Name = "Label198"
        Label198.Size = New System.Drawing.Size(161, 17)
        Label198.TabIndex = 174
        Label198.Text = "AO Manual Mode Value:"
        Label198.Visible = False
        '
        'Label199
        '
        Label199.AutoSize = True
        Label199.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label199.Location = New System.Drawing.Point(204, 388)
        Label199.Name = "Label199"
        Label199.Size = New System.Drawing.Size(124, 17)
        Label199.TabIndex = 173
        Label199.Text = "AO Signal Source:"
        Label199.Visible = False
        '
        'Label200
        '
        Label200.AutoSize = True
        Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label200.Location = New System.Drawing.Point(217, 369)
        Label200.Name = "Label200"
        Label200.Size = New System.Drawing.Size(111, 17)
        Label200.TabIndex = 172
        Label200.Text = "AO Signal Type:"
        Label200.Visible = False
        '
        'Label201
        '
        Label201.AutoSize = True
        Label201.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label201.Location = New System.Drawing.Point(224, 151)
        Label201.Name = "Label201"
        Label201.Size = New System.Drawing.Size(104, 17)
        Label201.TabIndex = 171
        Label201.Text = "Model Number:"
        '
        'Label202
        '
        Label202.AutoSize = True
        Label202.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label202.Location = New System.Drawing.Point(250, 134)
        Label202.Name = "Label202"
        Label202.Size = New System.Drawing.Size(78, 17)
        Label202.TabIndex = 170
        Label202.Text = "Tag Name:"
        '
        'Label203
        '
        Label203.AutoSize = True
    End Sub

End Class
