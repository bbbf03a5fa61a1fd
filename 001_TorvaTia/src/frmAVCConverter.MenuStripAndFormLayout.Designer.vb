Partial Class frmAVCConverter
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart30()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAVCConverter))
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1188, 24)
        Me.MenuStrip1.TabIndex = 35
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
        Me.MainMenuToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.MainMenuToolStripMenuItem.Text = "Main Menu"
        Me.MainMenuToolStripMenuItem.Visible = False
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CurrentPageToolStripMenuItem, Me.AllPagesToolStripMenuItem, Me.SelectPagesToolStripMenuItem, Me.ConfigurationSummaryToolStripMenuItem})
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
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
        Me.ConvertNewFileToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ConvertNewFileToolStripMenuItem.Text = "Convert New File"
        Me.ConvertNewFileToolStripMenuItem.Visible = False
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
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
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.Arrow
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Location = New System.Drawing.Point(547, 342)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(84, 84)
        Me.Panel1.TabIndex = 36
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
        'frmAVCConverter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.Cornsilk
        Me.ClientSize = New System.Drawing.Size(1188, 796)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnCreateOutputFile)
        Me.Controls.Add(Me.cbEncryptOutputFile)
        Me.Controls.Add(Me.cbSyncPages)
        Me.Controls.Add(Me.Label1604)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.gbAVC6Config)
        Me.Controls.Add(Me.gbAVC5Config)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAVCConverter"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AVC Configuration Data"
        Me.gbAVC5Config.ResumeLayout(False)
        Me.tcAVC5.ResumeLayout(False)
        Me.tpAVC5_ID.ResumeLayout(False)
        Me.tpAVC5_ID.PerformLayout()
        Me.tpAVC5_AI.ResumeLayout(False)
        Me.tcAVC5_aiScale.ResumeLayout(False)
        Me.tpAVC5_aiScale1.ResumeLayout(False)
        Me.tpAVC5_aiScale1.PerformLayout()
        Me.tpAVC5_aiScale2.ResumeLayout(False)
        Me.tpAVC5_aiScale2.PerformLayout()
        Me.tpAVC5_aiScale3.ResumeLayout(False)
        Me.tpAVC5_aiScale3.PerformLayout()
        Me.tpAVC5_aiScale4.ResumeLayout(False)
        Me.tpAVC5_aiScale4.PerformLayout()
        Me.tpAVC5_AO.ResumeLayout(False)
        Me.tcAVC5_AnalogOut.ResumeLayout(False)
        Me.tpAVC5_aoScale1.ResumeLayout(False)
        Me.tpAVC5_aoScale1.PerformLayout()
        Me.tpAVC5_aoScale2.ResumeLayout(False)
        Me.tpAVC5_aoScale2.PerformLayout()
        Me.tpAVC5_aoScale3.ResumeLayout(False)
        Me.tpAVC5_aoScale3.PerformLayout()
        Me.tpAVC5_aoScale4.ResumeLayout(False)
        Me.tpAVC5_aoScale4.PerformLayout()
        Me.tpAVC5_aoCfg1.ResumeLayout(False)
        Me.tpAVC5_aoCfg1.PerformLayout()
        Me.tpAVC5_aoCfg2.ResumeLayout(False)
        Me.tpAVC5_aoCfg2.PerformLayout()
        Me.tpAVC5_aoCfg3.ResumeLayout(False)
        Me.tpAVC5_aoCfg3.PerformLayout()
        Me.tpAVC5_aoCfg4.ResumeLayout(False)
        Me.tpAVC5_aoCfg4.PerformLayout()
        Me.tpAVC5_DI.ResumeLayout(False)
        Me.tpAVC5_DI.PerformLayout()
        Me.tpAVC5_Alarms.ResumeLayout(False)
        Me.tcAVC5_Alarms.ResumeLayout(False)
        Me.tpAVC5_cfmAlrm.ResumeLayout(False)
        Me.tpAVC5_cfmAlrm.PerformLayout()
        Me.tpAVC5_devAlrm.ResumeLayout(False)
        Me.tpAVC5_devAlrm.PerformLayout()
        Me.tpAVC5_LFEC.ResumeLayout(False)
        Me.tpAVC5_LFEC.PerformLayout()
        Me.tpAVC5_Actuator.ResumeLayout(False)
        Me.tpAVC5_Actuator.PerformLayout()
        Me.tpAVC5_CFM.ResumeLayout(False)
        Me.tcAVC5_CFM.ResumeLayout(False)
        Me.tpAVC5_CFMCh1.ResumeLayout(False)
        Me.tpAVC5_CFMCh1.PerformLayout()
        Me.tpAVC5_CFMCh2.ResumeLayout(False)
        Me.tpAVC5_CFMCh2.PerformLayout()
        Me.tpAVC5_DisplayUnits.ResumeLayout(False)
        Me.tpAVC5_DisplayUnits.PerformLayout()
        Me.tpAVC5_BACnet.ResumeLayout(False)
        Me.tpAVC5_BACnet.PerformLayout()
        Me.tpAVC5_ControlSettings.ResumeLayout(False)
        Me.tpAVC5_ControlSettings.PerformLayout()
        Me.tpAVC5_EPI.ResumeLayout(False)
        Me.tpAVC5_EPI.PerformLayout()
        Me.tpAVC5_FHPurge.ResumeLayout(False)
        Me.tpAVC5_FHPurge.PerformLayout()
        Me.tpAVC5_sashDef.ResumeLayout(False)
        Me.tpAVC5_sashDef.PerformLayout()
        Me.tpAVC5_HoodStateTable.ResumeLayout(False)
        Me.tcAVC5_HoodStateTable.ResumeLayout(False)
        Me.tpAVC5_RelayOutput.ResumeLayout(False)
        Me.tpAVC5_RelayOutput.PerformLayout()
        Me.tpAVC5_vavCfg0.ResumeLayout(False)
        Me.tpAVC5_vavCfg0.PerformLayout()
        Me.tpAVC5_vavCfg1.ResumeLayout(False)
        Me.tpAVC5_vavCfg1.PerformLayout()
        Me.tpAVC5_vavCfg2.ResumeLayout(False)
        Me.tpAVC5_vavCfg2.PerformLayout()
        Me.tpAVC5_vavCfg3.ResumeLayout(False)
        Me.tpAVC5_vavCfg3.PerformLayout()
        Me.tpAVC5_AlarmNRGCons.ResumeLayout(False)
        Me.tpAVC5_AlarmNRGCons.PerformLayout()
        Me.gbAVC6Config.ResumeLayout(False)
        Me.tcAVC6.ResumeLayout(False)
        Me.tpAVC6_ID.ResumeLayout(False)
        Me.tpAVC6_ID.PerformLayout()
        Me.gbAVCNewParams.ResumeLayout(False)
        Me.gbAVCNewParams.PerformLayout()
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
        Me.tpAVC6_HoodStateTable.ResumeLayout(False)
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
