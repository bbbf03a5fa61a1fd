Partial Class frmViewControllerParameters
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'lblStptDeviationOutDelay
        '
        Me.lblStptDeviationOutDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblStptDeviationOutDelay.Location = New System.Drawing.Point(208, 58)
        Me.lblStptDeviationOutDelay.Name = "lblStptDeviationOutDelay"
        Me.lblStptDeviationOutDelay.Size = New System.Drawing.Size(60, 18)
        Me.lblStptDeviationOutDelay.TabIndex = 117
        Me.lblStptDeviationOutDelay.Text = "x"
        Me.lblStptDeviationOutDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(60, 44)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(146, 13)
        Me.Label42.TabIndex = 116
        Me.Label42.Text = "Deviation Alarm inDelay:"
        '
        'lblStptDeviationInDelay
        '
        Me.lblStptDeviationInDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStptDeviationInDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStptDeviationInDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblStptDeviationInDelay.Location = New System.Drawing.Point(208, 41)
        Me.lblStptDeviationInDelay.Name = "lblStptDeviationInDelay"
        Me.lblStptDeviationInDelay.Size = New System.Drawing.Size(60, 18)
        Me.lblStptDeviationInDelay.TabIndex = 120
        Me.lblStptDeviationInDelay.Text = "x"
        Me.lblStptDeviationInDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(56, 77)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(150, 13)
        Me.Label24.TabIndex = 121
        Me.Label24.Text = "Deviation Alarm Enabled:"
        '
        'Panel6
        '
        Me.Panel6.BackgroundImage = My.Resources.Resources.Valdarel_color_Logo_BG
        Me.Panel6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel6.Location = New System.Drawing.Point(3, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(172, 82)
        Me.Panel6.TabIndex = 252
        '
        'TabInputs
        '
        Me.TabInputs.BackColor = System.Drawing.Color.White
        Me.TabInputs.Controls.Add(Me.Panel11)
        Me.TabInputs.Controls.Add(Me.Panel12)
        Me.TabInputs.Controls.Add(Me.Panel13)
        Me.TabInputs.Controls.Add(Me.Panel7)
        Me.TabInputs.Location = New System.Drawing.Point(4, 28)
        Me.TabInputs.Name = "TabInputs"
        Me.TabInputs.Padding = New System.Windows.Forms.Padding(3)
        Me.TabInputs.Size = New System.Drawing.Size(704, 625)
        Me.TabInputs.TabIndex = 6
        Me.TabInputs.Text = "Input"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Transparent
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.lblBACnetPassword)
        Me.Panel11.Controls.Add(Me.Label51)
        Me.Panel11.Controls.Add(Me.Label25)
        Me.Panel11.Controls.Add(Me.lblPrioLevel)
        Me.Panel11.Controls.Add(Me.Label52)
        Me.Panel11.Controls.Add(Me.Label27)
        Me.Panel11.Controls.Add(Me.Label39)
        Me.Panel11.Controls.Add(Me.Label54)
        Me.Panel11.Controls.Add(Me.lblBacnetDefaultSetpoint)
        Me.Panel11.Controls.Add(Me.lblInstanceNumber)
        Me.Panel11.Controls.Add(Me.lblAfVolUnits)
        Me.Panel11.Controls.Add(Me.Label43)
        Me.Panel11.Controls.Add(Me.lblDataRate)
        Me.Panel11.Controls.Add(Me.lblMacAddress)
        Me.Panel11.Controls.Add(Me.rbBacnetInput)
        Me.Panel11.Location = New System.Drawing.Point(216, 395)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(276, 168)
        Me.Panel11.TabIndex = 257
        '
        'lblBACnetPassword
        '
        Me.lblBACnetPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBACnetPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBACnetPassword.ForeColor = System.Drawing.Color.Blue
        Me.lblBACnetPassword.Location = New System.Drawing.Point(168, 141)
        Me.lblBACnetPassword.Name = "lblBACnetPassword"
        Me.lblBACnetPassword.Size = New System.Drawing.Size(96, 20)
        Me.lblBACnetPassword.TabIndex = 107
        Me.lblBACnetPassword.Text = "x"
        Me.lblBACnetPassword.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(64, 89)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(103, 13)
        Me.Label51.TabIndex = 36
        Me.Label51.Text = "Default Setpoint:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(101, 145)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(65, 13)
        Me.Label25.TabIndex = 106
        Me.Label25.Text = "Password:"
        '
        'lblPrioLevel
        '
        Me.lblPrioLevel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPrioLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrioLevel.ForeColor = System.Drawing.Color.Blue
        Me.lblPrioLevel.Location = New System.Drawing.Point(168, 122)
        Me.lblPrioLevel.Name = "lblPrioLevel"
        Me.lblPrioLevel.Size = New System.Drawing.Size(96, 20)
        Me.lblPrioLevel.TabIndex = 109
        Me.lblPrioLevel.Text = "x"
        Me.lblPrioLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(80, 70)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(85, 13)
        Me.Label52.TabIndex = 35
        Me.Label52.Text = "AF Vol. Units:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(37, 126)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(129, 13)
        Me.Label27.TabIndex = 108
        Me.Label27.Text = "Control Priority Level:"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(96, 51)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(69, 13)
        Me.Label39.TabIndex = 34
        Me.Label39.Text = "Data Rate:"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(80, 32)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(86, 13)
        Me.Label54.TabIndex = 33
        Me.Label54.Text = "MAC Address:"
        '
        'lblBacnetDefaultSetpoint
        '
        Me.lblBacnetDefaultSetpoint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBacnetDefaultSetpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBacnetDefaultSetpoint.ForeColor = System.Drawing.Color.Blue
        Me.lblBacnetDefaultSetpoint.Location = New System.Drawing.Point(168, 85)
        Me.lblBacnetDefaultSetpoint.Name = "lblBacnetDefaultSetpoint"
        Me.lblBacnetDefaultSetpoint.Size = New System.Drawing.Size(96, 20)
        Me.lblBacnetDefaultSetpoint.TabIndex = 32
        Me.lblBacnetDefaultSetpoint.Text = "x"
        Me.lblBacnetDefaultSetpoint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInstanceNumber
        '
        Me.lblInstanceNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInstanceNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInstanceNumber.ForeColor = System.Drawing.Color.Blue
        Me.lblInstanceNumber.Location = New System.Drawing.Point(168, 104)
        Me.lblInstanceNumber.Name = "lblInstanceNumber"
        Me.lblInstanceNumber.Size = New System.Drawing.Size(96, 20)
        Me.lblInstanceNumber.TabIndex = 105
        Me.lblInstanceNumber.Text = "x"
        Me.lblInstanceNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAfVolUnits
        '
        Me.lblAfVolUnits.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAfVolUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAfVolUnits.ForeColor = System.Drawing.Color.Blue
        Me.lblAfVolUnits.Location = New System.Drawing.Point(168, 66)
        Me.lblAfVolUnits.Name = "lblAfVolUnits"
        Me.lblAfVolUnits.Size = New System.Drawing.Size(96, 20)
        Me.lblAfVolUnits.TabIndex = 31
        Me.lblAfVolUnits.Text = "x"
        Me.lblAfVolUnits.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(1, 108)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(165, 13)
        Me.Label43.TabIndex = 104
        Me.Label43.Text = "Dev. Obj. Instance Number:"
        '
        'lblDataRate
        '
        Me.lblDataRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDataRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataRate.ForeColor = System.Drawing.Color.Blue
        Me.lblDataRate.Location = New System.Drawing.Point(168, 47)
        Me.lblDataRate.Name = "lblDataRate"
        Me.lblDataRate.Size = New System.Drawing.Size(96, 20)
        Me.lblDataRate.TabIndex = 30
        Me.lblDataRate.Text = "x"
        Me.lblDataRate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMacAddress
        '
        Me.lblMacAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMacAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMacAddress.ForeColor = System.Drawing.Color.Blue
        Me.lblMacAddress.Location = New System.Drawing.Point(168, 28)
        Me.lblMacAddress.Name = "lblMacAddress"
        Me.lblMacAddress.Size = New System.Drawing.Size(96, 20)
        Me.lblMacAddress.TabIndex = 28
        Me.lblMacAddress.Text = "x"
        Me.lblMacAddress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rbBacnetInput
        '
        Me.rbBacnetInput.AutoCheck = False
        Me.rbBacnetInput.AutoSize = True
        Me.rbBacnetInput.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.rbBacnetInput.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.rbBacnetInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbBacnetInput.Location = New System.Drawing.Point(93, 4)
        Me.rbBacnetInput.Name = "rbBacnetInput"
        Me.rbBacnetInput.Size = New System.Drawing.Size(99, 17)
        Me.rbBacnetInput.TabIndex = 15
        Me.rbBacnetInput.TabStop = True
        Me.rbBacnetInput.Text = "BACnet MS/TP"
        Me.rbBacnetInput.UseVisualStyleBackColor = True
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Transparent
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Label66)
        Me.Panel12.Controls.Add(Me.Label44)
        Me.Panel12.Controls.Add(Me.Label46)
        Me.Panel12.Controls.Add(Me.Label55)
        Me.Panel12.Controls.Add(Me.Label61)
        Me.Panel12.Controls.Add(Me.Label64)
        Me.Panel12.Controls.Add(Me.Label65)
        Me.Panel12.Controls.Add(Me.Label69)
        Me.Panel12.Controls.Add(Me.lblDiClosedClosed)
        Me.Panel12.Controls.Add(Me.lblDiClosedOpen)
        Me.Panel12.Controls.Add(Me.lblDiOpenClosed)
        Me.Panel12.Controls.Add(Me.lblDiOpenOpen)
        Me.Panel12.Controls.Add(Me.Label75)
        Me.Panel12.Controls.Add(Me.Label78)
        Me.Panel12.Controls.Add(Me.Label81)
        Me.Panel12.Controls.Add(Me.rbDryContactInput)
        Me.Panel12.Location = New System.Drawing.Point(216, 221)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(276, 168)
        Me.Panel12.TabIndex = 256
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(99, 121)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(45, 13)
        Me.Label66.TabIndex = 40
        Me.Label66.Text = "Closed"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(51, 121)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(45, 13)
        Me.Label44.TabIndex = 39
        Me.Label44.Text = "Closed"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(99, 101)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(37, 13)
        Me.Label46.TabIndex = 38
        Me.Label46.Text = "Open"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(51, 101)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(45, 13)
        Me.Label55.TabIndex = 37
        Me.Label55.Text = "Closed"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(99, 81)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(45, 13)
        Me.Label61.TabIndex = 36
        Me.Label61.Text = "Closed"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(51, 81)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(37, 13)
        Me.Label64.TabIndex = 35
        Me.Label64.Text = "Open"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(99, 61)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(37, 13)
        Me.Label65.TabIndex = 34
        Me.Label65.Text = "Open"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(51, 61)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(37, 13)
        Me.Label69.TabIndex = 33
        Me.Label69.Text = "Open"
        '
        'lblDiClosedClosed
        '
        Me.lblDiClosedClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDiClosedClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiClosedClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblDiClosedClosed.Location = New System.Drawing.Point(147, 114)
        Me.lblDiClosedClosed.Name = "lblDiClosedClosed"
        Me.lblDiClosedClosed.Size = New System.Drawing.Size(88, 20)
        Me.lblDiClosedClosed.TabIndex = 32
        Me.lblDiClosedClosed.Text = "x"
        Me.lblDiClosedClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDiClosedOpen
        '
        Me.lblDiClosedOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDiClosedOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiClosedOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblDiClosedOpen.Location = New System.Drawing.Point(147, 95)
        Me.lblDiClosedOpen.Name = "lblDiClosedOpen"
        Me.lblDiClosedOpen.Size = New System.Drawing.Size(88, 20)
        Me.lblDiClosedOpen.TabIndex = 31
        Me.lblDiClosedOpen.Text = "x"
        Me.lblDiClosedOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDiOpenClosed
        '
        Me.lblDiOpenClosed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDiOpenClosed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiOpenClosed.ForeColor = System.Drawing.Color.Blue
        Me.lblDiOpenClosed.Location = New System.Drawing.Point(147, 76)
        Me.lblDiOpenClosed.Name = "lblDiOpenClosed"
        Me.lblDiOpenClosed.Size = New System.Drawing.Size(88, 20)
        Me.lblDiOpenClosed.TabIndex = 30
        Me.lblDiOpenClosed.Text = "x"
        Me.lblDiOpenClosed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDiOpenOpen
        '
        Me.lblDiOpenOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDiOpenOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiOpenOpen.ForeColor = System.Drawing.Color.Blue
        Me.lblDiOpenOpen.Location = New System.Drawing.Point(147, 57)
        Me.lblDiOpenOpen.Name = "lblDiOpenOpen"
        Me.lblDiOpenOpen.Size = New System.Drawing.Size(88, 20)
        Me.lblDiOpenOpen.TabIndex = 28
        Me.lblDiOpenOpen.Text = "x"
        Me.lblDiOpenOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(143, 41)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(95, 13)
        Me.Label75.TabIndex = 26
        Me.Label75.Text = "AF Vol Setpoint"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(103, 41)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(31, 13)
        Me.Label78.TabIndex = 25
        Me.Label78.Text = "DI-2"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(55, 41)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(31, 13)
        Me.Label81.TabIndex = 24
        Me.Label81.Text = "DI-1"
        '
        'rbDryContactInput
        '
        Me.rbDryContactInput.AutoCheck = False
        Me.rbDryContactInput.AutoSize = True
        Me.rbDryContactInput.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.rbDryContactInput.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.rbDryContactInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbDryContactInput.Location = New System.Drawing.Point(93, 4)
        Me.rbDryContactInput.Name = "rbDryContactInput"
        Me.rbDryContactInput.Size = New System.Drawing.Size(113, 17)
        Me.rbDryContactInput.TabIndex = 15
        Me.rbDryContactInput.TabStop = True
        Me.rbDryContactInput.Text = "Dry Contact Inputs"
        Me.rbDryContactInput.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Transparent
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label82)
        Me.Panel13.Controls.Add(Me.Label83)
        Me.Panel13.Controls.Add(Me.Label87)
        Me.Panel13.Controls.Add(Me.Label88)
        Me.Panel13.Controls.Add(Me.lblAIInAfSetpointMax)
        Me.Panel13.Controls.Add(Me.lblAIInAfSetpointMin)
        Me.Panel13.Controls.Add(Me.lblAIInAfMax)
        Me.Panel13.Controls.Add(Me.lblAIInMax)
        Me.Panel13.Controls.Add(Me.lblAIInAfVolMin)
        Me.Panel13.Controls.Add(Me.lblAIInMin)
        Me.Panel13.Controls.Add(Me.Label89)
        Me.Panel13.Controls.Add(Me.Label90)
        Me.Panel13.Controls.Add(Me.Label91)
        Me.Panel13.Controls.Add(Me.rbAnalogInput)
        Me.Panel13.Controls.Add(Me.lblAISignalType)
        Me.Panel13.Controls.Add(Me.Label92)
        Me.Panel13.Location = New System.Drawing.Point(216, 47)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(276, 168)
        Me.Panel13.TabIndex = 255
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(45, 128)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(127, 13)
        Me.Label82.TabIndex = 36
        Me.Label82.Text = "Max. Setpoint Clamp:"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(46, 110)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(124, 13)
        Me.Label83.TabIndex = 35
        Me.Label83.Text = "Min. Setpoint Clamp:"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(73, 91)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(38, 13)
        Me.Label87.TabIndex = 34
        Me.Label87.Text = "Max.:"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(77, 72)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(35, 13)
        Me.Label88.TabIndex = 33
        Me.Label88.Text = "Min.:"
        '
        'lblAIInAfSetpointMax
        '
        Me.lblAIInAfSetpointMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAIInAfSetpointMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAIInAfSetpointMax.ForeColor = System.Drawing.Color.Blue
        Me.lblAIInAfSetpointMax.Location = New System.Drawing.Point(173, 125)
        Me.lblAIInAfSetpointMax.Name = "lblAIInAfSetpointMax"
        Me.lblAIInAfSetpointMax.Size = New System.Drawing.Size(60, 19)
        Me.lblAIInAfSetpointMax.TabIndex = 32
        Me.lblAIInAfSetpointMax.Text = "x"
        Me.lblAIInAfSetpointMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAIInAfSetpointMin
        '
        Me.lblAIInAfSetpointMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAIInAfSetpointMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAIInAfSetpointMin.ForeColor = System.Drawing.Color.Blue
        Me.lblAIInAfSetpointMin.Location = New System.Drawing.Point(173, 106)
        Me.lblAIInAfSetpointMin.Name = "lblAIInAfSetpointMin"
        Me.lblAIInAfSetpointMin.Size = New System.Drawing.Size(60, 20)
        Me.lblAIInAfSetpointMin.TabIndex = 31
        Me.lblAIInAfSetpointMin.Text = "x"
        Me.lblAIInAfSetpointMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAIInAfMax
        '
        Me.lblAIInAfMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAIInAfMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAIInAfMax.ForeColor = System.Drawing.Color.Blue
        Me.lblAIInAfMax.Location = New System.Drawing.Point(173, 87)
        Me.lblAIInAfMax.Name = "lblAIInAfMax"
        Me.lblAIInAfMax.Size = New System.Drawing.Size(60, 20)
        Me.lblAIInAfMax.TabIndex = 30
        Me.lblAIInAfMax.Text = "x"
        Me.lblAIInAfMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAIInMax
        '
        Me.lblAIInMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAIInMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAIInMax.ForeColor = System.Drawing.Color.Blue
        Me.lblAIInMax.Location = New System.Drawing.Point(114, 87)
        Me.lblAIInMax.Name = "lblAIInMax"
        Me.lblAIInMax.Size = New System.Drawing.Size(60, 20)
        Me.lblAIInMax.TabIndex = 29
        Me.lblAIInMax.Text = "x"
        Me.lblAIInMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAIInAfVolMin
        '
        Me.lblAIInAfVolMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAIInAfVolMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAIInAfVolMin.ForeColor = System.Drawing.Color.Blue
        Me.lblAIInAfVolMin.Location = New System.Drawing.Point(173, 68)
        Me.lblAIInAfVolMin.Name = "lblAIInAfVolMin"
        Me.lblAIInAfVolMin.Size = New System.Drawing.Size(60, 20)
        Me.lblAIInAfVolMin.TabIndex = 28
        Me.lblAIInAfVolMin.Text = "x"
        Me.lblAIInAfVolMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAIInMin
        '
        Me.lblAIInMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAIInMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAIInMin.ForeColor = System.Drawing.Color.Blue
        Me.lblAIInMin.Location = New System.Drawing.Point(114, 68)
        Me.lblAIInMin.Name = "lblAIInMin"
        Me.lblAIInMin.Size = New System.Drawing.Size(60, 20)
        Me.lblAIInMin.TabIndex = 27
        Me.lblAIInMin.Text = "x"
        Me.lblAIInMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(173, 52)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(48, 13)
        Me.Label89.TabIndex = 26
        Me.Label89.Text = "AF Vol."
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(113, 52)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(52, 13)
        Me.Label90.TabIndex = 25
        Me.Label90.Text = "Ana. In."
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(61, 52)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(49, 13)
        Me.Label91.TabIndex = 24
        Me.Label91.Text = "Scaling"
        '
        'rbAnalogInput
        '
        Me.rbAnalogInput.AutoCheck = False
        Me.rbAnalogInput.AutoSize = True
        Me.rbAnalogInput.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.rbAnalogInput.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.rbAnalogInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbAnalogInput.Location = New System.Drawing.Point(93, 4)
        Me.rbAnalogInput.Name = "rbAnalogInput"
        Me.rbAnalogInput.Size = New System.Drawing.Size(85, 17)
        Me.rbAnalogInput.TabIndex = 15
        Me.rbAnalogInput.TabStop = True
        Me.rbAnalogInput.Text = "Analog Input"
        Me.rbAnalogInput.UseVisualStyleBackColor = True
        '
        'lblAISignalType
        '
        Me.lblAISignalType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAISignalType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAISignalType.ForeColor = System.Drawing.Color.Blue
        Me.lblAISignalType.Location = New System.Drawing.Point(117, 24)
        Me.lblAISignalType.Name = "lblAISignalType"
        Me.lblAISignalType.Size = New System.Drawing.Size(120, 20)
        Me.lblAISignalType.TabIndex = 14
        Me.lblAISignalType.Text = "x"
        Me.lblAISignalType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(37, 28)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(78, 13)
        Me.Label92.TabIndex = 13
        Me.Label92.Text = "Signal Type:"
        '
        'Panel7
        '
        Me.Panel7.BackgroundImage = My.Resources.Resources.Valdarel_color_Logo_BG
        Me.Panel7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel7.Location = New System.Drawing.Point(3, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(172, 82)
        Me.Panel7.TabIndex = 252
        '
        'TabOutputs
        '
        Me.TabOutputs.BackColor = System.Drawing.Color.White
        Me.TabOutputs.Controls.Add(Me.Panel27)
        Me.TabOutputs.Controls.Add(Me.Panel9)
        Me.TabOutputs.Controls.Add(Me.Panel8)
        Me.TabOutputs.Location = New System.Drawing.Point(4, 28)
        Me.TabOutputs.Name = "TabOutputs"
        Me.TabOutputs.Padding = New System.Windows.Forms.Padding(3)
        Me.TabOutputs.Size = New System.Drawing.Size(704, 625)
        Me.TabOutputs.TabIndex = 7
        Me.TabOutputs.Text = "Outputs"
        '
        'Panel27
        '
        Me.Panel27.BackgroundImage = My.Resources.Resources.Valdarel_color_Logo_BG
        Me.Panel27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel27.Location = New System.Drawing.Point(3, 3)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(172, 82)
        Me.Panel27.TabIndex = 257
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.lblAo2FSOutput)
        Me.Panel9.Controls.Add(Me.Label130)
        Me.Panel9.Controls.Add(Me.lblAo2FaceVelocityFilter)
        Me.Panel9.Controls.Add(Me.Label132)
        Me.Panel9.Controls.Add(Me.lblAo2AirflowVolumeFilter)
        Me.Panel9.Controls.Add(Me.Label19)
        Me.Panel9.Controls.Add(Me.lblAo2SignalType)
        Me.Panel9.Controls.Add(Me.Label136)
        Me.Panel9.Controls.Add(Me.lblAo2SignalSource)
        Me.Panel9.Controls.Add(Me.Label138)
        Me.Panel9.Controls.Add(Me.Label21)
        Me.Panel9.Location = New System.Drawing.Point(151, 230)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(404, 88)
        Me.Panel9.TabIndex = 256
        '
        'lblAo2FSOutput
        '
        Me.lblAo2FSOutput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAo2FSOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAo2FSOutput.ForeColor = System.Drawing.Color.Blue
        Me.lblAo2FSOutput.Location = New System.Drawing.Point(244, 60)
        Me.lblAo2FSOutput.Name = "lblAo2FSOutput"
        Me.lblAo2FSOutput.Size = New System.Drawing.Size(84, 20)
        Me.lblAo2FSOutput.TabIndex = 145
        Me.lblAo2FSOutput.Text = "x"
        Me.lblAo2FSOutput.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(186, 64)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(58, 13)
        Me.Label130.TabIndex = 146
        Me.Label130.Text = "FS Output:"
        '
        'lblAo2FaceVelocityFilter
        '
        Me.lblAo2FaceVelocityFilter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAo2FaceVelocityFilter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAo2FaceVelocityFilter.ForeColor = System.Drawing.Color.Blue
        Me.lblAo2FaceVelocityFilter.Location = New System.Drawing.Point(124, 60)
        Me.lblAo2FaceVelocityFilter.Name = "lblAo2FaceVelocityFilter"
        Me.lblAo2FaceVelocityFilter.Size = New System.Drawing.Size(48, 20)
        Me.lblAo2FaceVelocityFilter.TabIndex = 143
        Me.lblAo2FaceVelocityFilter.Text = "x"
        Me.lblAo2FaceVelocityFilter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(24, 64)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(96, 13)
        Me.Label132.TabIndex = 144
        Me.Label132.Text = "Face Velocity Filter"
        '
        'lblAo2AirflowVolumeFilter
        '
        Me.lblAo2AirflowVolumeFilter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAo2AirflowVolumeFilter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAo2AirflowVolumeFilter.ForeColor = System.Drawing.Color.Blue
        Me.lblAo2AirflowVolumeFilter.Location = New System.Drawing.Point(124, 41)
        Me.lblAo2AirflowVolumeFilter.Name = "lblAo2AirflowVolumeFilter"
        Me.lblAo2AirflowVolumeFilter.Size = New System.Drawing.Size(48, 20)
        Me.lblAo2AirflowVolumeFilter.TabIndex = 141
        Me.lblAo2AirflowVolumeFilter.Text = "x"
        Me.lblAo2AirflowVolumeFilter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(20, 45)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(101, 13)
        Me.Label19.TabIndex = 142
        Me.Label19.Text = "Airflow Volume Filter"
        '
        'lblAo2SignalType
        '
        Me.lblAo2SignalType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAo2SignalType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAo2SignalType.ForeColor = System.Drawing.Color.Blue
        Me.lblAo2SignalType.Location = New System.Drawing.Point(244, 41)
        Me.lblAo2SignalType.Name = "lblAo2SignalType"
        Me.lblAo2SignalType.Size = New System.Drawing.Size(84, 20)
        Me.lblAo2SignalType.TabIndex = 139
        Me.lblAo2SignalType.Text = "x"
        Me.lblAo2SignalType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(178, 45)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(66, 13)
        Me.Label136.TabIndex = 140
        Me.Label136.Text = "Signal Type:"
        '
        'lblAo2SignalSource
        '
        Me.lblAo2SignalSource.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAo2SignalSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAo2SignalSource.ForeColor = System.Drawing.Color.Blue
        Me.lblAo2SignalSource.Location = New System.Drawing.Point(124, 22)
        Me.lblAo2SignalSource.Name = "lblAo2SignalSource"
        Me.lblAo2SignalSource.Size = New System.Drawing.Size(204, 20)
        Me.lblAo2SignalSource.TabIndex = 137
        Me.lblAo2SignalSource.Text = "x"
        Me.lblAo2SignalSource.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(44, 26)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(76, 13)
        Me.Label138.TabIndex = 138
        Me.Label138.Text = "Signal Source:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(16, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(282, 17)
        Me.Label21.TabIndex = 131
        Me.Label21.Text = "Analog Output 2 (AO-2) Configuration"
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.lblAo1FSOutput)
        Me.Panel8.Controls.Add(Me.Label128)
        Me.Panel8.Controls.Add(Me.lblAo1FaceVelocityFilter)
        Me.Panel8.Controls.Add(Me.Label126)
        Me.Panel8.Controls.Add(Me.lblAo1AirflowVolumeFilter)
        Me.Panel8.Controls.Add(Me.Label16)
        Me.Panel8.Controls.Add(Me.lblAo1SignalType)
        Me.Panel8.Controls.Add(Me.Label17)
        Me.Panel8.Controls.Add(Me.lblAo1SignalSource)
        Me.Panel8.Controls.Add(Me.Label18)
        Me.Panel8.Controls.Add(Me.Label118)
        Me.Panel8.Location = New System.Drawing.Point(151, 130)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(404, 88)
        Me.Panel8.TabIndex = 255
        '
        'lblAo1FSOutput
        '
        Me.lblAo1FSOutput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAo1FSOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAo1FSOutput.ForeColor = System.Drawing.Color.Blue
        Me.lblAo1FSOutput.Location = New System.Drawing.Point(244, 64)
        Me.lblAo1FSOutput.Name = "lblAo1FSOutput"
        Me.lblAo1FSOutput.Size = New System.Drawing.Size(84, 20)
        Me.lblAo1FSOutput.TabIndex = 145
        Me.lblAo1FSOutput.Text = "x"
        Me.lblAo1FSOutput.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(186, 68)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(58, 13)
        Me.Label128.TabIndex = 146
        Me.Label128.Text = "FS Output:"
        '
        'lblAo1FaceVelocityFilter
        '
        Me.lblAo1FaceVelocityFilter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAo1FaceVelocityFilter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAo1FaceVelocityFilter.ForeColor = System.Drawing.Color.Blue
        Me.lblAo1FaceVelocityFilter.Location = New System.Drawing.Point(128, 64)
        Me.lblAo1FaceVelocityFilter.Name = "lblAo1FaceVelocityFilter"
        Me.lblAo1FaceVelocityFilter.Size = New System.Drawing.Size(44, 20)
        Me.lblAo1FaceVelocityFilter.TabIndex = 143
        Me.lblAo1FaceVelocityFilter.Text = "x"
        Me.lblAo1FaceVelocityFilter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(28, 68)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(96, 13)
        Me.Label126.TabIndex = 144
        Me.Label126.Text = "Face Velocity Filter"
        '
        'lblAo1AirflowVolumeFilter
        '
        Me.lblAo1AirflowVolumeFilter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAo1AirflowVolumeFilter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAo1AirflowVolumeFilter.ForeColor = System.Drawing.Color.Blue
        Me.lblAo1AirflowVolumeFilter.Location = New System.Drawing.Point(128, 45)
        Me.lblAo1AirflowVolumeFilter.Name = "lblAo1AirflowVolumeFilter"
        Me.lblAo1AirflowVolumeFilter.Size = New System.Drawing.Size(44, 20)
        Me.lblAo1AirflowVolumeFilter.TabIndex = 141
        Me.lblAo1AirflowVolumeFilter.Text = "x"
        Me.lblAo1AirflowVolumeFilter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(24, 49)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(101, 13)
        Me.Label16.TabIndex = 142
        Me.Label16.Text = "Airflow Volume Filter"
        '
        'lblAo1SignalType
        '
        Me.lblAo1SignalType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAo1SignalType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAo1SignalType.ForeColor = System.Drawing.Color.Blue
        Me.lblAo1SignalType.Location = New System.Drawing.Point(244, 45)
        Me.lblAo1SignalType.Name = "lblAo1SignalType"
        Me.lblAo1SignalType.Size = New System.Drawing.Size(84, 20)
        Me.lblAo1SignalType.TabIndex = 139
        Me.lblAo1SignalType.Text = "x"
        Me.lblAo1SignalType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(178, 49)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(66, 13)
        Me.Label17.TabIndex = 140
        Me.Label17.Text = "Signal Type:"
        '
        'lblAo1SignalSource
        '
        Me.lblAo1SignalSource.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAo1SignalSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAo1SignalSource.ForeColor = System.Drawing.Color.Blue
        Me.lblAo1SignalSource.Location = New System.Drawing.Point(128, 26)
        Me.lblAo1SignalSource.Name = "lblAo1SignalSource"
        Me.lblAo1SignalSource.Size = New System.Drawing.Size(200, 20)
        Me.lblAo1SignalSource.TabIndex = 137
        Me.lblAo1SignalSource.Text = "x"
        Me.lblAo1SignalSource.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(48, 30)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(76, 13)
        Me.Label18.TabIndex = 138
        Me.Label18.Text = "Signal Source:"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(16, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(282, 17)
        Me.Label118.TabIndex = 131
        Me.Label118.Text = "Analog Output 1 (AO-1) Configuration"
        '
        'tcControllerFHParameters
        '
        Me.tcControllerFHParameters.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tcControllerFHParameters.Controls.Add(Me.TabFHAdjustment)
        Me.tcControllerFHParameters.Controls.Add(Me.TabFHCalibration)
        Me.tcControllerFHParameters.Controls.Add(Me.TabFHConfiguration)
        Me.tcControllerFHParameters.Controls.Add(Me.TabFHInformation)
        Me.tcControllerFHParameters.Controls.Add(Me.TabFHCommissioningPage)
        Me.tcControllerFHParameters.Controls.Add(Me.TabFHAlarms)
        Me.tcControllerFHParameters.Controls.Add(Me.TabFHInputs)
        Me.tcControllerFHParameters.Controls.Add(Me.TabFHOutputs)
    End Sub

End Class
