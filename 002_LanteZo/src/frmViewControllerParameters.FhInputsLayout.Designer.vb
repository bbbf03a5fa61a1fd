Partial Public Class frmViewControllerParameters
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Me.lblHighVelClosedClosed.Location = New System.Drawing.Point(216, 140)
        Me.lblHighVelClosedClosed.Name = "lblHighVelClosedClosed"
        Me.lblHighVelClosedClosed.Size = New System.Drawing.Size(60, 20)
        Me.lblHighVelClosedClosed.TabIndex = 161
        Me.lblHighVelClosedClosed.Text = "x"
        Me.lblHighVelClosedClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHighVelOpenClosed
        '
        Me.lblHighVelOpenClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHighVelOpenClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighVelOpenClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblHighVelOpenClosed.Location = New System.Drawing.Point(216, 121)
        Me.lblHighVelOpenClosed.Name = "lblHighVelOpenClosed"
        Me.lblHighVelOpenClosed.Size = New System.Drawing.Size(60, 20)
        Me.lblHighVelOpenClosed.TabIndex = 160
        Me.lblHighVelOpenClosed.Text = "x"
        Me.lblHighVelOpenClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHighVelClosedOpen
        '
        Me.lblHighVelClosedOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHighVelClosedOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighVelClosedOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblHighVelClosedOpen.Location = New System.Drawing.Point(216, 102)
        Me.lblHighVelClosedOpen.Name = "lblHighVelClosedOpen"
        Me.lblHighVelClosedOpen.Size = New System.Drawing.Size(60, 20)
        Me.lblHighVelClosedOpen.TabIndex = 159
        Me.lblHighVelClosedOpen.Text = "x"
        Me.lblHighVelClosedOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHighVelOpenOpen
        '
        Me.lblHighVelOpenOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHighVelOpenOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighVelOpenOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblHighVelOpenOpen.Location = New System.Drawing.Point(216, 83)
        Me.lblHighVelOpenOpen.Name = "lblHighVelOpenOpen"
        Me.lblHighVelOpenOpen.Size = New System.Drawing.Size(60, 20)
        Me.lblHighVelOpenOpen.TabIndex = 158
        Me.lblHighVelOpenOpen.Text = "x"
        Me.lblHighVelOpenOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLowVelClosedClosed
        '
        Me.lblLowVelClosedClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLowVelClosedClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowVelClosedClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblLowVelClosedClosed.Location = New System.Drawing.Point(156, 140)
        Me.lblLowVelClosedClosed.Name = "lblLowVelClosedClosed"
        Me.lblLowVelClosedClosed.Size = New System.Drawing.Size(60, 20)
        Me.lblLowVelClosedClosed.TabIndex = 157
        Me.lblLowVelClosedClosed.Text = "x"
        Me.lblLowVelClosedClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLowVelOpenClosed
        '
        Me.lblLowVelOpenClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLowVelOpenClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowVelOpenClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblLowVelOpenClosed.Location = New System.Drawing.Point(156, 121)
        Me.lblLowVelOpenClosed.Name = "lblLowVelOpenClosed"
        Me.lblLowVelOpenClosed.Size = New System.Drawing.Size(60, 20)
        Me.lblLowVelOpenClosed.TabIndex = 156
        Me.lblLowVelOpenClosed.Text = "x"
        Me.lblLowVelOpenClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLowVelClosedOpen
        '
        Me.lblLowVelClosedOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLowVelClosedOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowVelClosedOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblLowVelClosedOpen.Location = New System.Drawing.Point(156, 102)
        Me.lblLowVelClosedOpen.Name = "lblLowVelClosedOpen"
        Me.lblLowVelClosedOpen.Size = New System.Drawing.Size(60, 20)
        Me.lblLowVelClosedOpen.TabIndex = 155
        Me.lblLowVelClosedOpen.Text = "x"
        Me.lblLowVelClosedOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLowVelOpenOpen
        '
        Me.lblLowVelOpenOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLowVelOpenOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowVelOpenOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblLowVelOpenOpen.Location = New System.Drawing.Point(156, 83)
        Me.lblLowVelOpenOpen.Name = "lblLowVelOpenOpen"
        Me.lblLowVelOpenOpen.Size = New System.Drawing.Size(60, 20)
        Me.lblLowVelOpenOpen.TabIndex = 154
        Me.lblLowVelOpenOpen.Text = "x"
        Me.lblLowVelOpenOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label277
        '
        Me.Label277.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label277.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.Location = New System.Drawing.Point(96, 140)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(60, 20)
        Me.Label277.TabIndex = 153
        Me.Label277.Text = "CLOSED"
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label278
        '
        Me.Label278.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label278.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label278.Location = New System.Drawing.Point(36, 140)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(60, 20)
        Me.Label278.TabIndex = 152
        Me.Label278.Text = "CLOSED"
        Me.Label278.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label279
        '
        Me.Label279.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label279.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label279.Location = New System.Drawing.Point(96, 121)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(60, 20)
        Me.Label279.TabIndex = 151
        Me.Label279.Text = "CLOSED"
        Me.Label279.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label280
        '
        Me.Label280.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label280.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label280.Location = New System.Drawing.Point(36, 121)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(60, 20)
        Me.Label280.TabIndex = 150
        Me.Label280.Text = "OPEN"
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label281
        '
        Me.Label281.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label281.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.Location = New System.Drawing.Point(96, 102)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(60, 20)
        Me.Label281.TabIndex = 149
        Me.Label281.Text = "OPEN"
        Me.Label281.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label282
        '
        Me.Label282.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label282.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label282.Location = New System.Drawing.Point(36, 102)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(60, 20)
        Me.Label282.TabIndex = 148
        Me.Label282.Text = "CLOSED"
        Me.Label282.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label283
        '
        Me.Label283.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label283.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label283.Location = New System.Drawing.Point(96, 83)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(60, 20)
        Me.Label283.TabIndex = 147
        Me.Label283.Text = "OPEN"
        Me.Label283.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label284
        '
        Me.Label284.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label284.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label284.Location = New System.Drawing.Point(36, 83)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(60, 20)
        Me.Label284.TabIndex = 146
        Me.Label284.Text = "OPEN"
        Me.Label284.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label285
        '
        Me.Label285.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label285.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label285.Location = New System.Drawing.Point(96, 43)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(60, 20)
        Me.Label285.TabIndex = 145
        Me.Label285.Text = "DI-2"
        Me.Label285.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label286
        '
        Me.Label286.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label286.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label286.Location = New System.Drawing.Point(36, 43)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(60, 20)
        Me.Label286.TabIndex = 144
        Me.Label286.Text = "DI-1"
        Me.Label286.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDi2EnableDisable
        '
        Me.lblDi2EnableDisable.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDi2EnableDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDi2EnableDisable.ForeColor = System.Drawing.Color.Blue
        Me.lblDi2EnableDisable.Location = New System.Drawing.Point(96, 63)
        Me.lblDi2EnableDisable.Name = "lblDi2EnableDisable"
        Me.lblDi2EnableDisable.Size = New System.Drawing.Size(60, 20)
        Me.lblDi2EnableDisable.TabIndex = 143
        Me.lblDi2EnableDisable.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDi1EnableDisable
        '
        Me.lblDi1EnableDisable.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDi1EnableDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDi1EnableDisable.ForeColor = System.Drawing.Color.Blue
        Me.lblDi1EnableDisable.Location = New System.Drawing.Point(36, 63)
        Me.lblDi1EnableDisable.Name = "lblDi1EnableDisable"
        Me.lblDi1EnableDisable.Size = New System.Drawing.Size(60, 20)
        Me.lblDi1EnableDisable.TabIndex = 142
        Me.lblDi1EnableDisable.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label287.Location = New System.Drawing.Point(0, 0)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(151, 17)
        Me.Label287.TabIndex = 130
        Me.Label287.Text = "Alarm Configuration"
        '
        'Panel23
        '
        Me.Panel23.BackgroundImage = My.Resources.Valdarel_color_Logo_BG
        Me.Panel23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel23.Location = New System.Drawing.Point(3, 3)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(172, 82)
        Me.Panel23.TabIndex = 252
        '
        'TabFHInputs
        '
        Me.TabFHInputs.BackColor = System.Drawing.Color.White
        Me.TabFHInputs.Controls.Add(Me.Panel24)
        Me.TabFHInputs.Controls.Add(Me.Panel29)
        Me.TabFHInputs.Location = New System.Drawing.Point(4, 28)
        Me.TabFHInputs.Name = "TabFHInputs"
        Me.TabFHInputs.Padding = New System.Windows.Forms.Padding(3)
        Me.TabFHInputs.Size = New System.Drawing.Size(704, 625)
        Me.TabFHInputs.TabIndex = 6
        Me.TabFHInputs.Text = "Inputs"
        '
        'Panel24
        '
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.lblMaxInputRail4)
        Me.Panel24.Controls.Add(Me.lblMinInputRail4)
        Me.Panel24.Controls.Add(Me.lblHighCalPoint2_2_4)
        Me.Panel24.Controls.Add(Me.lblHighCalPoint2_1_4)
        Me.Panel24.Controls.Add(Me.lblLowCalPoint1_2_4)
        Me.Panel24.Controls.Add(Me.lblLowCalPoint1_1_4)
        Me.Panel24.Controls.Add(Me.lblInputScaledMax4)
        Me.Panel24.Controls.Add(Me.lblInputMax4)
        Me.Panel24.Controls.Add(Me.lblInputScaledMin4)
        Me.Panel24.Controls.Add(Me.lblInputMin4)
        Me.Panel24.Controls.Add(Me.lblInputType4)
        Me.Panel24.Controls.Add(Me.lblConnectorHwdInputMax4)
        Me.Panel24.Controls.Add(Me.lblADCHwdPinMax4)
        Me.Panel24.Controls.Add(Me.lblConnectorHwdInputMin4)
        Me.Panel24.Controls.Add(Me.lblADCHwdPinMin4)
        Me.Panel24.Controls.Add(Me.lblInputVrefVolts4)
        Me.Panel24.Controls.Add(Me.lblInputFullScale4)
        Me.Panel24.Controls.Add(Me.lblMaxInputRail3)
        Me.Panel24.Controls.Add(Me.lblMinInputRail3)
        Me.Panel24.Controls.Add(Me.lblHighCalPoint2_2_3)
        Me.Panel24.Controls.Add(Me.lblHighCalPoint2_1_3)
        Me.Panel24.Controls.Add(Me.lblLowCalPoint1_2_3)
        Me.Panel24.Controls.Add(Me.lblLowCalPoint1_1_3)
        Me.Panel24.Controls.Add(Me.lblInputScaledMax3)
        Me.Panel24.Controls.Add(Me.lblInputMax3)
        Me.Panel24.Controls.Add(Me.lblInputScaledMin3)
        Me.Panel24.Controls.Add(Me.lblInputMin3)
        Me.Panel24.Controls.Add(Me.lblInputType3)
        Me.Panel24.Controls.Add(Me.lblConnectorHwdInputMax3)
        Me.Panel24.Controls.Add(Me.lblADCHwdPinMax3)
        Me.Panel24.Controls.Add(Me.lblConnectorHwdInputMin3)
        Me.Panel24.Controls.Add(Me.lblADCHwdPinMin3)
        Me.Panel24.Controls.Add(Me.lblInputVrefVolts3)
        Me.Panel24.Controls.Add(Me.lblInputFullScale3)
        Me.Panel24.Controls.Add(Me.lblMaxInputRail2)
        Me.Panel24.Controls.Add(Me.lblMinInputRail2)
        Me.Panel24.Controls.Add(Me.lblHighCalPoint2_2_2)
        Me.Panel24.Controls.Add(Me.lblHighCalPoint2_1_2)
        Me.Panel24.Controls.Add(Me.lblLowCalPoint1_2_2)
        Me.Panel24.Controls.Add(Me.lblLowCalPoint1_1_2)
        Me.Panel24.Controls.Add(Me.lblInputScaledMax2)
        Me.Panel24.Controls.Add(Me.lblInputMax2)
        Me.Panel24.Controls.Add(Me.lblInputScaledMin2)
        Me.Panel24.Controls.Add(Me.lblInputMin2)
        Me.Panel24.Controls.Add(Me.lblInputType2)
        Me.Panel24.Controls.Add(Me.lblConnectorHwdInputMax2)
        Me.Panel24.Controls.Add(Me.lblADCHwdPinMax2)
        Me.Panel24.Controls.Add(Me.lblConnectorHwdInputMin2)
        Me.Panel24.Controls.Add(Me.lblADCHwdPinMin2)
        Me.Panel24.Controls.Add(Me.lblInputVrefVolts2)
        Me.Panel24.Controls.Add(Me.lblInputFullScale2)
        Me.Panel24.Controls.Add(Me.lblMaxInputRail1)
        Me.Panel24.Controls.Add(Me.Label292)
        Me.Panel24.Controls.Add(Me.lblMinInputRail1)
        Me.Panel24.Controls.Add(Me.Label293)
        Me.Panel24.Controls.Add(Me.lblHighCalPoint2_2_1)
        Me.Panel24.Controls.Add(Me.Label294)
        Me.Panel24.Controls.Add(Me.lblHighCalPoint2_1_1)
        Me.Panel24.Controls.Add(Me.Label295)
        Me.Panel24.Controls.Add(Me.lblLowCalPoint1_2_1)
        Me.Panel24.Controls.Add(Me.Label296)
        Me.Panel24.Controls.Add(Me.lblLowCalPoint1_1_1)
        Me.Panel24.Controls.Add(Me.Label297)
        Me.Panel24.Controls.Add(Me.lblInputScaledMax1)
        Me.Panel24.Controls.Add(Me.Label298)
        Me.Panel24.Controls.Add(Me.lblInputMax1)
        Me.Panel24.Controls.Add(Me.Label299)
        Me.Panel24.Controls.Add(Me.lblInputScaledMin1)
        Me.Panel24.Controls.Add(Me.Label300)
        Me.Panel24.Controls.Add(Me.lblInputMin1)
        Me.Panel24.Controls.Add(Me.Label301)
        Me.Panel24.Controls.Add(Me.lblInputType1)
        Me.Panel24.Controls.Add(Me.Label302)
        Me.Panel24.Controls.Add(Me.lblConnectorHwdInputMax1)
        Me.Panel24.Controls.Add(Me.Label303)
        Me.Panel24.Controls.Add(Me.lblADCHwdPinMax1)
        Me.Panel24.Controls.Add(Me.Label304)
        Me.Panel24.Controls.Add(Me.lblConnectorHwdInputMin1)
        Me.Panel24.Controls.Add(Me.Label305)
        Me.Panel24.Controls.Add(Me.lblADCHwdPinMin1)
        Me.Panel24.Controls.Add(Me.Label306)
        Me.Panel24.Controls.Add(Me.lblInputVrefVolts1)
        Me.Panel24.Controls.Add(Me.Label307)
        Me.Panel24.Controls.Add(Me.lblInputFullScale1)
        Me.Panel24.Controls.Add(Me.Label308)
        Me.Panel24.Controls.Add(Me.Label309)
        Me.Panel24.Controls.Add(Me.Label310)
        Me.Panel24.Controls.Add(Me.Label311)
        Me.Panel24.Controls.Add(Me.Label312)
        Me.Panel24.Controls.Add(Me.Label313)
        Me.Panel24.Location = New System.Drawing.Point(122, 91)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(468, 376)
        Me.Panel24.TabIndex = 253
        '
        'lblMaxInputRail4
        '
        Me.lblMaxInputRail4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMaxInputRail4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxInputRail4.ForeColor = System.Drawing.Color.Blue
        Me.lblMaxInputRail4.Location = New System.Drawing.Point(369, 352)
        Me.lblMaxInputRail4.Name = "lblMaxInputRail4"
        Me.lblMaxInputRail4.Size = New System.Drawing.Size(76, 20)
        Me.lblMaxInputRail4.TabIndex = 215
        Me.lblMaxInputRail4.Text = "x"
        Me.lblMaxInputRail4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMinInputRail4
        '
        Me.lblMinInputRail4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMinInputRail4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinInputRail4.ForeColor = System.Drawing.Color.Blue
        Me.lblMinInputRail4.Location = New System.Drawing.Point(369, 333)
        Me.lblMinInputRail4.Name = "lblMinInputRail4"
        Me.lblMinInputRail4.Size = New System.Drawing.Size(76, 20)
        Me.lblMinInputRail4.TabIndex = 214
        Me.lblMinInputRail4.Text = "x"
        Me.lblMinInputRail4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHighCalPoint2_2_4
        '
        Me.lblHighCalPoint2_2_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHighCalPoint2_2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighCalPoint2_2_4.ForeColor = System.Drawing.Color.Blue
        Me.lblHighCalPoint2_2_4.Location = New System.Drawing.Point(369, 314)
        Me.lblHighCalPoint2_2_4.Name = "lblHighCalPoint2_2_4"
        Me.lblHighCalPoint2_2_4.Size = New System.Drawing.Size(76, 20)
        Me.lblHighCalPoint2_2_4.TabIndex = 213
        Me.lblHighCalPoint2_2_4.Text = "x"
        Me.lblHighCalPoint2_2_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHighCalPoint2_1_4
        '
        Me.lblHighCalPoint2_1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHighCalPoint2_1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighCalPoint2_1_4.ForeColor = System.Drawing.Color.Blue
        Me.lblHighCalPoint2_1_4.Location = New System.Drawing.Point(369, 295)
        Me.lblHighCalPoint2_1_4.Name = "lblHighCalPoint2_1_4"
        Me.lblHighCalPoint2_1_4.Size = New System.Drawing.Size(76, 20)
        Me.lblHighCalPoint2_1_4.TabIndex = 212
        Me.lblHighCalPoint2_1_4.Text = "x"
        Me.lblHighCalPoint2_1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLowCalPoint1_2_4
        '
        Me.lblLowCalPoint1_2_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLowCalPoint1_2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowCalPoint1_2_4.ForeColor = System.Drawing.Color.Blue
        Me.lblLowCalPoint1_2_4.Location = New System.Drawing.Point(369, 276)
        Me.lblLowCalPoint1_2_4.Name = "lblLowCalPoint1_2_4"
        Me.lblLowCalPoint1_2_4.Size = New System.Drawing.Size(76, 20)
        Me.lblLowCalPoint1_2_4.TabIndex = 211
        Me.lblLowCalPoint1_2_4.Text = "x"
        Me.lblLowCalPoint1_2_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLowCalPoint1_1_4
        '
        Me.lblLowCalPoint1_1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLowCalPoint1_1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowCalPoint1_1_4.ForeColor = System.Drawing.Color.Blue
        Me.lblLowCalPoint1_1_4.Location = New System.Drawing.Point(369, 257)
        Me.lblLowCalPoint1_1_4.Name = "lblLowCalPoint1_1_4"
        Me.lblLowCalPoint1_1_4.Size = New System.Drawing.Size(76, 20)
        Me.lblLowCalPoint1_1_4.TabIndex = 210
        Me.lblLowCalPoint1_1_4.Text = "x"
        Me.lblLowCalPoint1_1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputScaledMax4
        '
        Me.lblInputScaledMax4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputScaledMax4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputScaledMax4.ForeColor = System.Drawing.Color.Blue
        Me.lblInputScaledMax4.Location = New System.Drawing.Point(369, 238)
        Me.lblInputScaledMax4.Name = "lblInputScaledMax4"
        Me.lblInputScaledMax4.Size = New System.Drawing.Size(76, 20)
        Me.lblInputScaledMax4.TabIndex = 209
        Me.lblInputScaledMax4.Text = "x"
        Me.lblInputScaledMax4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputMax4
        '
        Me.lblInputMax4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputMax4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputMax4.ForeColor = System.Drawing.Color.Blue
        Me.lblInputMax4.Location = New System.Drawing.Point(369, 219)
        Me.lblInputMax4.Name = "lblInputMax4"
        Me.lblInputMax4.Size = New System.Drawing.Size(76, 20)
        Me.lblInputMax4.TabIndex = 208
        Me.lblInputMax4.Text = "x"
        Me.lblInputMax4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputScaledMin4
        '
        Me.lblInputScaledMin4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputScaledMin4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputScaledMin4.ForeColor = System.Drawing.Color.Blue
        Me.lblInputScaledMin4.Location = New System.Drawing.Point(369, 200)
        Me.lblInputScaledMin4.Name = "lblInputScaledMin4"
        Me.lblInputScaledMin4.Size = New System.Drawing.Size(76, 20)
        Me.lblInputScaledMin4.TabIndex = 207
        Me.lblInputScaledMin4.Text = "x"
        Me.lblInputScaledMin4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputMin4
        '
        Me.lblInputMin4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputMin4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputMin4.ForeColor = System.Drawing.Color.Blue
        Me.lblInputMin4.Location = New System.Drawing.Point(369, 181)
        Me.lblInputMin4.Name = "lblInputMin4"
        Me.lblInputMin4.Size = New System.Drawing.Size(76, 20)
        Me.lblInputMin4.TabIndex = 206
        Me.lblInputMin4.Text = "x"
        Me.lblInputMin4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputType4
        '
        Me.lblInputType4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputType4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputType4.ForeColor = System.Drawing.Color.Blue
        Me.lblInputType4.Location = New System.Drawing.Point(369, 162)
        Me.lblInputType4.Name = "lblInputType4"
        Me.lblInputType4.Size = New System.Drawing.Size(76, 20)
        Me.lblInputType4.TabIndex = 205
        Me.lblInputType4.Text = "x"
        Me.lblInputType4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblConnectorHwdInputMax4
        '
        Me.lblConnectorHwdInputMax4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConnectorHwdInputMax4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConnectorHwdInputMax4.ForeColor = System.Drawing.Color.Blue
        Me.lblConnectorHwdInputMax4.Location = New System.Drawing.Point(369, 143)
        Me.lblConnectorHwdInputMax4.Name = "lblConnectorHwdInputMax4"
        Me.lblConnectorHwdInputMax4.Size = New System.Drawing.Size(76, 20)
        Me.lblConnectorHwdInputMax4.TabIndex = 204
        Me.lblConnectorHwdInputMax4.Text = "x"
        Me.lblConnectorHwdInputMax4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblADCHwdPinMax4
        '
        Me.lblADCHwdPinMax4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblADCHwdPinMax4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblADCHwdPinMax4.ForeColor = System.Drawing.Color.Blue
        Me.lblADCHwdPinMax4.Location = New System.Drawing.Point(369, 124)
        Me.lblADCHwdPinMax4.Name = "lblADCHwdPinMax4"
        Me.lblADCHwdPinMax4.Size = New System.Drawing.Size(76, 20)
        Me.lblADCHwdPinMax4.TabIndex = 203
        Me.lblADCHwdPinMax4.Text = "x"
        Me.lblADCHwdPinMax4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblConnectorHwdInputMin4
        '
        Me.lblConnectorHwdInputMin4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConnectorHwdInputMin4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConnectorHwdInputMin4.ForeColor = System.Drawing.Color.Blue
        Me.lblConnectorHwdInputMin4.Location = New System.Drawing.Point(369, 105)
        Me.lblConnectorHwdInputMin4.Name = "lblConnectorHwdInputMin4"
        Me.lblConnectorHwdInputMin4.Size = New System.Drawing.Size(76, 20)
        Me.lblConnectorHwdInputMin4.TabIndex = 202
        Me.lblConnectorHwdInputMin4.Text = "x"
        Me.lblConnectorHwdInputMin4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblADCHwdPinMin4
        '
        Me.lblADCHwdPinMin4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblADCHwdPinMin4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblADCHwdPinMin4.ForeColor = System.Drawing.Color.Blue
        Me.lblADCHwdPinMin4.Location = New System.Drawing.Point(369, 86)
        Me.lblADCHwdPinMin4.Name = "lblADCHwdPinMin4"
        Me.lblADCHwdPinMin4.Size = New System.Drawing.Size(76, 20)
        Me.lblADCHwdPinMin4.TabIndex = 201
        Me.lblADCHwdPinMin4.Text = "x"
        Me.lblADCHwdPinMin4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputVrefVolts4
        '
        Me.lblInputVrefVolts4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputVrefVolts4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputVrefVolts4.ForeColor = System.Drawing.Color.Blue
        Me.lblInputVrefVolts4.Location = New System.Drawing.Point(369, 67)
        Me.lblInputVrefVolts4.Name = "lblInputVrefVolts4"
        Me.lblInputVrefVolts4.Size = New System.Drawing.Size(76, 20)
        Me.lblInputVrefVolts4.TabIndex = 200
        Me.lblInputVrefVolts4.Text = "x"
        Me.lblInputVrefVolts4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputFullScale4
        '
        Me.lblInputFullScale4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputFullScale4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputFullScale4.ForeColor = System.Drawing.Color.Blue
        Me.lblInputFullScale4.Location = New System.Drawing.Point(369, 48)
        Me.lblInputFullScale4.Name = "lblInputFullScale4"
        Me.lblInputFullScale4.Size = New System.Drawing.Size(76, 20)
        Me.lblInputFullScale4.TabIndex = 199
        Me.lblInputFullScale4.Text = "x"
        Me.lblInputFullScale4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMaxInputRail3
        '
        Me.lblMaxInputRail3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMaxInputRail3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxInputRail3.ForeColor = System.Drawing.Color.Blue
        Me.lblMaxInputRail3.Location = New System.Drawing.Point(294, 352)
        Me.lblMaxInputRail3.Name = "lblMaxInputRail3"
        Me.lblMaxInputRail3.Size = New System.Drawing.Size(76, 20)
        Me.lblMaxInputRail3.TabIndex = 198
        Me.lblMaxInputRail3.Text = "x"
        Me.lblMaxInputRail3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMinInputRail3
        '
        Me.lblMinInputRail3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMinInputRail3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinInputRail3.ForeColor = System.Drawing.Color.Blue
        Me.lblMinInputRail3.Location = New System.Drawing.Point(294, 333)
        Me.lblMinInputRail3.Name = "lblMinInputRail3"
        Me.lblMinInputRail3.Size = New System.Drawing.Size(76, 20)
        Me.lblMinInputRail3.TabIndex = 197
        Me.lblMinInputRail3.Text = "x"
        Me.lblMinInputRail3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHighCalPoint2_2_3
        '
        Me.lblHighCalPoint2_2_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHighCalPoint2_2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighCalPoint2_2_3.ForeColor = System.Drawing.Color.Blue
        Me.lblHighCalPoint2_2_3.Location = New System.Drawing.Point(294, 314)
        Me.lblHighCalPoint2_2_3.Name = "lblHighCalPoint2_2_3"
        Me.lblHighCalPoint2_2_3.Size = New System.Drawing.Size(76, 20)
        Me.lblHighCalPoint2_2_3.TabIndex = 196
        Me.lblHighCalPoint2_2_3.Text = "x"
        Me.lblHighCalPoint2_2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHighCalPoint2_1_3
        '
        Me.lblHighCalPoint2_1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHighCalPoint2_1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighCalPoint2_1_3.ForeColor = System.Drawing.Color.Blue
        Me.lblHighCalPoint2_1_3.Location = New System.Drawing.Point(294, 295)
        Me.lblHighCalPoint2_1_3.Name = "lblHighCalPoint2_1_3"
        Me.lblHighCalPoint2_1_3.Size = New System.Drawing.Size(76, 20)
        Me.lblHighCalPoint2_1_3.TabIndex = 195
        Me.lblHighCalPoint2_1_3.Text = "x"
        Me.lblHighCalPoint2_1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLowCalPoint1_2_3
        '
        Me.lblLowCalPoint1_2_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLowCalPoint1_2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowCalPoint1_2_3.ForeColor = System.Drawing.Color.Blue
        Me.lblLowCalPoint1_2_3.Location = New System.Drawing.Point(294, 276)
        Me.lblLowCalPoint1_2_3.Name = "lblLowCalPoint1_2_3"
        Me.lblLowCalPoint1_2_3.Size = New System.Drawing.Size(76, 20)
        Me.lblLowCalPoint1_2_3.TabIndex = 194
        Me.lblLowCalPoint1_2_3.Text = "x"
        Me.lblLowCalPoint1_2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLowCalPoint1_1_3
        '
        Me.lblLowCalPoint1_1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLowCalPoint1_1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowCalPoint1_1_3.ForeColor = System.Drawing.Color.Blue
        Me.lblLowCalPoint1_1_3.Location = New System.Drawing.Point(294, 257)
        Me.lblLowCalPoint1_1_3.Name = "lblLowCalPoint1_1_3"
        Me.lblLowCalPoint1_1_3.Size = New System.Drawing.Size(76, 20)
        Me.lblLowCalPoint1_1_3.TabIndex = 193
        Me.lblLowCalPoint1_1_3.Text = "x"
        Me.lblLowCalPoint1_1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputScaledMax3
        '
        Me.lblInputScaledMax3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputScaledMax3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputScaledMax3.ForeColor = System.Drawing.Color.Blue
        Me.lblInputScaledMax3.Location = New System.Drawing.Point(294, 238)
        Me.lblInputScaledMax3.Name = "lblInputScaledMax3"
        Me.lblInputScaledMax3.Size = New System.Drawing.Size(76, 20)
        Me.lblInputScaledMax3.TabIndex = 192
        Me.lblInputScaledMax3.Text = "x"
        Me.lblInputScaledMax3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputMax3
        '
        Me.lblInputMax3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputMax3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputMax3.ForeColor = System.Drawing.Color.Blue
        Me.lblInputMax3.Location = New System.Drawing.Point(294, 219)
        Me.lblInputMax3.Name = "lblInputMax3"
        Me.lblInputMax3.Size = New System.Drawing.Size(76, 20)
        Me.lblInputMax3.TabIndex = 191
        Me.lblInputMax3.Text = "x"
        Me.lblInputMax3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputScaledMin3
        '
        Me.lblInputScaledMin3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputScaledMin3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputScaledMin3.ForeColor = System.Drawing.Color.Blue
        Me.lblInputScaledMin3.Location = New System.Drawing.Point(294, 200)
        Me.lblInputScaledMin3.Name = "lblInputScaledMin3"
        Me.lblInputScaledMin3.Size = New System.Drawing.Size(76, 20)
        Me.lblInputScaledMin3.TabIndex = 190
        Me.lblInputScaledMin3.Text = "x"
        Me.lblInputScaledMin3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputMin3
        '
        Me.lblInputMin3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputMin3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputMin3.ForeColor = System.Drawing.Color.Blue
        Me.lblInputMin3.Location = New System.Drawing.Point(294, 181)
        Me.lblInputMin3.Name = "lblInputMin3"
        Me.lblInputMin3.Size = New System.Drawing.Size(76, 20)
        Me.lblInputMin3.TabIndex = 189
        Me.lblInputMin3.Text = "x"
        Me.lblInputMin3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputType3
        '
        Me.lblInputType3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputType3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputType3.ForeColor = System.Drawing.Color.Blue
        Me.lblInputType3.Location = New System.Drawing.Point(294, 162)
        Me.lblInputType3.Name = "lblInputType3"
        Me.lblInputType3.Size = New System.Drawing.Size(76, 20)
        Me.lblInputType3.TabIndex = 188
        Me.lblInputType3.Text = "x"
        Me.lblInputType3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblConnectorHwdInputMax3
        '
        Me.lblConnectorHwdInputMax3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConnectorHwdInputMax3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConnectorHwdInputMax3.ForeColor = System.Drawing.Color.Blue
        Me.lblConnectorHwdInputMax3.Location = New System.Drawing.Point(294, 143)
        Me.lblConnectorHwdInputMax3.Name = "lblConnectorHwdInputMax3"
        Me.lblConnectorHwdInputMax3.Size = New System.Drawing.Size(76, 20)
        Me.lblConnectorHwdInputMax3.TabIndex = 187
        Me.lblConnectorHwdInputMax3.Text = "x"
        Me.lblConnectorHwdInputMax3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblADCHwdPinMax3
        '
        Me.lblADCHwdPinMax3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblADCHwdPinMax3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblADCHwdPinMax3.ForeColor = System.Drawing.Color.Blue
        Me.lblADCHwdPinMax3.Location = New System.Drawing.Point(294, 124)
        Me.lblADCHwdPinMax3.Name = "lblADCHwdPinMax3"
        Me.lblADCHwdPinMax3.Size = New System.Drawing.Size(76, 20)
        Me.lblADCHwdPinMax3.TabIndex = 186
        Me.lblADCHwdPinMax3.Text = "x"
        Me.lblADCHwdPinMax3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblConnectorHwdInputMin3
        '
        Me.lblConnectorHwdInputMin3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConnectorHwdInputMin3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConnectorHwdInputMin3.ForeColor = System.Drawing.Color.Blue
        Me.lblConnectorHwdInputMin3.Location = New System.Drawing.Point(294, 105)
        Me.lblConnectorHwdInputMin3.Name = "lblConnectorHwdInputMin3"
        Me.lblConnectorHwdInputMin3.Size = New System.Drawing.Size(76, 20)
        Me.lblConnectorHwdInputMin3.TabIndex = 185
        Me.lblConnectorHwdInputMin3.Text = "x"
        Me.lblConnectorHwdInputMin3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblADCHwdPinMin3
        '
        Me.lblADCHwdPinMin3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblADCHwdPinMin3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblADCHwdPinMin3.ForeColor = System.Drawing.Color.Blue
        Me.lblADCHwdPinMin3.Location = New System.Drawing.Point(294, 86)
        Me.lblADCHwdPinMin3.Name = "lblADCHwdPinMin3"
        Me.lblADCHwdPinMin3.Size = New System.Drawing.Size(76, 20)
        Me.lblADCHwdPinMin3.TabIndex = 184
        Me.lblADCHwdPinMin3.Text = "x"
        Me.lblADCHwdPinMin3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputVrefVolts3
        '
        Me.lblInputVrefVolts3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputVrefVolts3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputVrefVolts3.ForeColor = System.Drawing.Color.Blue
        Me.lblInputVrefVolts3.Location = New System.Drawing.Point(294, 67)
        Me.lblInputVrefVolts3.Name = "lblInputVrefVolts3"
        Me.lblInputVrefVolts3.Size = New System.Drawing.Size(76, 20)
        Me.lblInputVrefVolts3.TabIndex = 183
        Me.lblInputVrefVolts3.Text = "x"
        Me.lblInputVrefVolts3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputFullScale3
        '
        Me.lblInputFullScale3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputFullScale3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputFullScale3.ForeColor = System.Drawing.Color.Blue
        Me.lblInputFullScale3.Location = New System.Drawing.Point(294, 48)
        Me.lblInputFullScale3.Name = "lblInputFullScale3"
        Me.lblInputFullScale3.Size = New System.Drawing.Size(76, 20)
        Me.lblInputFullScale3.TabIndex = 182
        Me.lblInputFullScale3.Text = "x"
        Me.lblInputFullScale3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMaxInputRail2
        '
        Me.lblMaxInputRail2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMaxInputRail2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxInputRail2.ForeColor = System.Drawing.Color.Blue
        Me.lblMaxInputRail2.Location = New System.Drawing.Point(219, 352)
        Me.lblMaxInputRail2.Name = "lblMaxInputRail2"
        Me.lblMaxInputRail2.Size = New System.Drawing.Size(76, 20)
        Me.lblMaxInputRail2.TabIndex = 181
        Me.lblMaxInputRail2.Text = "x"
        Me.lblMaxInputRail2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMinInputRail2
        '
        Me.lblMinInputRail2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMinInputRail2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinInputRail2.ForeColor = System.Drawing.Color.Blue
        Me.lblMinInputRail2.Location = New System.Drawing.Point(219, 333)
        Me.lblMinInputRail2.Name = "lblMinInputRail2"
        Me.lblMinInputRail2.Size = New System.Drawing.Size(76, 20)
        Me.lblMinInputRail2.TabIndex = 180
        Me.lblMinInputRail2.Text = "x"
        Me.lblMinInputRail2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHighCalPoint2_2_2
        '
        Me.lblHighCalPoint2_2_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHighCalPoint2_2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighCalPoint2_2_2.ForeColor = System.Drawing.Color.Blue
        Me.lblHighCalPoint2_2_2.Location = New System.Drawing.Point(219, 314)
        Me.lblHighCalPoint2_2_2.Name = "lblHighCalPoint2_2_2"
        Me.lblHighCalPoint2_2_2.Size = New System.Drawing.Size(76, 20)
        Me.lblHighCalPoint2_2_2.TabIndex = 179
        Me.lblHighCalPoint2_2_2.Text = "x"
        Me.lblHighCalPoint2_2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHighCalPoint2_1_2
        '
        Me.lblHighCalPoint2_1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHighCalPoint2_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighCalPoint2_1_2.ForeColor = System.Drawing.Color.Blue
        Me.lblHighCalPoint2_1_2.Location = New System.Drawing.Point(219, 295)
        Me.lblHighCalPoint2_1_2.Name = "lblHighCalPoint2_1_2"
        Me.lblHighCalPoint2_1_2.Size = New System.Drawing.Size(76, 20)
        Me.lblHighCalPoint2_1_2.TabIndex = 178
        Me.lblHighCalPoint2_1_2.Text = "x"
        Me.lblHighCalPoint2_1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLowCalPoint1_2_2
        '
        Me.lblLowCalPoint1_2_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLowCalPoint1_2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowCalPoint1_2_2.ForeColor = System.Drawing.Color.Blue
        Me.lblLowCalPoint1_2_2.Location = New System.Drawing.Point(219, 276)
        Me.lblLowCalPoint1_2_2.Name = "lblLowCalPoint1_2_2"
        Me.lblLowCalPoint1_2_2.Size = New System.Drawing.Size(76, 20)
        Me.lblLowCalPoint1_2_2.TabIndex = 177
        Me.lblLowCalPoint1_2_2.Text = "x"
        Me.lblLowCalPoint1_2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLowCalPoint1_1_2
        '
        Me.lblLowCalPoint1_1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLowCalPoint1_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowCalPoint1_1_2.ForeColor = System.Drawing.Color.Blue
        Me.lblLowCalPoint1_1_2.Location = New System.Drawing.Point(219, 257)
        Me.lblLowCalPoint1_1_2.Name = "lblLowCalPoint1_1_2"
        Me.lblLowCalPoint1_1_2.Size = New System.Drawing.Size(76, 20)
        Me.lblLowCalPoint1_1_2.TabIndex = 176
        Me.lblLowCalPoint1_1_2.Text = "x"
        Me.lblLowCalPoint1_1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputScaledMax2
        '
        Me.lblInputScaledMax2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputScaledMax2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputScaledMax2.ForeColor = System.Drawing.Color.Blue
        Me.lblInputScaledMax2.Location = New System.Drawing.Point(219, 238)
        Me.lblInputScaledMax2.Name = "lblInputScaledMax2"
        Me.lblInputScaledMax2.Size = New System.Drawing.Size(76, 20)
        Me.lblInputScaledMax2.TabIndex = 175
        Me.lblInputScaledMax2.Text = "x"
        Me.lblInputScaledMax2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputMax2
        '
        Me.lblInputMax2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputMax2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputMax2.ForeColor = System.Drawing.Color.Blue
        Me.lblInputMax2.Location = New System.Drawing.Point(219, 219)
        Me.lblInputMax2.Name = "lblInputMax2"
        Me.lblInputMax2.Size = New System.Drawing.Size(76, 20)
        Me.lblInputMax2.TabIndex = 174
        Me.lblInputMax2.Text = "x"
        Me.lblInputMax2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputScaledMin2
        '
        Me.lblInputScaledMin2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputScaledMin2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputScaledMin2.ForeColor = System.Drawing.Color.Blue
        Me.lblInputScaledMin2.Location = New System.Drawing.Point(219, 200)
        Me.lblInputScaledMin2.Name = "lblInputScaledMin2"
        Me.lblInputScaledMin2.Size = New System.Drawing.Size(76, 20)
        Me.lblInputScaledMin2.TabIndex = 173
        Me.lblInputScaledMin2.Text = "x"
        Me.lblInputScaledMin2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputMin2
        '
        Me.lblInputMin2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputMin2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputMin2.ForeColor = System.Drawing.Color.Blue
        Me.lblInputMin2.Location = New System.Drawing.Point(219, 181)
        Me.lblInputMin2.Name = "lblInputMin2"
        Me.lblInputMin2.Size = New System.Drawing.Size(76, 20)
        Me.lblInputMin2.TabIndex = 172
        Me.lblInputMin2.Text = "x"
        Me.lblInputMin2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputType2
        '
        Me.lblInputType2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputType2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputType2.ForeColor = System.Drawing.Color.Blue
        Me.lblInputType2.Location = New System.Drawing.Point(219, 162)
    End Sub

End Class
