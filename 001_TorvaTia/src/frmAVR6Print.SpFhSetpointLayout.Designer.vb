Partial Class frmAVR6Print
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Me.Label155.Location = New System.Drawing.Point(202, 91)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(32, 13)
        Me.Label155.TabIndex = 46
        Me.Label155.Text = "CFM"
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(202, 72)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(32, 13)
        Me.Label154.TabIndex = 45
        Me.Label154.Text = "CFM"
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(12, 128)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(127, 13)
        Me.Label129.TabIndex = 36
        Me.Label129.Text = "Max. Setpoint Clamp:"
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(13, 110)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(124, 13)
        Me.Label131.TabIndex = 35
        Me.Label131.Text = "Min. Setpoint Clamp:"
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(40, 91)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(38, 13)
        Me.Label133.TabIndex = 34
        Me.Label133.Text = "Max.:"
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(44, 72)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(35, 13)
        Me.Label135.TabIndex = 33
        Me.Label135.Text = "Min.:"
        Me.lblSPAIInAfSetpointMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPAIInAfSetpointMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPAIInAfSetpointMax.ForeColor = System.Drawing.Color.Blue
        Me.lblSPAIInAfSetpointMax.Location = New System.Drawing.Point(140, 125)
        Me.lblSPAIInAfSetpointMax.Name = "lblSPAIInAfSetpointMax"
        Me.lblSPAIInAfSetpointMax.Size = New System.Drawing.Size(60, 19)
        Me.lblSPAIInAfSetpointMax.TabIndex = 32
        Me.lblSPAIInAfSetpointMax.Text = "x"
        Me.lblSPAIInAfSetpointMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSPAIInAfSetpointMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPAIInAfSetpointMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPAIInAfSetpointMin.ForeColor = System.Drawing.Color.Blue
        Me.lblSPAIInAfSetpointMin.Location = New System.Drawing.Point(140, 106)
        Me.lblSPAIInAfSetpointMin.Name = "lblSPAIInAfSetpointMin"
        Me.lblSPAIInAfSetpointMin.Size = New System.Drawing.Size(60, 20)
        Me.lblSPAIInAfSetpointMin.TabIndex = 31
        Me.lblSPAIInAfSetpointMin.Text = "x"
        Me.lblSPAIInAfSetpointMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSPAIInAfMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPAIInAfMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPAIInAfMax.ForeColor = System.Drawing.Color.Blue
        Me.lblSPAIInAfMax.Location = New System.Drawing.Point(140, 87)
        Me.lblSPAIInAfMax.Name = "lblSPAIInAfMax"
        Me.lblSPAIInAfMax.Size = New System.Drawing.Size(60, 20)
        Me.lblSPAIInAfMax.TabIndex = 30
        Me.lblSPAIInAfMax.Text = "x"
        Me.lblSPAIInAfMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSPAIInMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPAIInMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPAIInMax.ForeColor = System.Drawing.Color.Blue
        Me.lblSPAIInMax.Location = New System.Drawing.Point(81, 87)
        Me.lblSPAIInMax.Name = "lblSPAIInMax"
        Me.lblSPAIInMax.Size = New System.Drawing.Size(60, 20)
        Me.lblSPAIInMax.TabIndex = 29
        Me.lblSPAIInMax.Text = "x"
        Me.lblSPAIInMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSPAIInAfVolMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPAIInAfVolMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPAIInAfVolMin.ForeColor = System.Drawing.Color.Blue
        Me.lblSPAIInAfVolMin.Location = New System.Drawing.Point(140, 68)
        Me.lblSPAIInAfVolMin.Name = "lblSPAIInAfVolMin"
        Me.lblSPAIInAfVolMin.Size = New System.Drawing.Size(60, 20)
        Me.lblSPAIInAfVolMin.TabIndex = 28
        Me.lblSPAIInAfVolMin.Text = "x"
        Me.lblSPAIInAfVolMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSPAIInMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPAIInMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPAIInMin.ForeColor = System.Drawing.Color.Blue
        Me.lblSPAIInMin.Location = New System.Drawing.Point(81, 68)
        Me.lblSPAIInMin.Name = "lblSPAIInMin"
        Me.lblSPAIInMin.Size = New System.Drawing.Size(60, 20)
        Me.lblSPAIInMin.TabIndex = 27
        Me.lblSPAIInMin.Text = "x"
        Me.lblSPAIInMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(140, 52)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(48, 13)
        Me.Label137.TabIndex = 26
        Me.Label137.Text = "AF Vol."
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(80, 52)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(52, 13)
        Me.Label140.TabIndex = 25
        Me.Label140.Text = "Ana. In."
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(28, 52)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(49, 13)
        Me.Label141.TabIndex = 24
        Me.Label141.Text = "Scaling"
        Me.rbSPAnalogInput.AutoCheck = False
        Me.rbSPAnalogInput.AutoSize = True
        Me.rbSPAnalogInput.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.rbSPAnalogInput.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.rbSPAnalogInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbSPAnalogInput.Location = New System.Drawing.Point(68, 4)
        Me.rbSPAnalogInput.Name = "rbSPAnalogInput"
        Me.rbSPAnalogInput.Size = New System.Drawing.Size(85, 17)
        Me.rbSPAnalogInput.TabIndex = 15
        Me.rbSPAnalogInput.TabStop = True
        Me.rbSPAnalogInput.Text = "Analog Input"
        Me.rbSPAnalogInput.UseVisualStyleBackColor = True
        Me.lblSPAISignalType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPAISignalType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPAISignalType.ForeColor = System.Drawing.Color.Blue
        Me.lblSPAISignalType.Location = New System.Drawing.Point(84, 24)
        Me.lblSPAISignalType.Name = "lblSPAISignalType"
        Me.lblSPAISignalType.Size = New System.Drawing.Size(120, 20)
        Me.lblSPAISignalType.TabIndex = 14
        Me.lblSPAISignalType.Text = "x"
        Me.lblSPAISignalType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(4, 28)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(78, 13)
        Me.Label142.TabIndex = 13
        Me.Label142.Text = "Signal Type:"
        Me.lblSPDateOfMfg.BackColor = System.Drawing.Color.Transparent
        Me.lblSPDateOfMfg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPDateOfMfg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPDateOfMfg.ForeColor = System.Drawing.Color.Blue
        Me.lblSPDateOfMfg.Location = New System.Drawing.Point(618, 40)
        Me.lblSPDateOfMfg.Name = "lblSPDateOfMfg"
        Me.lblSPDateOfMfg.Size = New System.Drawing.Size(120, 20)
        Me.lblSPDateOfMfg.TabIndex = 159
        Me.lblSPDateOfMfg.Text = "x"
        Me.lblSPDateOfMfg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSPAvcFullScale.BackColor = System.Drawing.Color.Transparent
        Me.lblSPAvcFullScale.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPAvcFullScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPAvcFullScale.ForeColor = System.Drawing.Color.Blue
        Me.lblSPAvcFullScale.Location = New System.Drawing.Point(618, 64)
        Me.lblSPAvcFullScale.Name = "lblSPAvcFullScale"
        Me.lblSPAvcFullScale.Size = New System.Drawing.Size(120, 20)
        Me.lblSPAvcFullScale.TabIndex = 158
        Me.lblSPAvcFullScale.Text = "x"
        Me.lblSPAvcFullScale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSPTag.BackColor = System.Drawing.Color.Transparent
        Me.lblSPTag.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPTag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPTag.ForeColor = System.Drawing.Color.Blue
        Me.lblSPTag.Location = New System.Drawing.Point(242, 40)
        Me.lblSPTag.Name = "lblSPTag"
        Me.lblSPTag.Size = New System.Drawing.Size(268, 20)
        Me.lblSPTag.TabIndex = 157
        Me.lblSPTag.Text = "x"
        Me.lblSPTag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSPVer.BackColor = System.Drawing.Color.Transparent
        Me.lblSPVer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPVer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPVer.ForeColor = System.Drawing.Color.Blue
        Me.lblSPVer.Location = New System.Drawing.Point(242, 64)
        Me.lblSPVer.Name = "lblSPVer"
        Me.lblSPVer.Size = New System.Drawing.Size(268, 20)
        Me.lblSPVer.TabIndex = 156
        Me.lblSPVer.Text = "x"
        Me.lblSPVer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSPModelNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblSPModelNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPModelNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPModelNumber.ForeColor = System.Drawing.Color.Blue
        Me.lblSPModelNumber.Location = New System.Drawing.Point(70, 40)
        Me.lblSPModelNumber.Name = "lblSPModelNumber"
        Me.lblSPModelNumber.Size = New System.Drawing.Size(120, 20)
        Me.lblSPModelNumber.TabIndex = 155
        Me.lblSPModelNumber.Text = "x"
        Me.lblSPModelNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSPEsn.BackColor = System.Drawing.Color.Transparent
        Me.lblSPEsn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPEsn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPEsn.ForeColor = System.Drawing.Color.Blue
        Me.lblSPEsn.Location = New System.Drawing.Point(70, 64)
        Me.lblSPEsn.Name = "lblSPEsn"
        Me.lblSPEsn.Size = New System.Drawing.Size(120, 20)
        Me.lblSPEsn.TabIndex = 154
        Me.lblSPEsn.Text = "x"
        Me.lblSPEsn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(514, 68)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(101, 13)
        Me.Label143.TabIndex = 153
        Me.Label143.Text = "AVC FS RANGE:"
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(518, 44)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(98, 13)
        Me.Label144.TabIndex = 152
        Me.Label144.Text = "DATE OF MFG.:"
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(198, 68)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(40, 13)
        Me.Label145.TabIndex = 151
        Me.Label145.Text = "VER.:"
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(202, 44)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(36, 13)
        Me.Label146.TabIndex = 150
        Me.Label146.Text = "TAG:"
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(30, 68)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(36, 13)
        Me.Label147.TabIndex = 149
        Me.Label147.Text = "ESN:"
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(14, 44)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(54, 13)
        Me.Label148.TabIndex = 148
        Me.Label148.Text = "MODEL:"
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(263, 16)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(211, 20)
        Me.Label149.TabIndex = 161
        Me.Label149.Text = "AVC Configuration Sheet"
        Me.pnlShowDtuneConfig.Controls.Add(Me.Label79)
        Me.pnlShowDtuneConfig.Controls.Add(Me.lblSPDtuneVlvId)
        Me.pnlShowDtuneConfig.Controls.Add(Me.Label80)
        Me.pnlShowDtuneConfig.Controls.Add(Me.lblSPDtuneKi)
        Me.pnlShowDtuneConfig.Controls.Add(Me.lblSPDtuneKp)
        Me.pnlShowDtuneConfig.Controls.Add(Me.Label81)
        Me.pnlShowDtuneConfig.Location = New System.Drawing.Point(1054, 1200)
        Me.pnlShowDtuneConfig.Name = "pnlShowDtuneConfig"
        Me.pnlShowDtuneConfig.Size = New System.Drawing.Size(272, 64)
        Me.pnlShowDtuneConfig.TabIndex = 136
        Me.pnlShowDtuneConfig.Visible = False
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(5, 8)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(125, 13)
        Me.Label79.TabIndex = 135
        Me.Label79.Text = "Dynamic Tune VlvId:"
        Me.lblSPDtuneVlvId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPDtuneVlvId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPDtuneVlvId.ForeColor = System.Drawing.Color.Blue
        Me.lblSPDtuneVlvId.Location = New System.Drawing.Point(132, 4)
        Me.lblSPDtuneVlvId.Name = "lblSPDtuneVlvId"
        Me.lblSPDtuneVlvId.Size = New System.Drawing.Size(132, 20)
        Me.lblSPDtuneVlvId.TabIndex = 134
        Me.lblSPDtuneVlvId.Text = "x"
        Me.lblSPDtuneVlvId.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(19, 46)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(111, 13)
        Me.Label80.TabIndex = 133
        Me.Label80.Text = "Dynamic Tune Kp:"
        Me.lblSPDtuneKi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPDtuneKi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPDtuneKi.ForeColor = System.Drawing.Color.Blue
        Me.lblSPDtuneKi.Location = New System.Drawing.Point(132, 23)
        Me.lblSPDtuneKi.Name = "lblSPDtuneKi"
        Me.lblSPDtuneKi.Size = New System.Drawing.Size(132, 20)
        Me.lblSPDtuneKi.TabIndex = 44
        Me.lblSPDtuneKi.Text = "x"
        Me.lblSPDtuneKi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSPDtuneKp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPDtuneKp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPDtuneKp.ForeColor = System.Drawing.Color.Blue
        Me.lblSPDtuneKp.Location = New System.Drawing.Point(132, 42)
        Me.lblSPDtuneKp.Name = "lblSPDtuneKp"
        Me.lblSPDtuneKp.Size = New System.Drawing.Size(132, 20)
        Me.lblSPDtuneKp.TabIndex = 132
        Me.lblSPDtuneKp.Text = "x"
        Me.lblSPDtuneKp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(23, 27)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(107, 13)
        Me.Label81.TabIndex = 47
        Me.Label81.Text = "Dynamic Tune Ki:"
        Me.gbConfigSummaryFH.Controls.Add(Me.Panel11)
        Me.gbConfigSummaryFH.Controls.Add(Me.Label177)
        Me.gbConfigSummaryFH.Controls.Add(Me.Panel10)
        Me.gbConfigSummaryFH.Controls.Add(Me.Panel12)
        Me.gbConfigSummaryFH.Controls.Add(Me.Panel13)
        Me.gbConfigSummaryFH.Controls.Add(Me.Panel14)
        Me.gbConfigSummaryFH.Controls.Add(Me.Panel15)
        Me.gbConfigSummaryFH.Controls.Add(Me.Panel16)
        Me.gbConfigSummaryFH.Controls.Add(Me.Panel17)
        Me.gbConfigSummaryFH.Controls.Add(Me.Panel18)
        Me.gbConfigSummaryFH.Controls.Add(Me.Panel19)
        Me.gbConfigSummaryFH.Controls.Add(Me.Panel20)
        Me.gbConfigSummaryFH.Location = New System.Drawing.Point(1545, 31)
        Me.gbConfigSummaryFH.Name = "gbConfigSummaryFH"
        Me.gbConfigSummaryFH.Size = New System.Drawing.Size(781, 833)
        Me.gbConfigSummaryFH.TabIndex = 12
        Me.gbConfigSummaryFH.TabStop = False
        Me.gbConfigSummaryFH.Text = "Configuration Summary"
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Panel21)
        Me.Panel11.Controls.Add(Me.lblFHdi1CfgActiveInactiveDelay)
        Me.Panel11.Controls.Add(Me.lblFHdi0CfgActiveInactiveDelay)
        Me.Panel11.Controls.Add(Me.lblFHdi1CfgInactiveActiveDelay)
        Me.Panel11.Controls.Add(Me.lblFHdi0CfgInactiveActiveDelay)
        Me.Panel11.Controls.Add(Me.Label158)
        Me.Panel11.Controls.Add(Me.Label159)
        Me.Panel11.Controls.Add(Me.Label160)
        Me.Panel11.Controls.Add(Me.Label161)
        Me.Panel11.Controls.Add(Me.lblFH_vav3_Cfg_cfmMaxVol)
        Me.Panel11.Controls.Add(Me.lblFH_vav3_Cfg_cfmMinVol)
        Me.Panel11.Controls.Add(Me.lblFH_vav3_cfg_setpoint)
        Me.Panel11.Controls.Add(Me.Label162)
        Me.Panel11.Controls.Add(Me.Label163)
        Me.Panel11.Controls.Add(Me.lblFH_vav2_Cfg_cfmMaxVol)
        Me.Panel11.Controls.Add(Me.lblFH_vav2_Cfg_cfmMinVol)
        Me.Panel11.Controls.Add(Me.lblFH_vav2_cfg_setpoint)
        Me.Panel11.Controls.Add(Me.Label164)
        Me.Panel11.Controls.Add(Me.Label165)
        Me.Panel11.Controls.Add(Me.lblFH_vav1_Cfg_cfmMaxVol)
        Me.Panel11.Controls.Add(Me.lblFH_vav1_Cfg_cfmMinVol)
        Me.Panel11.Controls.Add(Me.lblFH_vav1_cfg_setpoint)
        Me.Panel11.Controls.Add(Me.Label166)
        Me.Panel11.Controls.Add(Me.Label167)
        Me.Panel11.Controls.Add(Me.lblFH_vav0_Cfg_cfmMaxVol)
        Me.Panel11.Controls.Add(Me.lblFH_vav0_Cfg_cfmMinVol)
        Me.Panel11.Controls.Add(Me.lblFH_vav0_cfg_setpoint)
        Me.Panel11.Controls.Add(Me.lblFHdi1CfgLcdMessage)
        Me.Panel11.Controls.Add(Me.lblFHdi0CfgLcdMessage)
        Me.Panel11.Controls.Add(Me.Label168)
        Me.Panel11.Controls.Add(Me.Label169)
        Me.Panel11.Controls.Add(Me.Label170)
        Me.Panel11.Controls.Add(Me.Label171)
        Me.Panel11.Controls.Add(Me.Label172)
        Me.Panel11.Controls.Add(Me.Label173)
        Me.Panel11.Controls.Add(Me.Label174)
        Me.Panel11.Controls.Add(Me.Label175)
        Me.Panel11.Controls.Add(Me.Label176)
        Me.Panel11.Location = New System.Drawing.Point(314, 293)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(460, 283)
        Me.Panel11.TabIndex = 157
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.Label259)
        Me.Panel21.Controls.Add(Me.Label258)
        Me.Panel21.Controls.Add(Me.lblFHMaxVolLimit)
        Me.Panel21.Controls.Add(Me.Label255)
        Me.Panel21.Controls.Add(Me.lblFHMinVolLimit)
        Me.Panel21.Location = New System.Drawing.Point(-2, 236)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(466, 51)
        Me.Panel21.TabIndex = 287
        Me.Label259.AutoSize = True
        Me.Label259.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label259.Location = New System.Drawing.Point(337, 3)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(51, 13)
        Me.Label259.TabIndex = 291
        Me.Label259.Text = "Max. Vol."
        Me.Label259.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label258.AutoSize = True
        Me.Label258.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label258.Location = New System.Drawing.Point(205, 3)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(48, 13)
        Me.Label258.TabIndex = 290
        Me.Label258.Text = "Min. Vol."
        Me.Label258.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFHMaxVolLimit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHMaxVolLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHMaxVolLimit.ForeColor = System.Drawing.Color.Blue
        Me.lblFHMaxVolLimit.Location = New System.Drawing.Point(315, 17)
        Me.lblFHMaxVolLimit.Name = "lblFHMaxVolLimit"
        Me.lblFHMaxVolLimit.Size = New System.Drawing.Size(97, 23)
        Me.lblFHMaxVolLimit.TabIndex = 289
        Me.lblFHMaxVolLimit.Text = "x"
        Me.lblFHMaxVolLimit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label255.AutoSize = True
        Me.Label255.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.Location = New System.Drawing.Point(9, 20)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(152, 17)
        Me.Label255.TabIndex = 287
        Me.Label255.Text = "Volume Limit Range"
        Me.lblFHMinVolLimit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHMinVolLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHMinVolLimit.ForeColor = System.Drawing.Color.Blue
        Me.lblFHMinVolLimit.Location = New System.Drawing.Point(182, 17)
        Me.lblFHMinVolLimit.Name = "lblFHMinVolLimit"
        Me.lblFHMinVolLimit.Size = New System.Drawing.Size(97, 23)
        Me.lblFHMinVolLimit.TabIndex = 288
        Me.lblFHMinVolLimit.Text = "x"
        Me.lblFHMinVolLimit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFHdi1CfgActiveInactiveDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHdi1CfgActiveInactiveDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHdi1CfgActiveInactiveDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblFHdi1CfgActiveInactiveDelay.Location = New System.Drawing.Point(120, 204)
        Me.lblFHdi1CfgActiveInactiveDelay.Name = "lblFHdi1CfgActiveInactiveDelay"
        Me.lblFHdi1CfgActiveInactiveDelay.Size = New System.Drawing.Size(116, 23)
        Me.lblFHdi1CfgActiveInactiveDelay.TabIndex = 286
        Me.lblFHdi1CfgActiveInactiveDelay.Text = "x"
        Me.lblFHdi1CfgActiveInactiveDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFHdi0CfgActiveInactiveDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHdi0CfgActiveInactiveDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHdi0CfgActiveInactiveDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblFHdi0CfgActiveInactiveDelay.Location = New System.Drawing.Point(4, 204)
        Me.lblFHdi0CfgActiveInactiveDelay.Name = "lblFHdi0CfgActiveInactiveDelay"
        Me.lblFHdi0CfgActiveInactiveDelay.Size = New System.Drawing.Size(116, 23)
        Me.lblFHdi0CfgActiveInactiveDelay.TabIndex = 285
        Me.lblFHdi0CfgActiveInactiveDelay.Text = "x"
        Me.lblFHdi0CfgActiveInactiveDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFHdi1CfgInactiveActiveDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHdi1CfgInactiveActiveDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHdi1CfgInactiveActiveDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblFHdi1CfgInactiveActiveDelay.Location = New System.Drawing.Point(120, 181)
        Me.lblFHdi1CfgInactiveActiveDelay.Name = "lblFHdi1CfgInactiveActiveDelay"
        Me.lblFHdi1CfgInactiveActiveDelay.Size = New System.Drawing.Size(116, 23)
        Me.lblFHdi1CfgInactiveActiveDelay.TabIndex = 284
        Me.lblFHdi1CfgInactiveActiveDelay.Text = "x"
        Me.lblFHdi1CfgInactiveActiveDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFHdi0CfgInactiveActiveDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHdi0CfgInactiveActiveDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHdi0CfgInactiveActiveDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblFHdi0CfgInactiveActiveDelay.Location = New System.Drawing.Point(4, 181)
        Me.lblFHdi0CfgInactiveActiveDelay.Name = "lblFHdi0CfgInactiveActiveDelay"
        Me.lblFHdi0CfgInactiveActiveDelay.Size = New System.Drawing.Size(116, 23)
        Me.lblFHdi0CfgInactiveActiveDelay.TabIndex = 283
        Me.lblFHdi0CfgInactiveActiveDelay.Text = "x"
        Me.lblFHdi0CfgInactiveActiveDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(238, 186)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(151, 13)
        Me.Label158.TabIndex = 135
        Me.Label158.Text = "OPEN to CLOSED Delay (sec)"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(120, 158)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(116, 23)
        Me.Label159.TabIndex = 282
        Me.Label159.Text = "CLOSE"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(4, 158)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(116, 23)
        Me.Label160.TabIndex = 281
        Me.Label160.Text = "CLOSE"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(238, 210)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(151, 13)
        Me.Label161.TabIndex = 136
        Me.Label161.Text = "CLOSED to OPEN Delay (sec)"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFH_vav3_Cfg_cfmMaxVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFH_vav3_Cfg_cfmMaxVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFH_vav3_Cfg_cfmMaxVol.ForeColor = System.Drawing.Color.Blue
        Me.lblFH_vav3_Cfg_cfmMaxVol.Location = New System.Drawing.Point(376, 158)
        Me.lblFH_vav3_Cfg_cfmMaxVol.Name = "lblFH_vav3_Cfg_cfmMaxVol"
        Me.lblFH_vav3_Cfg_cfmMaxVol.Size = New System.Drawing.Size(68, 23)
        Me.lblFH_vav3_Cfg_cfmMaxVol.TabIndex = 280
        Me.lblFH_vav3_Cfg_cfmMaxVol.Text = "x"
        Me.lblFH_vav3_Cfg_cfmMaxVol.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFH_vav3_Cfg_cfmMinVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFH_vav3_Cfg_cfmMinVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFH_vav3_Cfg_cfmMinVol.ForeColor = System.Drawing.Color.Blue
        Me.lblFH_vav3_Cfg_cfmMinVol.Location = New System.Drawing.Point(312, 158)
        Me.lblFH_vav3_Cfg_cfmMinVol.Name = "lblFH_vav3_Cfg_cfmMinVol"
        Me.lblFH_vav3_Cfg_cfmMinVol.Size = New System.Drawing.Size(65, 23)
        Me.lblFH_vav3_Cfg_cfmMinVol.TabIndex = 279
        Me.lblFH_vav3_Cfg_cfmMinVol.Text = "x"
        Me.lblFH_vav3_Cfg_cfmMinVol.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFH_vav3_cfg_setpoint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFH_vav3_cfg_setpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFH_vav3_cfg_setpoint.ForeColor = System.Drawing.Color.Blue
        Me.lblFH_vav3_cfg_setpoint.Location = New System.Drawing.Point(236, 158)
        Me.lblFH_vav3_cfg_setpoint.Name = "lblFH_vav3_cfg_setpoint"
        Me.lblFH_vav3_cfg_setpoint.Size = New System.Drawing.Size(76, 23)
        Me.lblFH_vav3_cfg_setpoint.TabIndex = 278
        Me.lblFH_vav3_cfg_setpoint.Text = "x"
        Me.lblFH_vav3_cfg_setpoint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(120, 135)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(116, 23)
        Me.Label162.TabIndex = 277
        Me.Label162.Text = "CLOSE"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(4, 135)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(116, 23)
        Me.Label163.TabIndex = 276
        Me.Label163.Text = "OPEN"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFH_vav2_Cfg_cfmMaxVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFH_vav2_Cfg_cfmMaxVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFH_vav2_Cfg_cfmMaxVol.ForeColor = System.Drawing.Color.Blue
        Me.lblFH_vav2_Cfg_cfmMaxVol.Location = New System.Drawing.Point(376, 135)
        Me.lblFH_vav2_Cfg_cfmMaxVol.Name = "lblFH_vav2_Cfg_cfmMaxVol"
        Me.lblFH_vav2_Cfg_cfmMaxVol.Size = New System.Drawing.Size(68, 23)
        Me.lblFH_vav2_Cfg_cfmMaxVol.TabIndex = 275
        Me.lblFH_vav2_Cfg_cfmMaxVol.Text = "x"
        Me.lblFH_vav2_Cfg_cfmMaxVol.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFH_vav2_Cfg_cfmMinVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFH_vav2_Cfg_cfmMinVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFH_vav2_Cfg_cfmMinVol.ForeColor = System.Drawing.Color.Blue
        Me.lblFH_vav2_Cfg_cfmMinVol.Location = New System.Drawing.Point(312, 135)
        Me.lblFH_vav2_Cfg_cfmMinVol.Name = "lblFH_vav2_Cfg_cfmMinVol"
        Me.lblFH_vav2_Cfg_cfmMinVol.Size = New System.Drawing.Size(65, 23)
        Me.lblFH_vav2_Cfg_cfmMinVol.TabIndex = 274
        Me.lblFH_vav2_Cfg_cfmMinVol.Text = "x"
        Me.lblFH_vav2_Cfg_cfmMinVol.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFH_vav2_cfg_setpoint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFH_vav2_cfg_setpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFH_vav2_cfg_setpoint.ForeColor = System.Drawing.Color.Blue
        Me.lblFH_vav2_cfg_setpoint.Location = New System.Drawing.Point(236, 135)
        Me.lblFH_vav2_cfg_setpoint.Name = "lblFH_vav2_cfg_setpoint"
        Me.lblFH_vav2_cfg_setpoint.Size = New System.Drawing.Size(76, 23)
        Me.lblFH_vav2_cfg_setpoint.TabIndex = 273
        Me.lblFH_vav2_cfg_setpoint.Text = "x"
        Me.lblFH_vav2_cfg_setpoint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.Location = New System.Drawing.Point(120, 112)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(116, 23)
        Me.Label164.TabIndex = 272
        Me.Label164.Text = "OPEN"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(4, 112)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(116, 23)
        Me.Label165.TabIndex = 271
        Me.Label165.Text = "CLOSE"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFH_vav1_Cfg_cfmMaxVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFH_vav1_Cfg_cfmMaxVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFH_vav1_Cfg_cfmMaxVol.ForeColor = System.Drawing.Color.Blue
        Me.lblFH_vav1_Cfg_cfmMaxVol.Location = New System.Drawing.Point(376, 112)
        Me.lblFH_vav1_Cfg_cfmMaxVol.Name = "lblFH_vav1_Cfg_cfmMaxVol"
        Me.lblFH_vav1_Cfg_cfmMaxVol.Size = New System.Drawing.Size(68, 23)
        Me.lblFH_vav1_Cfg_cfmMaxVol.TabIndex = 270
        Me.lblFH_vav1_Cfg_cfmMaxVol.Text = "x"
        Me.lblFH_vav1_Cfg_cfmMaxVol.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFH_vav1_Cfg_cfmMinVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFH_vav1_Cfg_cfmMinVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFH_vav1_Cfg_cfmMinVol.ForeColor = System.Drawing.Color.Blue
        Me.lblFH_vav1_Cfg_cfmMinVol.Location = New System.Drawing.Point(312, 112)
        Me.lblFH_vav1_Cfg_cfmMinVol.Name = "lblFH_vav1_Cfg_cfmMinVol"
        Me.lblFH_vav1_Cfg_cfmMinVol.Size = New System.Drawing.Size(65, 23)
        Me.lblFH_vav1_Cfg_cfmMinVol.TabIndex = 269
        Me.lblFH_vav1_Cfg_cfmMinVol.Text = "x"
        Me.lblFH_vav1_Cfg_cfmMinVol.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFH_vav1_cfg_setpoint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFH_vav1_cfg_setpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFH_vav1_cfg_setpoint.ForeColor = System.Drawing.Color.Blue
        Me.lblFH_vav1_cfg_setpoint.Location = New System.Drawing.Point(236, 112)
        Me.lblFH_vav1_cfg_setpoint.Name = "lblFH_vav1_cfg_setpoint"
        Me.lblFH_vav1_cfg_setpoint.Size = New System.Drawing.Size(76, 23)
        Me.lblFH_vav1_cfg_setpoint.TabIndex = 268
        Me.lblFH_vav1_cfg_setpoint.Text = "x"
        Me.lblFH_vav1_cfg_setpoint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(120, 89)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(116, 23)
        Me.Label166.TabIndex = 267
        Me.Label166.Text = "OPEN"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(4, 89)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(116, 23)
        Me.Label167.TabIndex = 266
        Me.Label167.Text = "OPEN"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFH_vav0_Cfg_cfmMaxVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFH_vav0_Cfg_cfmMaxVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFH_vav0_Cfg_cfmMaxVol.ForeColor = System.Drawing.Color.Blue
        Me.lblFH_vav0_Cfg_cfmMaxVol.Location = New System.Drawing.Point(376, 89)
        Me.lblFH_vav0_Cfg_cfmMaxVol.Name = "lblFH_vav0_Cfg_cfmMaxVol"
        Me.lblFH_vav0_Cfg_cfmMaxVol.Size = New System.Drawing.Size(68, 23)
        Me.lblFH_vav0_Cfg_cfmMaxVol.TabIndex = 265
        Me.lblFH_vav0_Cfg_cfmMaxVol.Text = "x"
        Me.lblFH_vav0_Cfg_cfmMaxVol.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFH_vav0_Cfg_cfmMinVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFH_vav0_Cfg_cfmMinVol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFH_vav0_Cfg_cfmMinVol.ForeColor = System.Drawing.Color.Blue
        Me.lblFH_vav0_Cfg_cfmMinVol.Location = New System.Drawing.Point(312, 89)
        Me.lblFH_vav0_Cfg_cfmMinVol.Name = "lblFH_vav0_Cfg_cfmMinVol"
        Me.lblFH_vav0_Cfg_cfmMinVol.Size = New System.Drawing.Size(65, 23)
        Me.lblFH_vav0_Cfg_cfmMinVol.TabIndex = 264
        Me.lblFH_vav0_Cfg_cfmMinVol.Text = "x"
        Me.lblFH_vav0_Cfg_cfmMinVol.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFH_vav0_cfg_setpoint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFH_vav0_cfg_setpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFH_vav0_cfg_setpoint.ForeColor = System.Drawing.Color.Blue
        Me.lblFH_vav0_cfg_setpoint.Location = New System.Drawing.Point(236, 89)
        Me.lblFH_vav0_cfg_setpoint.Name = "lblFH_vav0_cfg_setpoint"
        Me.lblFH_vav0_cfg_setpoint.Size = New System.Drawing.Size(76, 23)
        Me.lblFH_vav0_cfg_setpoint.TabIndex = 263
        Me.lblFH_vav0_cfg_setpoint.Text = "x"
        Me.lblFH_vav0_cfg_setpoint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFHdi1CfgLcdMessage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHdi1CfgLcdMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHdi1CfgLcdMessage.ForeColor = System.Drawing.Color.Blue
        Me.lblFHdi1CfgLcdMessage.Location = New System.Drawing.Point(120, 66)
        Me.lblFHdi1CfgLcdMessage.Name = "lblFHdi1CfgLcdMessage"
        Me.lblFHdi1CfgLcdMessage.Size = New System.Drawing.Size(116, 23)
        Me.lblFHdi1CfgLcdMessage.TabIndex = 262
        Me.lblFHdi1CfgLcdMessage.Text = "x"
        Me.lblFHdi1CfgLcdMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFHdi0CfgLcdMessage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHdi0CfgLcdMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHdi0CfgLcdMessage.ForeColor = System.Drawing.Color.Blue
        Me.lblFHdi0CfgLcdMessage.Location = New System.Drawing.Point(4, 66)
        Me.lblFHdi0CfgLcdMessage.Name = "lblFHdi0CfgLcdMessage"
        Me.lblFHdi0CfgLcdMessage.Size = New System.Drawing.Size(116, 23)
        Me.lblFHdi0CfgLcdMessage.TabIndex = 261
        Me.lblFHdi0CfgLcdMessage.Text = "x"
        Me.lblFHdi0CfgLcdMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(4, 0)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(227, 17)
        Me.Label168.TabIndex = 242
        Me.Label168.Text = "Control Setpoint Configuration"
        Me.Label169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(4, 22)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(232, 20)
        Me.Label169.TabIndex = 151
        Me.Label169.Text = "Digital Inputs"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(312, 22)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(132, 44)
        Me.Label170.TabIndex = 153
        Me.Label170.Text = "Volume Limits"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
