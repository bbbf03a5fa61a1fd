Partial Class frmViewControllerParameters
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'lblInputType2
        '
        Me.lblInputType2.Name = "lblInputType2"
        Me.lblInputType2.Size = New System.Drawing.Size(76, 20)
        Me.lblInputType2.TabIndex = 171
        Me.lblInputType2.Text = "x"
        Me.lblInputType2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblConnectorHwdInputMax2
        '
        Me.lblConnectorHwdInputMax2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConnectorHwdInputMax2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConnectorHwdInputMax2.ForeColor = System.Drawing.Color.Blue
        Me.lblConnectorHwdInputMax2.Location = New System.Drawing.Point(219, 143)
        Me.lblConnectorHwdInputMax2.Name = "lblConnectorHwdInputMax2"
        Me.lblConnectorHwdInputMax2.Size = New System.Drawing.Size(76, 20)
        Me.lblConnectorHwdInputMax2.TabIndex = 170
        Me.lblConnectorHwdInputMax2.Text = "x"
        Me.lblConnectorHwdInputMax2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblADCHwdPinMax2
        '
        Me.lblADCHwdPinMax2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblADCHwdPinMax2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblADCHwdPinMax2.ForeColor = System.Drawing.Color.Blue
        Me.lblADCHwdPinMax2.Location = New System.Drawing.Point(219, 124)
        Me.lblADCHwdPinMax2.Name = "lblADCHwdPinMax2"
        Me.lblADCHwdPinMax2.Size = New System.Drawing.Size(76, 20)
        Me.lblADCHwdPinMax2.TabIndex = 169
        Me.lblADCHwdPinMax2.Text = "x"
        Me.lblADCHwdPinMax2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblConnectorHwdInputMin2
        '
        Me.lblConnectorHwdInputMin2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConnectorHwdInputMin2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConnectorHwdInputMin2.ForeColor = System.Drawing.Color.Blue
        Me.lblConnectorHwdInputMin2.Location = New System.Drawing.Point(219, 105)
        Me.lblConnectorHwdInputMin2.Name = "lblConnectorHwdInputMin2"
        Me.lblConnectorHwdInputMin2.Size = New System.Drawing.Size(76, 20)
        Me.lblConnectorHwdInputMin2.TabIndex = 168
        Me.lblConnectorHwdInputMin2.Text = "x"
        Me.lblConnectorHwdInputMin2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblADCHwdPinMin2
        '
        Me.lblADCHwdPinMin2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblADCHwdPinMin2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblADCHwdPinMin2.ForeColor = System.Drawing.Color.Blue
        Me.lblADCHwdPinMin2.Location = New System.Drawing.Point(219, 86)
        Me.lblADCHwdPinMin2.Name = "lblADCHwdPinMin2"
        Me.lblADCHwdPinMin2.Size = New System.Drawing.Size(76, 20)
        Me.lblADCHwdPinMin2.TabIndex = 167
        Me.lblADCHwdPinMin2.Text = "x"
        Me.lblADCHwdPinMin2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputVrefVolts2
        '
        Me.lblInputVrefVolts2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputVrefVolts2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputVrefVolts2.ForeColor = System.Drawing.Color.Blue
        Me.lblInputVrefVolts2.Location = New System.Drawing.Point(219, 67)
        Me.lblInputVrefVolts2.Name = "lblInputVrefVolts2"
        Me.lblInputVrefVolts2.Size = New System.Drawing.Size(76, 20)
        Me.lblInputVrefVolts2.TabIndex = 166
        Me.lblInputVrefVolts2.Text = "x"
        Me.lblInputVrefVolts2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputFullScale2
        '
        Me.lblInputFullScale2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputFullScale2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputFullScale2.ForeColor = System.Drawing.Color.Blue
        Me.lblInputFullScale2.Location = New System.Drawing.Point(219, 48)
        Me.lblInputFullScale2.Name = "lblInputFullScale2"
        Me.lblInputFullScale2.Size = New System.Drawing.Size(76, 20)
        Me.lblInputFullScale2.TabIndex = 165
        Me.lblInputFullScale2.Text = "x"
        Me.lblInputFullScale2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMaxInputRail1
        '
        Me.lblMaxInputRail1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMaxInputRail1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxInputRail1.ForeColor = System.Drawing.Color.Blue
        Me.lblMaxInputRail1.Location = New System.Drawing.Point(144, 352)
        Me.lblMaxInputRail1.Name = "lblMaxInputRail1"
        Me.lblMaxInputRail1.Size = New System.Drawing.Size(76, 20)
        Me.lblMaxInputRail1.TabIndex = 163
        Me.lblMaxInputRail1.Text = "x"
        Me.lblMaxInputRail1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label292.Location = New System.Drawing.Point(64, 356)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(79, 13)
        Me.Label292.TabIndex = 164
        Me.Label292.Text = "Max Input (rail):"
        '
        'lblMinInputRail1
        '
        Me.lblMinInputRail1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMinInputRail1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinInputRail1.ForeColor = System.Drawing.Color.Blue
        Me.lblMinInputRail1.Location = New System.Drawing.Point(144, 333)
        Me.lblMinInputRail1.Name = "lblMinInputRail1"
        Me.lblMinInputRail1.Size = New System.Drawing.Size(76, 20)
        Me.lblMinInputRail1.TabIndex = 161
        Me.lblMinInputRail1.Text = "x"
        Me.lblMinInputRail1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label293.Location = New System.Drawing.Point(68, 337)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(76, 13)
        Me.Label293.TabIndex = 162
        Me.Label293.Text = "Min Input (rail):"
        '
        'lblHighCalPoint2_2_1
        '
        Me.lblHighCalPoint2_2_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHighCalPoint2_2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighCalPoint2_2_1.ForeColor = System.Drawing.Color.Blue
        Me.lblHighCalPoint2_2_1.Location = New System.Drawing.Point(144, 314)
        Me.lblHighCalPoint2_2_1.Name = "lblHighCalPoint2_2_1"
        Me.lblHighCalPoint2_2_1.Size = New System.Drawing.Size(76, 20)
        Me.lblHighCalPoint2_2_1.TabIndex = 159
        Me.lblHighCalPoint2_2_1.Text = "x"
        Me.lblHighCalPoint2_2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label294.Location = New System.Drawing.Point(48, 318)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(95, 13)
        Me.Label294.TabIndex = 160
        Me.Label294.Text = "High Cal Point 2.2:"
        '
        'lblHighCalPoint2_1_1
        '
        Me.lblHighCalPoint2_1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHighCalPoint2_1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighCalPoint2_1_1.ForeColor = System.Drawing.Color.Blue
        Me.lblHighCalPoint2_1_1.Location = New System.Drawing.Point(144, 295)
        Me.lblHighCalPoint2_1_1.Name = "lblHighCalPoint2_1_1"
        Me.lblHighCalPoint2_1_1.Size = New System.Drawing.Size(76, 20)
        Me.lblHighCalPoint2_1_1.TabIndex = 157
        Me.lblHighCalPoint2_1_1.Text = "x"
        Me.lblHighCalPoint2_1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label295.Location = New System.Drawing.Point(48, 299)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(95, 13)
        Me.Label295.TabIndex = 158
        Me.Label295.Text = "High Cal Point 2.1:"
        '
        'lblLowCalPoint1_2_1
        '
        Me.lblLowCalPoint1_2_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLowCalPoint1_2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowCalPoint1_2_1.ForeColor = System.Drawing.Color.Blue
        Me.lblLowCalPoint1_2_1.Location = New System.Drawing.Point(144, 276)
        Me.lblLowCalPoint1_2_1.Name = "lblLowCalPoint1_2_1"
        Me.lblLowCalPoint1_2_1.Size = New System.Drawing.Size(76, 20)
        Me.lblLowCalPoint1_2_1.TabIndex = 155
        Me.lblLowCalPoint1_2_1.Text = "x"
        Me.lblLowCalPoint1_2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label296.Location = New System.Drawing.Point(48, 280)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(93, 13)
        Me.Label296.TabIndex = 156
        Me.Label296.Text = "Low Cal Point 1.2:"
        '
        'lblLowCalPoint1_1_1
        '
        Me.lblLowCalPoint1_1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLowCalPoint1_1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowCalPoint1_1_1.ForeColor = System.Drawing.Color.Blue
        Me.lblLowCalPoint1_1_1.Location = New System.Drawing.Point(144, 257)
        Me.lblLowCalPoint1_1_1.Name = "lblLowCalPoint1_1_1"
        Me.lblLowCalPoint1_1_1.Size = New System.Drawing.Size(76, 20)
        Me.lblLowCalPoint1_1_1.TabIndex = 153
        Me.lblLowCalPoint1_1_1.Text = "x"
        Me.lblLowCalPoint1_1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label297.Location = New System.Drawing.Point(48, 261)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(93, 13)
        Me.Label297.TabIndex = 154
        Me.Label297.Text = "Low Cal Point 1.1:"
        '
        'lblInputScaledMax1
        '
        Me.lblInputScaledMax1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputScaledMax1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputScaledMax1.ForeColor = System.Drawing.Color.Blue
        Me.lblInputScaledMax1.Location = New System.Drawing.Point(144, 238)
        Me.lblInputScaledMax1.Name = "lblInputScaledMax1"
        Me.lblInputScaledMax1.Size = New System.Drawing.Size(76, 20)
        Me.lblInputScaledMax1.TabIndex = 151
        Me.lblInputScaledMax1.Text = "x"
        Me.lblInputScaledMax1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label298
        '
        Me.Label298.AutoSize = True
        Me.Label298.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label298.Location = New System.Drawing.Point(48, 242)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(93, 13)
        Me.Label298.TabIndex = 152
        Me.Label298.Text = "Input Scaled Max:"
        '
        'lblInputMax1
        '
        Me.lblInputMax1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputMax1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputMax1.ForeColor = System.Drawing.Color.Blue
        Me.lblInputMax1.Location = New System.Drawing.Point(144, 219)
        Me.lblInputMax1.Name = "lblInputMax1"
        Me.lblInputMax1.Size = New System.Drawing.Size(76, 20)
        Me.lblInputMax1.TabIndex = 149
        Me.lblInputMax1.Text = "x"
        Me.lblInputMax1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label299.Location = New System.Drawing.Point(84, 223)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(57, 13)
        Me.Label299.TabIndex = 150
        Me.Label299.Text = "Input Max:"
        '
        'lblInputScaledMin1
        '
        Me.lblInputScaledMin1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputScaledMin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputScaledMin1.ForeColor = System.Drawing.Color.Blue
        Me.lblInputScaledMin1.Location = New System.Drawing.Point(144, 200)
        Me.lblInputScaledMin1.Name = "lblInputScaledMin1"
        Me.lblInputScaledMin1.Size = New System.Drawing.Size(76, 20)
        Me.lblInputScaledMin1.TabIndex = 147
        Me.lblInputScaledMin1.Text = "x"
        Me.lblInputScaledMin1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label300.Location = New System.Drawing.Point(52, 204)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(90, 13)
        Me.Label300.TabIndex = 148
        Me.Label300.Text = "Input Scaled Min:"
        '
        'lblInputMin1
        '
        Me.lblInputMin1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputMin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputMin1.ForeColor = System.Drawing.Color.Blue
        Me.lblInputMin1.Location = New System.Drawing.Point(144, 181)
        Me.lblInputMin1.Name = "lblInputMin1"
        Me.lblInputMin1.Size = New System.Drawing.Size(76, 20)
        Me.lblInputMin1.TabIndex = 145
        Me.lblInputMin1.Text = "x"
        Me.lblInputMin1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label301.Location = New System.Drawing.Point(88, 185)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(54, 13)
        Me.Label301.TabIndex = 146
        Me.Label301.Text = "Input Min:"
        '
        'lblInputType1
        '
        Me.lblInputType1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputType1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputType1.ForeColor = System.Drawing.Color.Blue
        Me.lblInputType1.Location = New System.Drawing.Point(144, 162)
        Me.lblInputType1.Name = "lblInputType1"
        Me.lblInputType1.Size = New System.Drawing.Size(76, 20)
        Me.lblInputType1.TabIndex = 143
        Me.lblInputType1.Text = "x"
        Me.lblInputType1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label302.Location = New System.Drawing.Point(80, 166)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(61, 13)
        Me.Label302.TabIndex = 144
        Me.Label302.Text = "Input Type:"
        '
        'lblConnectorHwdInputMax1
        '
        Me.lblConnectorHwdInputMax1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConnectorHwdInputMax1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConnectorHwdInputMax1.ForeColor = System.Drawing.Color.Blue
        Me.lblConnectorHwdInputMax1.Location = New System.Drawing.Point(144, 143)
        Me.lblConnectorHwdInputMax1.Name = "lblConnectorHwdInputMax1"
        Me.lblConnectorHwdInputMax1.Size = New System.Drawing.Size(76, 20)
        Me.lblConnectorHwdInputMax1.TabIndex = 141
        Me.lblConnectorHwdInputMax1.Text = "x"
        Me.lblConnectorHwdInputMax1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label303.Location = New System.Drawing.Point(4, 147)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(137, 13)
        Me.Label303.TabIndex = 142
        Me.Label303.Text = "Connector Hwd. Input Max:"
        '
        'lblADCHwdPinMax1
        '
        Me.lblADCHwdPinMax1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblADCHwdPinMax1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblADCHwdPinMax1.ForeColor = System.Drawing.Color.Blue
        Me.lblADCHwdPinMax1.Location = New System.Drawing.Point(144, 124)
        Me.lblADCHwdPinMax1.Name = "lblADCHwdPinMax1"
        Me.lblADCHwdPinMax1.Size = New System.Drawing.Size(76, 20)
        Me.lblADCHwdPinMax1.TabIndex = 139
        Me.lblADCHwdPinMax1.Text = "x"
        Me.lblADCHwdPinMax1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label304.Location = New System.Drawing.Point(40, 128)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(101, 13)
        Me.Label304.TabIndex = 140
        Me.Label304.Text = "ADC Hwd. Pin Max:"
        '
        'lblConnectorHwdInputMin1
        '
        Me.lblConnectorHwdInputMin1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConnectorHwdInputMin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConnectorHwdInputMin1.ForeColor = System.Drawing.Color.Blue
        Me.lblConnectorHwdInputMin1.Location = New System.Drawing.Point(144, 105)
        Me.lblConnectorHwdInputMin1.Name = "lblConnectorHwdInputMin1"
        Me.lblConnectorHwdInputMin1.Size = New System.Drawing.Size(76, 20)
        Me.lblConnectorHwdInputMin1.TabIndex = 137
        Me.lblConnectorHwdInputMin1.Text = "x"
        Me.lblConnectorHwdInputMin1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label305.Location = New System.Drawing.Point(8, 109)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(134, 13)
        Me.Label305.TabIndex = 138
        Me.Label305.Text = "Connector Hwd. Input Min:"
        '
        'lblADCHwdPinMin1
        '
        Me.lblADCHwdPinMin1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblADCHwdPinMin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblADCHwdPinMin1.ForeColor = System.Drawing.Color.Blue
        Me.lblADCHwdPinMin1.Location = New System.Drawing.Point(144, 86)
        Me.lblADCHwdPinMin1.Name = "lblADCHwdPinMin1"
        Me.lblADCHwdPinMin1.Size = New System.Drawing.Size(76, 20)
        Me.lblADCHwdPinMin1.TabIndex = 135
        Me.lblADCHwdPinMin1.Text = "x"
        Me.lblADCHwdPinMin1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label306.Location = New System.Drawing.Point(44, 90)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(98, 13)
        Me.Label306.TabIndex = 136
        Me.Label306.Text = "ADC Hwd. Pin Min:"
        '
        'lblInputVrefVolts1
        '
        Me.lblInputVrefVolts1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputVrefVolts1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputVrefVolts1.ForeColor = System.Drawing.Color.Blue
        Me.lblInputVrefVolts1.Location = New System.Drawing.Point(144, 67)
        Me.lblInputVrefVolts1.Name = "lblInputVrefVolts1"
        Me.lblInputVrefVolts1.Size = New System.Drawing.Size(76, 20)
        Me.lblInputVrefVolts1.TabIndex = 133
        Me.lblInputVrefVolts1.Text = "x"
        Me.lblInputVrefVolts1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label307.Location = New System.Drawing.Point(60, 71)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(82, 13)
        Me.Label307.TabIndex = 134
        Me.Label307.Text = "Input Vref Volts:"
        '
        'lblInputFullScale1
        '
        Me.lblInputFullScale1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputFullScale1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputFullScale1.ForeColor = System.Drawing.Color.Blue
        Me.lblInputFullScale1.Location = New System.Drawing.Point(144, 48)
        Me.lblInputFullScale1.Name = "lblInputFullScale1"
        Me.lblInputFullScale1.Size = New System.Drawing.Size(76, 20)
        Me.lblInputFullScale1.TabIndex = 131
        Me.lblInputFullScale1.Text = "x"
        Me.lblInputFullScale1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label308.Location = New System.Drawing.Point(60, 52)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(83, 13)
        Me.Label308.TabIndex = 132
        Me.Label308.Text = "Input Full Scale:"
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label309.Location = New System.Drawing.Point(381, 20)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(51, 26)
        Me.Label309.TabIndex = 130
        Me.Label309.Text = "ANALOG" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "INPUT 4"
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label310.Location = New System.Drawing.Point(306, 20)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(51, 26)
        Me.Label310.TabIndex = 129
        Me.Label310.Text = "ANALOG" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "INPUT 3"
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label311.Location = New System.Drawing.Point(231, 20)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(51, 26)
        Me.Label311.TabIndex = 128
        Me.Label311.Text = "ANALOG" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "INPUT 2"
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label312.Location = New System.Drawing.Point(156, 20)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(51, 26)
        Me.Label312.TabIndex = 127
        Me.Label312.Text = "ANALOG" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "INPUT 1"
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label313.Location = New System.Drawing.Point(4, 0)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(255, 17)
        Me.Label313.TabIndex = 112
        Me.Label313.Text = "ANALOG INPUT CONFIGURATION"
        '
        'Panel29
        '
        Me.Panel29.BackgroundImage = My.Resources.Resources.Valdarel_color_Logo_BG
        Me.Panel29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel29.Location = New System.Drawing.Point(3, 3)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(172, 82)
        Me.Panel29.TabIndex = 252
        '
        'TabFHOutputs
        '
        Me.TabFHOutputs.BackColor = System.Drawing.Color.White
        Me.TabFHOutputs.Controls.Add(Me.Panel26)
        Me.TabFHOutputs.Controls.Add(Me.Panel25)
        Me.TabFHOutputs.Location = New System.Drawing.Point(4, 28)
        Me.TabFHOutputs.Name = "TabFHOutputs"
        Me.TabFHOutputs.Padding = New System.Windows.Forms.Padding(3)
        Me.TabFHOutputs.Size = New System.Drawing.Size(704, 625)
        Me.TabFHOutputs.TabIndex = 7
        Me.TabFHOutputs.Text = "Outputs"
        '
        'Panel26
        '
        Me.Panel26.BackgroundImage = My.Resources.Resources.Valdarel_color_Logo_BG
        Me.Panel26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel26.Location = New System.Drawing.Point(3, 3)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(172, 82)
        Me.Panel26.TabIndex = 253
        '
        'Panel25
        '
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.lblMaxOutputClamp3)
        Me.Panel25.Controls.Add(Me.lblMinOutputClamp3)
        Me.Panel25.Controls.Add(Me.lblCalPoint2_2_3)
        Me.Panel25.Controls.Add(Me.lblCalPoint2_1_3)
        Me.Panel25.Controls.Add(Me.lblCalPoint1_2_3)
        Me.Panel25.Controls.Add(Me.lblCalPoint1_1_3)
        Me.Panel25.Controls.Add(Me.lblFaceVelocityFilter3)
        Me.Panel25.Controls.Add(Me.lblAirflowVolumeFilter3)
        Me.Panel25.Controls.Add(Me.lblFsOutput3)
        Me.Panel25.Controls.Add(Me.lblSignalType3)
        Me.Panel25.Controls.Add(Me.lblSignalSource3)
        Me.Panel25.Controls.Add(Me.lblMaxOutputClamp2)
        Me.Panel25.Controls.Add(Me.lblMinOutputClamp2)
        Me.Panel25.Controls.Add(Me.lblCalPoint2_2_2)
        Me.Panel25.Controls.Add(Me.lblCalPoint2_1_2)
        Me.Panel25.Controls.Add(Me.lblCalPoint1_2_2)
        Me.Panel25.Controls.Add(Me.lblCalPoint1_1_2)
        Me.Panel25.Controls.Add(Me.lblFaceVelocityFilter2)
        Me.Panel25.Controls.Add(Me.lblAirflowVolumeFilter2)
        Me.Panel25.Controls.Add(Me.lblFsOutput2)
        Me.Panel25.Controls.Add(Me.lblSignalType2)
        Me.Panel25.Controls.Add(Me.lblSignalSource2)
        Me.Panel25.Controls.Add(Me.lblMaxOutputClamp1)
        Me.Panel25.Controls.Add(Me.Label314)
        Me.Panel25.Controls.Add(Me.lblMinOutputClamp1)
        Me.Panel25.Controls.Add(Me.Label315)
        Me.Panel25.Controls.Add(Me.lblCalPoint2_2_1)
        Me.Panel25.Controls.Add(Me.Label316)
        Me.Panel25.Controls.Add(Me.lblCalPoint2_1_1)
        Me.Panel25.Controls.Add(Me.Label317)
        Me.Panel25.Controls.Add(Me.lblCalPoint1_2_1)
        Me.Panel25.Controls.Add(Me.Label318)
        Me.Panel25.Controls.Add(Me.lblCalPoint1_1_1)
        Me.Panel25.Controls.Add(Me.Label319)
        Me.Panel25.Controls.Add(Me.lblFaceVelocityFilter1)
        Me.Panel25.Controls.Add(Me.Label320)
        Me.Panel25.Controls.Add(Me.lblAirflowVolumeFilter1)
        Me.Panel25.Controls.Add(Me.Label321)
        Me.Panel25.Controls.Add(Me.lblFsOutput1)
        Me.Panel25.Controls.Add(Me.Label322)
        Me.Panel25.Controls.Add(Me.lblSignalType1)
        Me.Panel25.Controls.Add(Me.Label323)
        Me.Panel25.Controls.Add(Me.lblSignalSource1)
        Me.Panel25.Controls.Add(Me.Label324)
        Me.Panel25.Controls.Add(Me.Label325)
        Me.Panel25.Controls.Add(Me.Label326)
        Me.Panel25.Controls.Add(Me.Label327)
        Me.Panel25.Controls.Add(Me.Label328)
        Me.Panel25.Location = New System.Drawing.Point(122, 91)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(468, 272)
        Me.Panel25.TabIndex = 146
        '
        'lblMaxOutputClamp3
        '
        Me.lblMaxOutputClamp3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMaxOutputClamp3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxOutputClamp3.ForeColor = System.Drawing.Color.Blue
        Me.lblMaxOutputClamp3.Location = New System.Drawing.Point(344, 244)
        Me.lblMaxOutputClamp3.Name = "lblMaxOutputClamp3"
        Me.lblMaxOutputClamp3.Size = New System.Drawing.Size(109, 20)
        Me.lblMaxOutputClamp3.TabIndex = 258
        Me.lblMaxOutputClamp3.Text = "x"
        Me.lblMaxOutputClamp3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMinOutputClamp3
        '
        Me.lblMinOutputClamp3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMinOutputClamp3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinOutputClamp3.ForeColor = System.Drawing.Color.Blue
        Me.lblMinOutputClamp3.Location = New System.Drawing.Point(344, 225)
        Me.lblMinOutputClamp3.Name = "lblMinOutputClamp3"
        Me.lblMinOutputClamp3.Size = New System.Drawing.Size(109, 20)
        Me.lblMinOutputClamp3.TabIndex = 257
        Me.lblMinOutputClamp3.Text = "x"
        Me.lblMinOutputClamp3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCalPoint2_2_3
        '
        Me.lblCalPoint2_2_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalPoint2_2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalPoint2_2_3.ForeColor = System.Drawing.Color.Blue
        Me.lblCalPoint2_2_3.Location = New System.Drawing.Point(344, 206)
        Me.lblCalPoint2_2_3.Name = "lblCalPoint2_2_3"
        Me.lblCalPoint2_2_3.Size = New System.Drawing.Size(109, 20)
        Me.lblCalPoint2_2_3.TabIndex = 256
        Me.lblCalPoint2_2_3.Text = "x"
        Me.lblCalPoint2_2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCalPoint2_1_3
        '
        Me.lblCalPoint2_1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalPoint2_1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalPoint2_1_3.ForeColor = System.Drawing.Color.Blue
        Me.lblCalPoint2_1_3.Location = New System.Drawing.Point(344, 187)
        Me.lblCalPoint2_1_3.Name = "lblCalPoint2_1_3"
        Me.lblCalPoint2_1_3.Size = New System.Drawing.Size(109, 20)
        Me.lblCalPoint2_1_3.TabIndex = 255
        Me.lblCalPoint2_1_3.Text = "x"
        Me.lblCalPoint2_1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCalPoint1_2_3
        '
        Me.lblCalPoint1_2_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalPoint1_2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalPoint1_2_3.ForeColor = System.Drawing.Color.Blue
        Me.lblCalPoint1_2_3.Location = New System.Drawing.Point(344, 168)
        Me.lblCalPoint1_2_3.Name = "lblCalPoint1_2_3"
        Me.lblCalPoint1_2_3.Size = New System.Drawing.Size(109, 20)
        Me.lblCalPoint1_2_3.TabIndex = 254
        Me.lblCalPoint1_2_3.Text = "x"
        Me.lblCalPoint1_2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCalPoint1_1_3
        '
        Me.lblCalPoint1_1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalPoint1_1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalPoint1_1_3.ForeColor = System.Drawing.Color.Blue
        Me.lblCalPoint1_1_3.Location = New System.Drawing.Point(344, 149)
        Me.lblCalPoint1_1_3.Name = "lblCalPoint1_1_3"
        Me.lblCalPoint1_1_3.Size = New System.Drawing.Size(109, 20)
        Me.lblCalPoint1_1_3.TabIndex = 253
        Me.lblCalPoint1_1_3.Text = "x"
        Me.lblCalPoint1_1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFaceVelocityFilter3
        '
        Me.lblFaceVelocityFilter3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFaceVelocityFilter3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFaceVelocityFilter3.ForeColor = System.Drawing.Color.Blue
        Me.lblFaceVelocityFilter3.Location = New System.Drawing.Point(344, 130)
        Me.lblFaceVelocityFilter3.Name = "lblFaceVelocityFilter3"
        Me.lblFaceVelocityFilter3.Size = New System.Drawing.Size(109, 20)
        Me.lblFaceVelocityFilter3.TabIndex = 252
        Me.lblFaceVelocityFilter3.Text = "x"
        Me.lblFaceVelocityFilter3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAirflowVolumeFilter3
        '
        Me.lblAirflowVolumeFilter3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAirflowVolumeFilter3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAirflowVolumeFilter3.ForeColor = System.Drawing.Color.Blue
        Me.lblAirflowVolumeFilter3.Location = New System.Drawing.Point(344, 111)
        Me.lblAirflowVolumeFilter3.Name = "lblAirflowVolumeFilter3"
        Me.lblAirflowVolumeFilter3.Size = New System.Drawing.Size(109, 20)
        Me.lblAirflowVolumeFilter3.TabIndex = 251
        Me.lblAirflowVolumeFilter3.Text = "x"
        Me.lblAirflowVolumeFilter3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFsOutput3
        '
        Me.lblFsOutput3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFsOutput3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFsOutput3.ForeColor = System.Drawing.Color.Blue
        Me.lblFsOutput3.Location = New System.Drawing.Point(344, 92)
        Me.lblFsOutput3.Name = "lblFsOutput3"
        Me.lblFsOutput3.Size = New System.Drawing.Size(109, 20)
        Me.lblFsOutput3.TabIndex = 250
        Me.lblFsOutput3.Text = "x"
        Me.lblFsOutput3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSignalType3
        '
        Me.lblSignalType3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSignalType3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSignalType3.ForeColor = System.Drawing.Color.Blue
        Me.lblSignalType3.Location = New System.Drawing.Point(344, 73)
        Me.lblSignalType3.Name = "lblSignalType3"
        Me.lblSignalType3.Size = New System.Drawing.Size(109, 20)
        Me.lblSignalType3.TabIndex = 249
        Me.lblSignalType3.Text = "x"
        Me.lblSignalType3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSignalSource3
        '
        Me.lblSignalSource3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSignalSource3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSignalSource3.ForeColor = System.Drawing.Color.Blue
        Me.lblSignalSource3.Location = New System.Drawing.Point(344, 54)
        Me.lblSignalSource3.Name = "lblSignalSource3"
        Me.lblSignalSource3.Size = New System.Drawing.Size(109, 20)
        Me.lblSignalSource3.TabIndex = 248
        Me.lblSignalSource3.Text = "x"
        Me.lblSignalSource3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMaxOutputClamp2
        '
        Me.lblMaxOutputClamp2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMaxOutputClamp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxOutputClamp2.ForeColor = System.Drawing.Color.Blue
        Me.lblMaxOutputClamp2.Location = New System.Drawing.Point(231, 244)
        Me.lblMaxOutputClamp2.Name = "lblMaxOutputClamp2"
        Me.lblMaxOutputClamp2.Size = New System.Drawing.Size(113, 20)
        Me.lblMaxOutputClamp2.TabIndex = 247
        Me.lblMaxOutputClamp2.Text = "x"
        Me.lblMaxOutputClamp2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMinOutputClamp2
        '
        Me.lblMinOutputClamp2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMinOutputClamp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinOutputClamp2.ForeColor = System.Drawing.Color.Blue
        Me.lblMinOutputClamp2.Location = New System.Drawing.Point(231, 225)
        Me.lblMinOutputClamp2.Name = "lblMinOutputClamp2"
        Me.lblMinOutputClamp2.Size = New System.Drawing.Size(113, 20)
        Me.lblMinOutputClamp2.TabIndex = 246
        Me.lblMinOutputClamp2.Text = "x"
        Me.lblMinOutputClamp2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCalPoint2_2_2
        '
        Me.lblCalPoint2_2_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalPoint2_2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalPoint2_2_2.ForeColor = System.Drawing.Color.Blue
        Me.lblCalPoint2_2_2.Location = New System.Drawing.Point(231, 206)
        Me.lblCalPoint2_2_2.Name = "lblCalPoint2_2_2"
        Me.lblCalPoint2_2_2.Size = New System.Drawing.Size(113, 20)
        Me.lblCalPoint2_2_2.TabIndex = 245
        Me.lblCalPoint2_2_2.Text = "x"
        Me.lblCalPoint2_2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCalPoint2_1_2
        '
        Me.lblCalPoint2_1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalPoint2_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalPoint2_1_2.ForeColor = System.Drawing.Color.Blue
        Me.lblCalPoint2_1_2.Location = New System.Drawing.Point(231, 187)
        Me.lblCalPoint2_1_2.Name = "lblCalPoint2_1_2"
        Me.lblCalPoint2_1_2.Size = New System.Drawing.Size(113, 20)
        Me.lblCalPoint2_1_2.TabIndex = 244
        Me.lblCalPoint2_1_2.Text = "x"
        Me.lblCalPoint2_1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCalPoint1_2_2
        '
        Me.lblCalPoint1_2_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalPoint1_2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalPoint1_2_2.ForeColor = System.Drawing.Color.Blue
        Me.lblCalPoint1_2_2.Location = New System.Drawing.Point(231, 168)
        Me.lblCalPoint1_2_2.Name = "lblCalPoint1_2_2"
        Me.lblCalPoint1_2_2.Size = New System.Drawing.Size(113, 20)
        Me.lblCalPoint1_2_2.TabIndex = 243
        Me.lblCalPoint1_2_2.Text = "x"
        Me.lblCalPoint1_2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCalPoint1_1_2
        '
        Me.lblCalPoint1_1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalPoint1_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalPoint1_1_2.ForeColor = System.Drawing.Color.Blue
        Me.lblCalPoint1_1_2.Location = New System.Drawing.Point(231, 149)
        Me.lblCalPoint1_1_2.Name = "lblCalPoint1_1_2"
        Me.lblCalPoint1_1_2.Size = New System.Drawing.Size(113, 20)
        Me.lblCalPoint1_1_2.TabIndex = 242
        Me.lblCalPoint1_1_2.Text = "x"
        Me.lblCalPoint1_1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFaceVelocityFilter2
        '
        Me.lblFaceVelocityFilter2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFaceVelocityFilter2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFaceVelocityFilter2.ForeColor = System.Drawing.Color.Blue
        Me.lblFaceVelocityFilter2.Location = New System.Drawing.Point(231, 130)
        Me.lblFaceVelocityFilter2.Name = "lblFaceVelocityFilter2"
        Me.lblFaceVelocityFilter2.Size = New System.Drawing.Size(113, 20)
        Me.lblFaceVelocityFilter2.TabIndex = 241
        Me.lblFaceVelocityFilter2.Text = "x"
        Me.lblFaceVelocityFilter2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAirflowVolumeFilter2
        '
        Me.lblAirflowVolumeFilter2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAirflowVolumeFilter2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAirflowVolumeFilter2.ForeColor = System.Drawing.Color.Blue
        Me.lblAirflowVolumeFilter2.Location = New System.Drawing.Point(231, 111)
        Me.lblAirflowVolumeFilter2.Name = "lblAirflowVolumeFilter2"
        Me.lblAirflowVolumeFilter2.Size = New System.Drawing.Size(113, 20)
        Me.lblAirflowVolumeFilter2.TabIndex = 240
        Me.lblAirflowVolumeFilter2.Text = "x"
        Me.lblAirflowVolumeFilter2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFsOutput2
        '
        Me.lblFsOutput2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFsOutput2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFsOutput2.ForeColor = System.Drawing.Color.Blue
        Me.lblFsOutput2.Location = New System.Drawing.Point(231, 92)
        Me.lblFsOutput2.Name = "lblFsOutput2"
        Me.lblFsOutput2.Size = New System.Drawing.Size(113, 20)
        Me.lblFsOutput2.TabIndex = 239
        Me.lblFsOutput2.Text = "x"
        Me.lblFsOutput2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSignalType2
        '
        Me.lblSignalType2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSignalType2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSignalType2.ForeColor = System.Drawing.Color.Blue
        Me.lblSignalType2.Location = New System.Drawing.Point(231, 73)
        Me.lblSignalType2.Name = "lblSignalType2"
        Me.lblSignalType2.Size = New System.Drawing.Size(113, 20)
        Me.lblSignalType2.TabIndex = 238
        Me.lblSignalType2.Text = "x"
        Me.lblSignalType2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSignalSource2
        '
        Me.lblSignalSource2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSignalSource2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSignalSource2.ForeColor = System.Drawing.Color.Blue
        Me.lblSignalSource2.Location = New System.Drawing.Point(231, 54)
        Me.lblSignalSource2.Name = "lblSignalSource2"
        Me.lblSignalSource2.Size = New System.Drawing.Size(113, 20)
        Me.lblSignalSource2.TabIndex = 237
        Me.lblSignalSource2.Text = "x"
        Me.lblSignalSource2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMaxOutputClamp1
        '
        Me.lblMaxOutputClamp1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMaxOutputClamp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxOutputClamp1.ForeColor = System.Drawing.Color.Blue
        Me.lblMaxOutputClamp1.Location = New System.Drawing.Point(120, 244)
        Me.lblMaxOutputClamp1.Name = "lblMaxOutputClamp1"
        Me.lblMaxOutputClamp1.Size = New System.Drawing.Size(112, 20)
        Me.lblMaxOutputClamp1.TabIndex = 235
        Me.lblMaxOutputClamp1.Text = "x"
        Me.lblMaxOutputClamp1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.Label314.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label314.Location = New System.Drawing.Point(20, 248)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(97, 13)
        Me.Label314.TabIndex = 236
        Me.Label314.Text = "Max Output Clamp:"
        '
        'lblMinOutputClamp1
        '
        Me.lblMinOutputClamp1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMinOutputClamp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinOutputClamp1.ForeColor = System.Drawing.Color.Blue
        Me.lblMinOutputClamp1.Location = New System.Drawing.Point(120, 225)
        Me.lblMinOutputClamp1.Name = "lblMinOutputClamp1"
        Me.lblMinOutputClamp1.Size = New System.Drawing.Size(112, 20)
        Me.lblMinOutputClamp1.TabIndex = 213
        Me.lblMinOutputClamp1.Text = "x"
        Me.lblMinOutputClamp1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label315.Location = New System.Drawing.Point(24, 229)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(94, 13)
        Me.Label315.TabIndex = 214
        Me.Label315.Text = "Min Output Clamp:"
        '
        'lblCalPoint2_2_1
        '
        Me.lblCalPoint2_2_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalPoint2_2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalPoint2_2_1.ForeColor = System.Drawing.Color.Blue
        Me.lblCalPoint2_2_1.Location = New System.Drawing.Point(120, 206)
        Me.lblCalPoint2_2_1.Name = "lblCalPoint2_2_1"
        Me.lblCalPoint2_2_1.Size = New System.Drawing.Size(112, 20)
        Me.lblCalPoint2_2_1.TabIndex = 211
        Me.lblCalPoint2_2_1.Text = "x"
        Me.lblCalPoint2_2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label316.Location = New System.Drawing.Point(44, 210)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(73, 13)
        Me.Label316.TabIndex = 212
        Me.Label316.Text = "Cal. Point 2.2:"
        '
        'lblCalPoint2_1_1
        '
        Me.lblCalPoint2_1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalPoint2_1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalPoint2_1_1.ForeColor = System.Drawing.Color.Blue
        Me.lblCalPoint2_1_1.Location = New System.Drawing.Point(120, 187)
        Me.lblCalPoint2_1_1.Name = "lblCalPoint2_1_1"
        Me.lblCalPoint2_1_1.Size = New System.Drawing.Size(112, 20)
    End Sub
End Class
