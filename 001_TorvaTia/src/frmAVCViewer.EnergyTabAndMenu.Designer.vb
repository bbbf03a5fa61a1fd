Partial Class frmAVCViewer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAVCViewer))
        Me.Label1348.Size = New System.Drawing.Size(117, 13)
        Me.Label1348.TabIndex = 330
        Me.Label1348.Text = "CFM Alarm Upper Limit:"
        Me.Label1348.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1349
        '
        Me.Label1349.AutoSize = True
        Me.Label1349.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1349.Location = New System.Drawing.Point(268, 99)
        Me.Label1349.Name = "Label1349"
        Me.Label1349.Size = New System.Drawing.Size(168, 13)
        Me.Label1349.TabIndex = 349
        Me.Label1349.Text = "(Delay before entering alarm state)"
        '
        'Label1350
        '
        Me.Label1350.AutoSize = True
        Me.Label1350.Location = New System.Drawing.Point(56, 200)
        Me.Label1350.Name = "Label1350"
        Me.Label1350.Size = New System.Drawing.Size(103, 13)
        Me.Label1350.TabIndex = 331
        Me.Label1350.Text = "CFM Alarm Enabled:"
        Me.Label1350.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1351
        '
        Me.Label1351.AutoSize = True
        Me.Label1351.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1351.Location = New System.Drawing.Point(268, 281)
        Me.Label1351.Name = "Label1351"
        Me.Label1351.Size = New System.Drawing.Size(189, 13)
        Me.Label1351.TabIndex = 355
        Me.Label1351.Text = "(Alarm Triggers if CFM Deviates below)"
        '
        'Label1352
        '
        Me.Label1352.AutoSize = True
        Me.Label1352.Location = New System.Drawing.Point(33, 226)
        Me.Label1352.Name = "Label1352"
        Me.Label1352.Size = New System.Drawing.Size(126, 13)
        Me.Label1352.TabIndex = 332
        Me.Label1352.Text = "CFM Dev. Alarm InDelay:"
        Me.Label1352.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1353
        '
        Me.Label1353.AutoSize = True
        Me.Label1353.Location = New System.Drawing.Point(25, 252)
        Me.Label1353.Name = "Label1353"
        Me.Label1353.Size = New System.Drawing.Size(134, 13)
        Me.Label1353.TabIndex = 333
        Me.Label1353.Text = "CFM Dev. Alarm OutDelay:"
        Me.Label1353.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1354
        '
        Me.Label1354.AutoSize = True
        Me.Label1354.Location = New System.Drawing.Point(16, 278)
        Me.Label1354.Name = "Label1354"
        Me.Label1354.Size = New System.Drawing.Size(143, 13)
        Me.Label1354.TabIndex = 334
        Me.Label1354.Text = "CFM Dev. Alarm Lower Limit:"
        Me.Label1354.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tpAVC6_EnrgConsAlrm
        '
        Me.tpAVC6_EnrgConsAlrm.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Me.tbAVC6_EnrgConsAlrmOutDelay)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Me.tbAVC6_EnrgConsAlrmInDelay)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Me.tbAVC6_EnrgConsAlrmSashMaxOpenTrigger)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Me.tbAVC6_EnrgConsAlrmPresenceDetectedState)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Me.tbAVC6_EnrgConsAlrmSensorDigitalInput)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Me.tbAVC6_EnrgConsAlrmEnabled)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Me.tbAVC6_EnrgConsAlrmState)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Me.Label1383)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Me.Label1384)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Me.Label1385)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Me.Label1386)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Me.Label1387)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Me.Label1388)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Me.Label1389)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Me.Label1390)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Me.Label1391)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Me.Label1392)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Me.Label1393)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Me.Label1394)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Me.Label1395)
        Me.tpAVC6_EnrgConsAlrm.Controls.Add(Me.Label1396)
        Me.tpAVC6_EnrgConsAlrm.Location = New System.Drawing.Point(4, 25)
        Me.tpAVC6_EnrgConsAlrm.Name = "tpAVC6_EnrgConsAlrm"
        Me.tpAVC6_EnrgConsAlrm.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_EnrgConsAlrm.Size = New System.Drawing.Size(501, 588)
        Me.tpAVC6_EnrgConsAlrm.TabIndex = 8
        Me.tpAVC6_EnrgConsAlrm.Text = "Energy Conservation"
        '
        'tbAVC6_EnrgConsAlrmOutDelay
        '
        Me.tbAVC6_EnrgConsAlrmOutDelay.Location = New System.Drawing.Point(162, 171)
        Me.tbAVC6_EnrgConsAlrmOutDelay.Name = "tbAVC6_EnrgConsAlrmOutDelay"
        Me.tbAVC6_EnrgConsAlrmOutDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_EnrgConsAlrmOutDelay.TabIndex = 43
        Me.tbAVC6_EnrgConsAlrmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_EnrgConsAlrmInDelay
        '
        Me.tbAVC6_EnrgConsAlrmInDelay.Location = New System.Drawing.Point(162, 145)
        Me.tbAVC6_EnrgConsAlrmInDelay.Name = "tbAVC6_EnrgConsAlrmInDelay"
        Me.tbAVC6_EnrgConsAlrmInDelay.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_EnrgConsAlrmInDelay.TabIndex = 42
        Me.tbAVC6_EnrgConsAlrmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_EnrgConsAlrmSashMaxOpenTrigger
        '
        Me.tbAVC6_EnrgConsAlrmSashMaxOpenTrigger.Location = New System.Drawing.Point(162, 119)
        Me.tbAVC6_EnrgConsAlrmSashMaxOpenTrigger.Name = "tbAVC6_EnrgConsAlrmSashMaxOpenTrigger"
        Me.tbAVC6_EnrgConsAlrmSashMaxOpenTrigger.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_EnrgConsAlrmSashMaxOpenTrigger.TabIndex = 41
        Me.tbAVC6_EnrgConsAlrmSashMaxOpenTrigger.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_EnrgConsAlrmPresenceDetectedState
        '
        Me.tbAVC6_EnrgConsAlrmPresenceDetectedState.Location = New System.Drawing.Point(162, 93)
        Me.tbAVC6_EnrgConsAlrmPresenceDetectedState.Name = "tbAVC6_EnrgConsAlrmPresenceDetectedState"
        Me.tbAVC6_EnrgConsAlrmPresenceDetectedState.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_EnrgConsAlrmPresenceDetectedState.TabIndex = 40
        Me.tbAVC6_EnrgConsAlrmPresenceDetectedState.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_EnrgConsAlrmSensorDigitalInput
        '
        Me.tbAVC6_EnrgConsAlrmSensorDigitalInput.Location = New System.Drawing.Point(162, 67)
        Me.tbAVC6_EnrgConsAlrmSensorDigitalInput.Name = "tbAVC6_EnrgConsAlrmSensorDigitalInput"
        Me.tbAVC6_EnrgConsAlrmSensorDigitalInput.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_EnrgConsAlrmSensorDigitalInput.TabIndex = 39
        Me.tbAVC6_EnrgConsAlrmSensorDigitalInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_EnrgConsAlrmEnabled
        '
        Me.tbAVC6_EnrgConsAlrmEnabled.Location = New System.Drawing.Point(162, 41)
        Me.tbAVC6_EnrgConsAlrmEnabled.Name = "tbAVC6_EnrgConsAlrmEnabled"
        Me.tbAVC6_EnrgConsAlrmEnabled.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_EnrgConsAlrmEnabled.TabIndex = 38
        Me.tbAVC6_EnrgConsAlrmEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_EnrgConsAlrmState
        '
        Me.tbAVC6_EnrgConsAlrmState.Location = New System.Drawing.Point(162, 15)
        Me.tbAVC6_EnrgConsAlrmState.Name = "tbAVC6_EnrgConsAlrmState"
        Me.tbAVC6_EnrgConsAlrmState.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_EnrgConsAlrmState.TabIndex = 37
        Me.tbAVC6_EnrgConsAlrmState.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1383
        '
        Me.Label1383.AutoSize = True
        Me.Label1383.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1383.Location = New System.Drawing.Point(268, 174)
        Me.Label1383.Name = "Label1383"
        Me.Label1383.Size = New System.Drawing.Size(129, 13)
        Me.Label1383.TabIndex = 36
        Me.Label1383.Text = "(Delay before alarm stops)"
        '
        'Label1384
        '
        Me.Label1384.AutoSize = True
        Me.Label1384.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1384.Location = New System.Drawing.Point(268, 148)
        Me.Label1384.Name = "Label1384"
        Me.Label1384.Size = New System.Drawing.Size(135, 13)
        Me.Label1384.TabIndex = 35
        Me.Label1384.Text = "(Delay before alarm begins)"
        '
        'Label1385
        '
        Me.Label1385.AutoSize = True
        Me.Label1385.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1385.Location = New System.Drawing.Point(268, 122)
        Me.Label1385.Name = "Label1385"
        Me.Label1385.Size = New System.Drawing.Size(148, 13)
        Me.Label1385.TabIndex = 34
        Me.Label1385.Text = "(Sash position to trigger alarm)"
        '
        'Label1386
        '
        Me.Label1386.AutoSize = True
        Me.Label1386.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1386.Location = New System.Drawing.Point(268, 96)
        Me.Label1386.Name = "Label1386"
        Me.Label1386.Size = New System.Drawing.Size(120, 13)
        Me.Label1386.TabIndex = 33
        Me.Label1386.Text = "(If the alarm is detected)"
        '
        'Label1387
        '
        Me.Label1387.AutoSize = True
        Me.Label1387.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1387.Location = New System.Drawing.Point(268, 70)
        Me.Label1387.Name = "Label1387"
        Me.Label1387.Size = New System.Drawing.Size(163, 13)
        Me.Label1387.TabIndex = 32
        Me.Label1387.Text = "(If the alarm sensor is connected)"
        '
        'Label1388
        '
        Me.Label1388.AutoSize = True
        Me.Label1388.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1388.Location = New System.Drawing.Point(268, 44)
        Me.Label1388.Name = "Label1388"
        Me.Label1388.Size = New System.Drawing.Size(106, 13)
        Me.Label1388.TabIndex = 31
        Me.Label1388.Text = "(1 if enabled, 0 if not)"
        '
        'Label1389
        '
        Me.Label1389.AutoSize = True
        Me.Label1389.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1389.Location = New System.Drawing.Point(268, 18)
        Me.Label1389.Name = "Label1389"
        Me.Label1389.Size = New System.Drawing.Size(67, 13)
        Me.Label1389.TabIndex = 30
        Me.Label1389.Text = "(Alarm State)"
        '
        'Label1390
        '
        Me.Label1390.AutoSize = True
        Me.Label1390.Location = New System.Drawing.Point(79, 174)
        Me.Label1390.Name = "Label1390"
        Me.Label1390.Size = New System.Drawing.Size(83, 13)
        Me.Label1390.TabIndex = 29
        Me.Label1390.Text = "Alarm OutDelay:"
        '
        'Label1391
        '
        Me.Label1391.AutoSize = True
        Me.Label1391.Location = New System.Drawing.Point(84, 44)
        Me.Label1391.Name = "Label1391"
        Me.Label1391.Size = New System.Drawing.Size(78, 13)
        Me.Label1391.TabIndex = 28
        Me.Label1391.Text = "Alarm Enabled:"
        '
        'Label1392
        '
        Me.Label1392.AutoSize = True
        Me.Label1392.Location = New System.Drawing.Point(11, 122)
        Me.Label1392.Name = "Label1392"
        Me.Label1392.Size = New System.Drawing.Size(151, 13)
        Me.Label1392.TabIndex = 27
        Me.Label1392.Text = "Alarm Sash Max Open Trigger:"
        '
        'Label1393
        '
        Me.Label1393.AutoSize = True
        Me.Label1393.Location = New System.Drawing.Point(3, 96)
        Me.Label1393.Name = "Label1393"
        Me.Label1393.Size = New System.Drawing.Size(159, 13)
        Me.Label1393.TabIndex = 26
        Me.Label1393.Text = "Alarm Presence Detected State:"
        '
        'Label1394
        '
        Me.Label1394.AutoSize = True
        Me.Label1394.Location = New System.Drawing.Point(31, 70)
        Me.Label1394.Name = "Label1394"
        Me.Label1394.Size = New System.Drawing.Size(131, 13)
        Me.Label1394.TabIndex = 25
        Me.Label1394.Text = "Alarm Sensor Digital Input:"
        '
        'Label1395
        '
        Me.Label1395.AutoSize = True
        Me.Label1395.Location = New System.Drawing.Point(87, 148)
        Me.Label1395.Name = "Label1395"
        Me.Label1395.Size = New System.Drawing.Size(75, 13)
        Me.Label1395.TabIndex = 24
        Me.Label1395.Text = "Alarm InDelay:"
        '
        'Label1396
        '
        Me.Label1396.AutoSize = True
        Me.Label1396.Location = New System.Drawing.Point(98, 18)
        Me.Label1396.Name = "Label1396"
        Me.Label1396.Size = New System.Drawing.Size(64, 13)
        Me.Label1396.TabIndex = 23
        Me.Label1396.Text = "Alarm State:"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(553, 24)
        Me.MenuStrip1.TabIndex = 43
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MainMenuToolStripMenuItem, Me.PrintToolStripMenuItem, Me.ConvertNewFileToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'MainMenuToolStripMenuItem
        '
        Me.MainMenuToolStripMenuItem.Name = "MainMenuToolStripMenuItem"
        Me.MainMenuToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.MainMenuToolStripMenuItem.Text = "Main Menu"
        Me.MainMenuToolStripMenuItem.Visible = False
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CurrentPageToolStripMenuItem, Me.AllPagesToolStripMenuItem, Me.SelectPagesToolStripMenuItem, Me.ConfigurationSummaryToolStripMenuItem})
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.PrintToolStripMenuItem.Text = "Print..."
        '
        'CurrentPageToolStripMenuItem
        '
        Me.CurrentPageToolStripMenuItem.Name = "CurrentPageToolStripMenuItem"
        Me.CurrentPageToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.CurrentPageToolStripMenuItem.Text = "Current Page"
        '
        'AllPagesToolStripMenuItem
        '
        Me.AllPagesToolStripMenuItem.Name = "AllPagesToolStripMenuItem"
        Me.AllPagesToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.AllPagesToolStripMenuItem.Text = "All Pages"
        '
        'SelectPagesToolStripMenuItem
        '
        Me.SelectPagesToolStripMenuItem.Name = "SelectPagesToolStripMenuItem"
        Me.SelectPagesToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.SelectPagesToolStripMenuItem.Text = "Select Pages"
        '
        'ConfigurationSummaryToolStripMenuItem
        '
        Me.ConfigurationSummaryToolStripMenuItem.Name = "ConfigurationSummaryToolStripMenuItem"
        Me.ConfigurationSummaryToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ConfigurationSummaryToolStripMenuItem.Text = "Configuration Summary"
        '
        'ConvertNewFileToolStripMenuItem
        '
        Me.ConvertNewFileToolStripMenuItem.Name = "ConvertNewFileToolStripMenuItem"
        Me.ConvertNewFileToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.ConvertNewFileToolStripMenuItem.Text = "View New File"
        Me.ConvertNewFileToolStripMenuItem.Visible = False
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.ViewHelpInformationToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ViewHelpInformationToolStripMenuItem
        '
        Me.ViewHelpInformationToolStripMenuItem.Name = "ViewHelpInformationToolStripMenuItem"
        Me.ViewHelpInformationToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.ViewHelpInformationToolStripMenuItem.Text = "View Help Information"
        '
        'btnCreateOutputFile
        '
        Me.btnCreateOutputFile.Location = New System.Drawing.Point(390, 738)
        Me.btnCreateOutputFile.Name = "btnCreateOutputFile"
        Me.btnCreateOutputFile.Size = New System.Drawing.Size(151, 40)
        Me.btnCreateOutputFile.TabIndex = 46
        Me.btnCreateOutputFile.Text = "Create Converted Config File"
        Me.btnCreateOutputFile.UseVisualStyleBackColor = True
        '
        'cbEncryptOutputFile
        '
        Me.cbEncryptOutputFile.AutoSize = True
        Me.cbEncryptOutputFile.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbEncryptOutputFile.Location = New System.Drawing.Point(256, 761)
        Me.cbEncryptOutputFile.Name = "cbEncryptOutputFile"
        Me.cbEncryptOutputFile.Size = New System.Drawing.Size(116, 17)
        Me.cbEncryptOutputFile.TabIndex = 45
        Me.cbEncryptOutputFile.Text = "Encrypt Output File"
        Me.cbEncryptOutputFile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbEncryptOutputFile.UseVisualStyleBackColor = True
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 755)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 47
        Me.Button1.Text = "Clone"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'frmAVCViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Cornsilk
        Me.ClientSize = New System.Drawing.Size(553, 790)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnCreateOutputFile)
        Me.Controls.Add(Me.cbEncryptOutputFile)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.gbAVC6Config)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAVCViewer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AVC Config File Viewer"
        Me.gbAVC6Config.ResumeLayout(False)
        Me.tcAVC6.ResumeLayout(False)
        Me.tpAVC6_ID.ResumeLayout(False)
        Me.tpAVC6_ID.PerformLayout()
        Me.tpAVC6_AI.ResumeLayout(False)
        Me.tcAVC6_aiScale.ResumeLayout(False)
        Me.tpAVC6_aiScale1.ResumeLayout(False)
        Me.tpAVC6_aiScale1.PerformLayout()
        Me.tpAVC6_aiScale2.ResumeLayout(False)
        Me.tpAVC6_aiScale2.PerformLayout()
        Me.tpAVC6_aiScale3.ResumeLayout(False)
        Me.tpAVC6_aiScale3.PerformLayout()
        Me.tpAVC6_aiScale4.ResumeLayout(False)
        Me.tpAVC6_aiScale4.PerformLayout()
        Me.tpAVC6_AO.ResumeLayout(False)
        Me.tcAVC6_AnalogOut.ResumeLayout(False)
        Me.tpAVC6_aoScale1.ResumeLayout(False)
        Me.tpAVC6_aoScale1.PerformLayout()
        Me.tpAVC6_aoScale2.ResumeLayout(False)
        Me.tpAVC6_aoScale2.PerformLayout()
        Me.tpAVC6_aoScale3.ResumeLayout(False)
        Me.tpAVC6_aoScale3.PerformLayout()
        Me.tpAVC6_aoScale4.ResumeLayout(False)
        Me.tpAVC6_aoScale4.PerformLayout()
        Me.tpAVC6_aoCfg1.ResumeLayout(False)
        Me.tpAVC6_aoCfg1.PerformLayout()
        Me.tpAVC6_aoCfg2.ResumeLayout(False)
        Me.tpAVC6_aoCfg2.PerformLayout()
        Me.tpAVC6_aoCfg3.ResumeLayout(False)
        Me.tpAVC6_aoCfg3.PerformLayout()
        Me.tpAVC6_aoCfg4.ResumeLayout(False)
        Me.tpAVC6_aoCfg4.PerformLayout()
        Me.tpAVC6_DI.ResumeLayout(False)
        Me.tpAVC6_DI.PerformLayout()
        Me.tpAVC6_Alarms.ResumeLayout(False)
        Me.tcAVC6_Alarms.ResumeLayout(False)
        Me.tpAVC6_cfmAlrm.ResumeLayout(False)
        Me.tpAVC6_cfmAlrm.PerformLayout()
        Me.tpAVC6_devAlrm.ResumeLayout(False)
        Me.tpAVC6_devAlrm.PerformLayout()
        Me.tpAVC6_LFEC.ResumeLayout(False)
        Me.tpAVC6_LFEC.PerformLayout()
        Me.tpAVC6_Actuator.ResumeLayout(False)
        Me.tpAVC6_Actuator.PerformLayout()
        Me.tpAVC6_CFM.ResumeLayout(False)
        Me.tcAVC6_CFM.ResumeLayout(False)
        Me.tpAVC6_CFMCh1.ResumeLayout(False)
        Me.tpAVC6_CFMCh1.PerformLayout()
        Me.tpAVC6_CFMCh2.ResumeLayout(False)
        Me.tpAVC6_CFMCh2.PerformLayout()
        Me.tpAVC6_DisplayUnits.ResumeLayout(False)
        Me.tpAVC6_DisplayUnits.PerformLayout()
        Me.tpAVC6_BACnet.ResumeLayout(False)
        Me.tpAVC6_BACnet.PerformLayout()
        Me.tpAVC6_ControlSettings.ResumeLayout(False)
        Me.tpAVC6_ControlSettings.PerformLayout()
        Me.tpAVC6_EPI.ResumeLayout(False)
        Me.tpAVC6_EPI.PerformLayout()
        Me.tpAVC6_FHPurge.ResumeLayout(False)
        Me.tpAVC6_FHPurge.PerformLayout()
        Me.tpAVC6_sashDef.ResumeLayout(False)
        Me.tpAVC6_sashDef.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.tcAVC6_HoodStateTable.ResumeLayout(False)
        Me.tpAVC6_RelayOutput.ResumeLayout(False)
        Me.tpAVC6_RelayOutput.PerformLayout()
        Me.tpAVC6_vavCfg0.ResumeLayout(False)
        Me.tpAVC6_vavCfg0.PerformLayout()
        Me.tpAVC6_vavCfg1.ResumeLayout(False)
        Me.tpAVC6_vavCfg1.PerformLayout()
        Me.tpAVC6_vavCfg2.ResumeLayout(False)
        Me.tpAVC6_vavCfg2.PerformLayout()
        Me.tpAVC6_vavCfg3.ResumeLayout(False)
        Me.tpAVC6_vavCfg3.PerformLayout()
        Me.tpAVC6_EnrgConsAlrm.ResumeLayout(False)
        Me.tpAVC6_EnrgConsAlrm.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
