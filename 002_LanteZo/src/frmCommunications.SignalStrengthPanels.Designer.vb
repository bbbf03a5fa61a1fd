Partial Class frmCommunications
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCommunications))
        '
        'btnScanForBTDevicesLevel0
        '
        Me.btnScanForBTDevicesLevel0.Name = "btnScanForBTDevicesLevel0"
        Me.btnScanForBTDevicesLevel0.Size = New System.Drawing.Size(131, 40)
        Me.btnScanForBTDevicesLevel0.TabIndex = 141
        Me.btnScanForBTDevicesLevel0.Text = "Locate Valdarel Bluetooth Devices"
        Me.btnScanForBTDevicesLevel0.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 29)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 13)
        Me.Label8.TabIndex = 137
        Me.Label8.Text = "Password:"
        '
        'lblShowBTPassword
        '
        Me.lblShowBTPassword.AutoSize = True
        Me.lblShowBTPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShowBTPassword.ForeColor = System.Drawing.Color.Red
        Me.lblShowBTPassword.Location = New System.Drawing.Point(141, 24)
        Me.lblShowBTPassword.Name = "lblShowBTPassword"
        Me.lblShowBTPassword.Size = New System.Drawing.Size(12, 13)
        Me.lblShowBTPassword.TabIndex = 139
        Me.lblShowBTPassword.Text = "*"
        '
        'txtBTPassword
        '
        Me.txtBTPassword.Location = New System.Drawing.Point(72, 26)
        Me.txtBTPassword.Name = "txtBTPassword"
        Me.txtBTPassword.Size = New System.Drawing.Size(69, 20)
        Me.txtBTPassword.TabIndex = 138
        Me.txtBTPassword.Text = "1234"
        Me.txtBTPassword.UseSystemPasswordChar = True
        '
        'pnlRSSISelect
        '
        Me.pnlRSSISelect.Controls.Add(Me.Label6)
        Me.pnlRSSISelect.Controls.Add(Me.RbSigStrengthLow)
        Me.pnlRSSISelect.Controls.Add(Me.RbSigStrengthMid)
        Me.pnlRSSISelect.Controls.Add(Me.RbSigStrengthHigh)
        Me.pnlRSSISelect.Controls.Add(Me.RbSigStrengthUltraHigh)
        Me.pnlRSSISelect.Controls.Add(Me.PnlSignalStrength)
        Me.pnlRSSISelect.Controls.Add(Me.RbSigStrengthUltraLow)
        Me.pnlRSSISelect.Location = New System.Drawing.Point(851, 263)
        Me.pnlRSSISelect.Name = "pnlRSSISelect"
        Me.pnlRSSISelect.Size = New System.Drawing.Size(269, 59)
        Me.pnlRSSISelect.TabIndex = 139
        '
        'PnlSignalStrength
        '
        Me.PnlSignalStrength.BackgroundImage = My.Resources.Resources.Bar0
        Me.PnlSignalStrength.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlSignalStrength.Location = New System.Drawing.Point(173, 35)
        Me.PnlSignalStrength.Name = "PnlSignalStrength"
        Me.PnlSignalStrength.Size = New System.Drawing.Size(81, 21)
        Me.PnlSignalStrength.TabIndex = 134
        '
        'pnlCommForm
        '
        Me.pnlCommForm.Controls.Add(Me.gbBLESignalStrength)
        Me.pnlCommForm.Controls.Add(Me.gbUSBConnection)
        Me.pnlCommForm.Controls.Add(Me.gbCommandButtons)
        Me.pnlCommForm.Controls.Add(Me.NumericUpDown1)
        Me.pnlCommForm.Controls.Add(Me.Label5)
        Me.pnlCommForm.Controls.Add(Me.gbSoftKeys)
        Me.pnlCommForm.Controls.Add(Me.txtMainPollTimerInterval)
        Me.pnlCommForm.Controls.Add(Me.gbBTConnection)
        Me.pnlCommForm.Controls.Add(Me.btnSetUserLevel)
        Me.pnlCommForm.Controls.Add(Me.Panel1)
        Me.pnlCommForm.Location = New System.Drawing.Point(1, 23)
        Me.pnlCommForm.Name = "pnlCommForm"
        Me.pnlCommForm.Size = New System.Drawing.Size(811, 596)
        Me.pnlCommForm.TabIndex = 140
        '
        'gbBLESignalStrength
        '
        Me.gbBLESignalStrength.Controls.Add(Me.ComboBox1)
        Me.gbBLESignalStrength.Controls.Add(Me.lblBLESignalStrength)
        Me.gbBLESignalStrength.Controls.Add(Me.lblRSSI)
        Me.gbBLESignalStrength.Controls.Add(Me.txtMinRssi)
        Me.gbBLESignalStrength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbBLESignalStrength.Location = New System.Drawing.Point(561, 27)
        Me.gbBLESignalStrength.Name = "gbBLESignalStrength"
        Me.gbBLESignalStrength.Size = New System.Drawing.Size(120, 62)
        Me.gbBLESignalStrength.TabIndex = 143
        Me.gbBLESignalStrength.TabStop = False
        Me.gbBLESignalStrength.Text = "Bluetooth Signal"
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Near", "Mid", "Far"})
        Me.ComboBox1.Location = New System.Drawing.Point(52, 14)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(62, 21)
        Me.ComboBox1.TabIndex = 143
        Me.ComboBox1.Text = "Mid"
        '
        'lblBLESignalStrength
        '
        Me.lblBLESignalStrength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBLESignalStrength.Location = New System.Drawing.Point(6, 12)
        Me.lblBLESignalStrength.Name = "lblBLESignalStrength"
        Me.lblBLESignalStrength.Size = New System.Drawing.Size(45, 23)
        Me.lblBLESignalStrength.TabIndex = 141
        Me.lblBLESignalStrength.Text = "Range:"
        Me.lblBLESignalStrength.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRSSI
        '
        Me.lblRSSI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRSSI.Location = New System.Drawing.Point(6, 37)
        Me.lblRSSI.Name = "lblRSSI"
        Me.lblRSSI.Size = New System.Drawing.Size(45, 23)
        Me.lblRSSI.TabIndex = 142
        Me.lblRSSI.Text = "RSSI:"
        Me.lblRSSI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblRSSI.Visible = False
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(613, 104)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(62, 20)
        Me.NumericUpDown1.TabIndex = 140
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown1.Value = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown1.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.chkWaveformCounters)
        Me.Panel1.Controls.Add(Me.chkFactoryMode)
        Me.Panel1.Controls.Add(Me.chkLogRxErrors)
        Me.Panel1.Controls.Add(Me.chkLogTxRequests)
        Me.Panel1.Controls.Add(Me.chkLogRx)
        Me.Panel1.Controls.Add(Me.chkDebugMode)
        Me.Panel1.Controls.Add(Me.chkCalibrationMode)
        Me.Panel1.Controls.Add(Me.chkRemoveFileEncryption)
        Me.Panel1.Controls.Add(Me.chkDebugModeV)
        Me.Panel1.Controls.Add(Me.chkShowAllComm)
        Me.Panel1.Location = New System.Drawing.Point(11, 122)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(436, 61)
        Me.Panel1.TabIndex = 144
        '
        'tmrUpdateCommPorts
        '
        Me.tmrUpdateCommPorts.Enabled = True
        Me.tmrUpdateCommPorts.Interval = 500
        '
        'ss1
        '
        Me.ss1.BackgroundImage = My.Resources.Resources.StatusBarBackgroundHack
        Me.ss1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ss1PgmRevLevel})
        Me.ss1.Location = New System.Drawing.Point(0, 146)
        Me.ss1.Name = "ss1"
        Me.ss1.Size = New System.Drawing.Size(821, 22)
        Me.ss1.SizingGrip = False
        Me.ss1.TabIndex = 63
        Me.ss1.Text = "StatusStrip1"
        '
        'ss1PgmRevLevel
        '
        Me.ss1PgmRevLevel.Name = "ss1PgmRevLevel"
        Me.ss1PgmRevLevel.Size = New System.Drawing.Size(120, 17)
        Me.ss1PgmRevLevel.Text = "ToolStripStatusLabel1"
        '
        'frmCommunications
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.OldLace
        Me.ClientSize = New System.Drawing.Size(821, 168)
        Me.Controls.Add(Me.btnBTConnect)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmboComPort)
        Me.Controls.Add(Me.txtConnectProgress)
        Me.Controls.Add(Me.pnlRSSISelect)
        Me.Controls.Add(Me.cmboComBT)
        Me.Controls.Add(Me.pbAVCConnect)
        Me.Controls.Add(Me.btnAVC5_demoMode)
        Me.Controls.Add(Me.ss1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnConnect)
        Me.Controls.Add(Me.cmboComBaud)
        Me.Controls.Add(Me.btnDisconnect)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.pnlCommForm)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCommunications"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AccuValve Insight"
        Me.gbCommandButtons.ResumeLayout(False)
        Me.gbCommandButtons.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ValveCommands.ResumeLayout(False)
        Me.gbGARVIDEXCommands.ResumeLayout(False)
        Me.cmsCommandButtons.ResumeLayout(False)
        Me.gbGARVIDEXCalls.ResumeLayout(False)
        Me.AimCommands.ResumeLayout(False)
        Me.gbAIMCalls.ResumeLayout(False)
        Me.gbAIMCommands.ResumeLayout(False)
        Me.AVC6000Commands.ResumeLayout(False)
        Me.gbAVC6Commands.ResumeLayout(False)
        Me.gbAVC6Calls.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.gbSoftKeys.ResumeLayout(False)
        Me.gbSoftKeys.PerformLayout()
        Me.gbUSBConnection.ResumeLayout(False)
        Me.gbUSBConnection.PerformLayout()
        Me.gbBTConnection.ResumeLayout(False)
        Me.gbBTConnection.PerformLayout()
        Me.pnlRSSISelect.ResumeLayout(False)
        Me.pnlRSSISelect.PerformLayout()
        Me.pnlCommForm.ResumeLayout(False)
        Me.pnlCommForm.PerformLayout()
        Me.gbBLESignalStrength.ResumeLayout(False)
        Me.gbBLESignalStrength.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ss1.ResumeLayout(False)
        Me.ss1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
