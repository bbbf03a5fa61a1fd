Partial Class frmAVCPrint
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        Me.lblFHAfVolUnits.TabIndex = 31
        Me.lblFHAfVolUnits.Text = "x"
        Me.lblFHAfVolUnits.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHInstanceNumber
        '
        Me.lblFHInstanceNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHInstanceNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHInstanceNumber.ForeColor = System.Drawing.Color.Blue
        Me.lblFHInstanceNumber.Location = New System.Drawing.Point(199, 112)
        Me.lblFHInstanceNumber.Name = "lblFHInstanceNumber"
        Me.lblFHInstanceNumber.Size = New System.Drawing.Size(57, 20)
        Me.lblFHInstanceNumber.TabIndex = 105
        Me.lblFHInstanceNumber.Text = "x"
        Me.lblFHInstanceNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHBacnetDefaultSetpoint
        '
        Me.lblFHBacnetDefaultSetpoint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHBacnetDefaultSetpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHBacnetDefaultSetpoint.ForeColor = System.Drawing.Color.Blue
        Me.lblFHBacnetDefaultSetpoint.Location = New System.Drawing.Point(199, 93)
        Me.lblFHBacnetDefaultSetpoint.Name = "lblFHBacnetDefaultSetpoint"
        Me.lblFHBacnetDefaultSetpoint.Size = New System.Drawing.Size(57, 20)
        Me.lblFHBacnetDefaultSetpoint.TabIndex = 32
        Me.lblFHBacnetDefaultSetpoint.Text = "x"
        Me.lblFHBacnetDefaultSetpoint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHAfVelUnits
        '
        Me.lblFHAfVelUnits.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHAfVelUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHAfVelUnits.ForeColor = System.Drawing.Color.Blue
        Me.lblFHAfVelUnits.Location = New System.Drawing.Point(199, 36)
        Me.lblFHAfVelUnits.Name = "lblFHAfVelUnits"
        Me.lblFHAfVelUnits.Size = New System.Drawing.Size(57, 20)
        Me.lblFHAfVelUnits.TabIndex = 113
        Me.lblFHAfVelUnits.Text = "x"
        Me.lblFHAfVelUnits.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.Location = New System.Drawing.Point(40, 116)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(156, 13)
        Me.Label240.TabIndex = 126
        Me.Label240.Text = "DEVICE INSTANCE NUMBER:"
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.Location = New System.Drawing.Point(124, 59)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(72, 13)
        Me.Label241.TabIndex = 121
        Me.Label241.Text = "BAUD RATE:"
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.Location = New System.Drawing.Point(80, 97)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(116, 13)
        Me.Label242.TabIndex = 125
        Me.Label242.Text = "DEFAULT SETPOINT:"
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.Location = New System.Drawing.Point(52, 21)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(143, 13)
        Me.Label243.TabIndex = 122
        Me.Label243.Text = "AIRFLOW VOLUME UNITS:"
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.Location = New System.Drawing.Point(96, 78)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(98, 13)
        Me.Label244.TabIndex = 124
        Me.Label244.Text = "MAC ADDRESS #:"
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.Location = New System.Drawing.Point(44, 40)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(150, 13)
        Me.Label245.TabIndex = 123
        Me.Label245.Text = "AIRFLOW VELOCITY UNITS:"
        '
        'Panel19
        '
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.Label246)
        Me.Panel19.Controls.Add(Me.lblFHEsn)
        Me.Panel19.Controls.Add(Me.lblFHModelNumber)
        Me.Panel19.Controls.Add(Me.lblFHVer)
        Me.Panel19.Controls.Add(Me.lblFHTag)
        Me.Panel19.Controls.Add(Me.lblFHAvcFullScale)
        Me.Panel19.Controls.Add(Me.lblFHDateOfMfg)
        Me.Panel19.Controls.Add(Me.lblFHModeOfOperation)
        Me.Panel19.Controls.Add(Me.Label247)
        Me.Panel19.Controls.Add(Me.Label248)
        Me.Panel19.Controls.Add(Me.Label249)
        Me.Panel19.Controls.Add(Me.Label250)
        Me.Panel19.Controls.Add(Me.Label251)
        Me.Panel19.Controls.Add(Me.Label252)
        Me.Panel19.Controls.Add(Me.Label253)
        Me.Panel19.Location = New System.Drawing.Point(6, 43)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(768, 72)
        Me.Panel19.TabIndex = 146
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.Location = New System.Drawing.Point(7, 0)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(168, 17)
        Me.Label246.TabIndex = 110
        Me.Label246.Text = "VALVE INFORMATION"
        '
        'lblFHEsn
        '
        Me.lblFHEsn.BackColor = System.Drawing.Color.Transparent
        Me.lblFHEsn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHEsn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHEsn.ForeColor = System.Drawing.Color.Blue
        Me.lblFHEsn.Location = New System.Drawing.Point(84, 40)
        Me.lblFHEsn.Name = "lblFHEsn"
        Me.lblFHEsn.Size = New System.Drawing.Size(112, 20)
        Me.lblFHEsn.TabIndex = 7
        Me.lblFHEsn.Text = "x"
        Me.lblFHEsn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHModelNumber
        '
        Me.lblFHModelNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblFHModelNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHModelNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHModelNumber.ForeColor = System.Drawing.Color.Blue
        Me.lblFHModelNumber.Location = New System.Drawing.Point(84, 21)
        Me.lblFHModelNumber.Name = "lblFHModelNumber"
        Me.lblFHModelNumber.Size = New System.Drawing.Size(112, 20)
        Me.lblFHModelNumber.TabIndex = 8
        Me.lblFHModelNumber.Text = "x"
        Me.lblFHModelNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHVer
        '
        Me.lblFHVer.BackColor = System.Drawing.Color.Transparent
        Me.lblFHVer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHVer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHVer.ForeColor = System.Drawing.Color.Blue
        Me.lblFHVer.Location = New System.Drawing.Point(288, 44)
        Me.lblFHVer.Name = "lblFHVer"
        Me.lblFHVer.Size = New System.Drawing.Size(232, 20)
        Me.lblFHVer.TabIndex = 9
        Me.lblFHVer.Text = "x"
        Me.lblFHVer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHTag
        '
        Me.lblFHTag.BackColor = System.Drawing.Color.Transparent
        Me.lblFHTag.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHTag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHTag.ForeColor = System.Drawing.Color.Blue
        Me.lblFHTag.Location = New System.Drawing.Point(288, 26)
        Me.lblFHTag.Name = "lblFHTag"
        Me.lblFHTag.Size = New System.Drawing.Size(232, 20)
        Me.lblFHTag.TabIndex = 10
        Me.lblFHTag.Text = "x"
        Me.lblFHTag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHAvcFullScale
        '
        Me.lblFHAvcFullScale.BackColor = System.Drawing.Color.Transparent
        Me.lblFHAvcFullScale.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHAvcFullScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHAvcFullScale.ForeColor = System.Drawing.Color.Blue
        Me.lblFHAvcFullScale.Location = New System.Drawing.Point(628, 48)
        Me.lblFHAvcFullScale.Name = "lblFHAvcFullScale"
        Me.lblFHAvcFullScale.Size = New System.Drawing.Size(104, 20)
        Me.lblFHAvcFullScale.TabIndex = 11
        Me.lblFHAvcFullScale.Text = "x"
        Me.lblFHAvcFullScale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHDateOfMfg
        '
        Me.lblFHDateOfMfg.BackColor = System.Drawing.Color.Transparent
        Me.lblFHDateOfMfg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHDateOfMfg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHDateOfMfg.ForeColor = System.Drawing.Color.Blue
        Me.lblFHDateOfMfg.Location = New System.Drawing.Point(628, 29)
        Me.lblFHDateOfMfg.Name = "lblFHDateOfMfg"
        Me.lblFHDateOfMfg.Size = New System.Drawing.Size(104, 20)
        Me.lblFHDateOfMfg.TabIndex = 12
        Me.lblFHDateOfMfg.Text = "x"
        Me.lblFHDateOfMfg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFHModeOfOperation
        '
        Me.lblFHModeOfOperation.BackColor = System.Drawing.Color.Transparent
        Me.lblFHModeOfOperation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFHModeOfOperation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHModeOfOperation.ForeColor = System.Drawing.Color.Blue
        Me.lblFHModeOfOperation.Location = New System.Drawing.Point(416, 4)
        Me.lblFHModeOfOperation.Name = "lblFHModeOfOperation"
        Me.lblFHModeOfOperation.Size = New System.Drawing.Size(232, 20)
        Me.lblFHModeOfOperation.TabIndex = 111
        Me.lblFHModeOfOperation.Text = "x"
        Me.lblFHModeOfOperation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label247.Location = New System.Drawing.Point(25, 23)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(58, 13)
        Me.Label247.TabIndex = 114
        Me.Label247.Text = "MODEL #:"
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label248.Location = New System.Drawing.Point(245, 30)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(42, 13)
        Me.Label248.TabIndex = 115
        Me.Label248.Text = "TAG #:"
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label249.Location = New System.Drawing.Point(545, 33)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(82, 13)
        Me.Label249.TabIndex = 116
        Me.Label249.Text = "DATE OF MFG:"
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label250.Location = New System.Drawing.Point(49, 42)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(32, 13)
        Me.Label250.TabIndex = 117
        Me.Label250.Text = "ESN:"
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(289, 8)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(125, 13)
        Me.Label251.TabIndex = 120
        Me.Label251.Text = "MODE OF OPERATION:"
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.Location = New System.Drawing.Point(253, 48)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(32, 13)
        Me.Label252.TabIndex = 118
        Me.Label252.Text = "VER:"
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.Location = New System.Drawing.Point(537, 52)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(88, 13)
        Me.Label253.TabIndex = 119
        Me.Label253.Text = "AVC FS RANGE:"
        '
        'Panel20
        '
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.lblFHPrintDate)
        Me.Panel20.Controls.Add(Me.Label254)
        Me.Panel20.Location = New System.Drawing.Point(6, 19)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(768, 24)
        Me.Panel20.TabIndex = 155
        '
        'lblFHPrintDate
        '
        Me.lblFHPrintDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFHPrintDate.Location = New System.Drawing.Point(500, 0)
        Me.lblFHPrintDate.Name = "lblFHPrintDate"
        Me.lblFHPrintDate.Size = New System.Drawing.Size(262, 16)
        Me.lblFHPrintDate.TabIndex = 138
        Me.lblFHPrintDate.Text = "00/00/00"
        Me.lblFHPrintDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label254
        '
        Me.Label254.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label254.Location = New System.Drawing.Point(12, 0)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(452, 16)
        Me.Label254.TabIndex = 20
        Me.Label254.Text = "Valdarel AVC6000 Configuration Parameters"
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel22
        '
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.Label256)
        Me.Panel22.Controls.Add(Me.lblSPMaxVolLimit)
        Me.Panel22.Controls.Add(Me.Label261)
        Me.Panel22.Controls.Add(Me.Label257)
        Me.Panel22.Controls.Add(Me.lblSPMinVolLimit)
        Me.Panel22.Location = New System.Drawing.Point(483, -1)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(278, 92)
        Me.Panel22.TabIndex = 104
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.Location = New System.Drawing.Point(181, 35)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(51, 13)
        Me.Label256.TabIndex = 296
        Me.Label256.Text = "Max. Vol."
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.Location = New System.Drawing.Point(41, 35)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(48, 13)
        Me.Label257.TabIndex = 295
        Me.Label257.Text = "Min. Vol."
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSPMaxVolLimit
        '
        Me.lblSPMaxVolLimit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPMaxVolLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPMaxVolLimit.ForeColor = System.Drawing.Color.Blue
        Me.lblSPMaxVolLimit.Location = New System.Drawing.Point(159, 49)
        Me.lblSPMaxVolLimit.Name = "lblSPMaxVolLimit"
        Me.lblSPMaxVolLimit.Size = New System.Drawing.Size(97, 23)
        Me.lblSPMaxVolLimit.TabIndex = 294
        Me.lblSPMaxVolLimit.Text = "x"
        Me.lblSPMaxVolLimit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.Location = New System.Drawing.Point(64, 4)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(152, 17)
        Me.Label261.TabIndex = 292
        Me.Label261.Text = "Volume Limit Range"
        '
        'lblSPMinVolLimit
        '
        Me.lblSPMinVolLimit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSPMinVolLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPMinVolLimit.ForeColor = System.Drawing.Color.Blue
        Me.lblSPMinVolLimit.Location = New System.Drawing.Point(18, 49)
        Me.lblSPMinVolLimit.Name = "lblSPMinVolLimit"
        Me.lblSPMinVolLimit.Size = New System.Drawing.Size(97, 23)
        Me.lblSPMinVolLimit.TabIndex = 293
        Me.lblSPMinVolLimit.Text = "x"
        Me.lblSPMinVolLimit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmAVCPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(2466, 643)
        Me.Controls.Add(Me.gbConfigSummaryFH)
        Me.Controls.Add(Me.gbBACnet)
        Me.Controls.Add(Me.gbConfigSummarySP)
        Me.Controls.Add(Me.gbSashDef)
        Me.Controls.Add(Me.gbCFMCh1)
        Me.Controls.Add(Me.gbVav0)
        Me.Controls.Add(Me.gbVav3)
        Me.Controls.Add(Me.gbAct)
        Me.Controls.Add(Me.gbPurge)
        Me.Controls.Add(Me.gbControl)
        Me.Controls.Add(Me.gbDisplayUnits)
        Me.Controls.Add(Me.gbCFMCh2)
        Me.Controls.Add(Me.gbLFEC)
        Me.Controls.Add(Me.gbDevAlrm)
        Me.Controls.Add(Me.gbCfmAlrm)
        Me.Controls.Add(Me.gbDigitalInput)
        Me.Controls.Add(Me.gbAoCfg1)
        Me.Controls.Add(Me.pnlShowDtuneConfig)
        Me.Controls.Add(Me.gbRelayOutput)
        Me.Controls.Add(Me.gbAoCfg4)
        Me.Controls.Add(Me.gbAoCfg3)
        Me.Controls.Add(Me.gbAoCfg2)
        Me.Controls.Add(Me.gbAoScale4)
        Me.Controls.Add(Me.gbAoScale3)
        Me.Controls.Add(Me.gbAoScale2)
        Me.Controls.Add(Me.gbAoScale1)
        Me.Controls.Add(Me.gbAiScale4)
        Me.Controls.Add(Me.gbAiScale3)
        Me.Controls.Add(Me.gbAiScale2)
        Me.Controls.Add(Me.gbAiScale1)
        Me.Controls.Add(Me.gbIdentification)
        Me.Controls.Add(Me.gbEPI)
        Me.Controls.Add(Me.gbVav1)
        Me.Controls.Add(Me.gbVav2)
        Me.Controls.Add(Me.gbEnrgConsAlrm)
        Me.Controls.Add(Me.gbUserInfo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmAVCPrint"
        Me.Opacity = 0R
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.gbVav0.ResumeLayout(false)
        Me.gbVav0.PerformLayout
        Me.gbVav1.ResumeLayout(false)
        Me.gbVav1.PerformLayout
        Me.gbVav2.ResumeLayout(false)
        Me.gbVav2.PerformLayout
        Me.gbVav3.ResumeLayout(false)
        Me.gbVav3.PerformLayout
        Me.gbAiScale1.ResumeLayout(false)
        Me.gbAiScale1.PerformLayout
        Me.gbIdentification.ResumeLayout(false)
        Me.gbIdentification.PerformLayout
        Me.gbAiScale2.ResumeLayout(false)
        Me.gbAiScale2.PerformLayout
        Me.gbAiScale3.ResumeLayout(false)
        Me.gbAiScale3.PerformLayout
        Me.gbAiScale4.ResumeLayout(false)
        Me.gbAiScale4.PerformLayout
        Me.gbAoScale1.ResumeLayout(false)
        Me.gbAoScale1.PerformLayout
        Me.gbAoScale2.ResumeLayout(false)
        Me.gbAoScale2.PerformLayout
        Me.gbAoScale3.ResumeLayout(false)
        Me.gbAoScale3.PerformLayout
        Me.gbUserInfo.ResumeLayout(false)
        Me.gbUserInfo.PerformLayout
        Me.gbAoScale4.ResumeLayout(false)
        Me.gbAoScale4.PerformLayout
        Me.gbAoCfg1.ResumeLayout(false)
        Me.gbAoCfg1.PerformLayout
        Me.gbAoCfg2.ResumeLayout(false)
        Me.gbAoCfg2.PerformLayout
        Me.gbAoCfg3.ResumeLayout(false)
        Me.gbAoCfg3.PerformLayout
        Me.gbAoCfg4.ResumeLayout(false)
        Me.gbAoCfg4.PerformLayout
        Me.gbDigitalInput.ResumeLayout(false)
        Me.gbDigitalInput.PerformLayout
        Me.gbCfmAlrm.ResumeLayout(false)
        Me.gbCfmAlrm.PerformLayout
        Me.gbDevAlrm.ResumeLayout(false)
        Me.gbDevAlrm.PerformLayout
        Me.gbEnrgConsAlrm.ResumeLayout(false)
        Me.gbEnrgConsAlrm.PerformLayout
        Me.gbSashDef.ResumeLayout(false)
        Me.gbSashDef.PerformLayout
        Me.gbLFEC.ResumeLayout(false)
        Me.gbLFEC.PerformLayout
        Me.gbAct.ResumeLayout(false)
        Me.gbAct.PerformLayout
        Me.gbCFMCh1.ResumeLayout(false)
        Me.gbCFMCh1.PerformLayout
        Me.gbCFMCh2.ResumeLayout(false)
        Me.gbCFMCh2.PerformLayout
        Me.gbDisplayUnits.ResumeLayout(false)
        Me.gbDisplayUnits.PerformLayout
        Me.gbBACnet.ResumeLayout(false)
        Me.gbBACnet.PerformLayout
        Me.gbPurge.ResumeLayout(false)
        Me.gbPurge.PerformLayout
        Me.gbControl.ResumeLayout(false)
        Me.gbControl.PerformLayout
        Me.gbEPI.ResumeLayout(false)
        Me.gbEPI.PerformLayout
        Me.gbRelayOutput.ResumeLayout(false)
        Me.gbRelayOutput.PerformLayout
        Me.gbConfigSummarySP.ResumeLayout(false)
        Me.gbConfigSummarySP.PerformLayout
        Me.Panel9.ResumeLayout(false)
        Me.pnlStptDevConfig.ResumeLayout(false)
        Me.pnlStptDevConfig.PerformLayout
        Me.Panel8.ResumeLayout(false)
        Me.Panel8.PerformLayout
        Me.Panel7.ResumeLayout(false)
        Me.Panel7.PerformLayout
        Me.pnlSecondValve.ResumeLayout(false)
        Me.Panel4.ResumeLayout(false)
        Me.Panel4.PerformLayout
        Me.pnlShowDtuneConfig.ResumeLayout(false)
        Me.pnlShowDtuneConfig.PerformLayout
        Me.Panel6.ResumeLayout(false)
        Me.Panel6.PerformLayout
        Me.Panel5.ResumeLayout(false)
        Me.Panel5.PerformLayout
        Me.Panel3.ResumeLayout(false)
        Me.Panel3.PerformLayout
        Me.Panel2.ResumeLayout(false)
        Me.Panel2.PerformLayout
        Me.Panel1.ResumeLayout(false)
        Me.Panel1.PerformLayout
        Me.gbConfigSummaryFH.ResumeLayout(false)
        Me.gbConfigSummaryFH.PerformLayout
        Me.Panel11.ResumeLayout(false)
        Me.Panel11.PerformLayout
        Me.Panel21.ResumeLayout(false)
        Me.Panel21.PerformLayout
        Me.Panel10.ResumeLayout(false)
        Me.Panel10.PerformLayout
        Me.Panel12.ResumeLayout(false)
        Me.Panel12.PerformLayout
        Me.Panel13.ResumeLayout(false)
        Me.Panel13.PerformLayout
        Me.Panel14.ResumeLayout(false)
        Me.Panel14.PerformLayout
        Me.Panel15.ResumeLayout(false)
        Me.Panel15.PerformLayout
        Me.Panel16.ResumeLayout(false)
        Me.Panel16.PerformLayout
        Me.Panel17.ResumeLayout(false)
        Me.Panel17.PerformLayout
        Me.Panel18.ResumeLayout(false)
        Me.Panel18.PerformLayout
        Me.Panel19.ResumeLayout(false)
        Me.Panel19.PerformLayout
        Me.Panel20.ResumeLayout(false)
        Me.Panel22.ResumeLayout(false)
        Me.Panel22.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
End Class
