Partial Class frmGARVIDEXConverter
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGARVIDEXConverter))
        Label807.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label807.Location = New System.Drawing.Point(271, 123)
        Label807.Name = "Label807"
        Label807.Size = New System.Drawing.Size(100, 13)
        Label807.TabIndex = 60
        Label807.Text = "(Channel 2 high Hz)"
        Label808.AutoSize = True
        Label808.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label808.Location = New System.Drawing.Point(273, 97)
        Label808.Name = "Label808"
        Label808.Size = New System.Drawing.Size(105, 13)
        Label808.TabIndex = 59
        Label808.Text = "(Channel 2 low CFM)"
        Label809.AutoSize = True
        Label809.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label809.Location = New System.Drawing.Point(271, 71)
        Label809.Name = "Label809"
        Label809.Size = New System.Drawing.Size(96, 13)
        Label809.TabIndex = 58
        Label809.Text = "(Channel 2 low Hz)"
        Label811.AutoSize = True
        Label811.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label811.Location = New System.Drawing.Point(271, 19)
        Label811.Name = "Label811"
        Label811.Size = New System.Drawing.Size(119, 13)
        Label811.TabIndex = 55
        Label811.Text = "(CFM Adjustment value)"
        Label813.AutoSize = True
        Label813.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label813.Location = New System.Drawing.Point(271, 45)
        Label813.Name = "Label813"
        Label813.Size = New System.Drawing.Size(96, 13)
        Label813.TabIndex = 57
        Label813.Text = "(CFM Calibration 1)"
        Label743.AutoSize = True
        Label743.Location = New System.Drawing.Point(104, 175)
        Label743.Name = "Label743"
        Label743.Size = New System.Drawing.Size(55, 13)
        Label743.TabIndex = 53
        Label743.Text = "Max CFM:"
        tbGARVIDEX3_maxCfm3_4.Location = New System.Drawing.Point(165, 172)
        tbGARVIDEX3_maxCfm3_4.Name = "tbGARVIDEX3_maxCfm3_4"
        tbGARVIDEX3_maxCfm3_4.ReadOnly = True
        tbGARVIDEX3_maxCfm3_4.Size = New System.Drawing.Size(100, 20)
        tbGARVIDEX3_maxCfm3_4.TabIndex = 52
        tbGARVIDEX3_maxCfm3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label52.AutoSize = True
        Label52.Location = New System.Drawing.Point(102, 149)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(57, 13)
        Label52.TabIndex = 50
        Label52.Text = "High CFM:"
        tbGARVIDEX3_CfmCal1Ch3_4HighCfm.Location = New System.Drawing.Point(165, 146)
        tbGARVIDEX3_CfmCal1Ch3_4HighCfm.Name = "tbGARVIDEX3_CfmCal1Ch3_4HighCfm"
        tbGARVIDEX3_CfmCal1Ch3_4HighCfm.ReadOnly = True
        tbGARVIDEX3_CfmCal1Ch3_4HighCfm.Size = New System.Drawing.Size(100, 20)
        tbGARVIDEX3_CfmCal1Ch3_4HighCfm.TabIndex = 49
        tbGARVIDEX3_CfmCal1Ch3_4HighCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label54.AutoSize = True
        Label54.Location = New System.Drawing.Point(111, 123)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(48, 13)
        Label54.TabIndex = 47
        Label54.Text = "High Hz:"
        tbGARVIDEX3_CfmCal1Ch3_4HighHz.Location = New System.Drawing.Point(165, 120)
        tbGARVIDEX3_CfmCal1Ch3_4HighHz.Name = "tbGARVIDEX3_CfmCal1Ch3_4HighHz"
        tbGARVIDEX3_CfmCal1Ch3_4HighHz.ReadOnly = True
        tbGARVIDEX3_CfmCal1Ch3_4HighHz.Size = New System.Drawing.Size(100, 20)
        tbGARVIDEX3_CfmCal1Ch3_4HighHz.TabIndex = 46
        tbGARVIDEX3_CfmCal1Ch3_4HighHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label56.AutoSize = True
        Label56.Location = New System.Drawing.Point(104, 97)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(55, 13)
        Label56.TabIndex = 44
        Label56.Text = "Low CFM:"
        tbGARVIDEX3_CfmCal1Ch3_4LowCfm.Location = New System.Drawing.Point(165, 94)
        tbGARVIDEX3_CfmCal1Ch3_4LowCfm.Name = "tbGARVIDEX3_CfmCal1Ch3_4LowCfm"
        tbGARVIDEX3_CfmCal1Ch3_4LowCfm.ReadOnly = True
        tbGARVIDEX3_CfmCal1Ch3_4LowCfm.Size = New System.Drawing.Size(100, 20)
        tbGARVIDEX3_CfmCal1Ch3_4LowCfm.TabIndex = 43
        tbGARVIDEX3_CfmCal1Ch3_4LowCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label58.AutoSize = True
        Label58.Location = New System.Drawing.Point(113, 71)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(46, 13)
        Label58.TabIndex = 41
        Label58.Text = "Low Hz:"
        tbGARVIDEX3_CfmCal1Ch3_4LowHz.Location = New System.Drawing.Point(165, 68)
        tbGARVIDEX3_CfmCal1Ch3_4LowHz.Name = "tbGARVIDEX3_CfmCal1Ch3_4LowHz"
        tbGARVIDEX3_CfmCal1Ch3_4LowHz.ReadOnly = True
        tbGARVIDEX3_CfmCal1Ch3_4LowHz.Size = New System.Drawing.Size(100, 20)
        tbGARVIDEX3_CfmCal1Ch3_4LowHz.TabIndex = 40
        tbGARVIDEX3_CfmCal1Ch3_4LowHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label60.AutoSize = True
        Label60.Location = New System.Drawing.Point(106, 45)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(53, 13)
        Label60.TabIndex = 38
        Label60.Text = "CFMCal1:"
        tbGARVIDEX3_adjCfm1.Location = New System.Drawing.Point(165, 16)
        tbGARVIDEX3_adjCfm1.Name = "tbGARVIDEX3_adjCfm1"
        tbGARVIDEX3_adjCfm1.ReadOnly = True
        tbGARVIDEX3_adjCfm1.Size = New System.Drawing.Size(100, 20)
        tbGARVIDEX3_adjCfm1.TabIndex = 35
        tbGARVIDEX3_adjCfm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label628.AutoSize = True
        Label628.Location = New System.Drawing.Point(72, 19)
        Label628.Name = "Label628"
        Label628.Size = New System.Drawing.Size(87, 13)
        Label628.TabIndex = 28
        Label628.Text = "CFM Adjustment:"
        tbGARVIDEX3_CfmCal1.Location = New System.Drawing.Point(165, 42)
        tbGARVIDEX3_CfmCal1.Name = "tbGARVIDEX3_CfmCal1"
        tbGARVIDEX3_CfmCal1.ReadOnly = True
        tbGARVIDEX3_CfmCal1.Size = New System.Drawing.Size(100, 20)
        tbGARVIDEX3_CfmCal1.TabIndex = 37
        tbGARVIDEX3_CfmCal1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tpGARVIDEX3_Flow.AutoScroll = True
        tpGARVIDEX3_Flow.AutoScrollMargin = New System.Drawing.Size(0, 20)
        tpGARVIDEX3_Flow.BackColor = System.Drawing.Color.Cornsilk
        tpGARVIDEX3_Flow.Controls.Add(Label747)
        tpGARVIDEX3_Flow.Controls.Add(Label749)
        tpGARVIDEX3_Flow.Controls.Add(tbGARVIDEX3_flUnitsDisplay)
        tpGARVIDEX3_Flow.Controls.Add(tbGARVIDEX3_flUnitsBacnet)
        tpGARVIDEX3_Flow.Controls.Add(Label717)
        tpGARVIDEX3_Flow.Controls.Add(Label708)
        tpGARVIDEX3_Flow.Location = New System.Drawing.Point(4, 49)
        tpGARVIDEX3_Flow.Name = "tpGARVIDEX3_Flow"
        tpGARVIDEX3_Flow.Padding = New System.Windows.Forms.Padding(3)
        tpGARVIDEX3_Flow.Size = New System.Drawing.Size(509, 624)
        tpGARVIDEX3_Flow.TabIndex = 10
        tpGARVIDEX3_Flow.Text = "Units"
        tpGARVIDEX3_Flow.ToolTipText = "Flow Relevant Settings"
        Label747.AutoSize = True
        Label747.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label747.Location = New System.Drawing.Point(275, 70)
        Label747.Name = "Label747"
        Label747.Size = New System.Drawing.Size(132, 13)
        Label747.TabIndex = 83
        Label747.Text = "(Units for attached display)"
        Label749.AutoSize = True
        Label749.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label749.Location = New System.Drawing.Point(275, 44)
        Label749.Name = "Label749"
        Label749.Size = New System.Drawing.Size(91, 13)
        Label749.TabIndex = 81
        Label749.Text = "(Units for BACnet)"
        tbGARVIDEX3_flUnitsDisplay.Location = New System.Drawing.Point(169, 67)
        tbGARVIDEX3_flUnitsDisplay.Name = "tbGARVIDEX3_flUnitsDisplay"
        tbGARVIDEX3_flUnitsDisplay.ReadOnly = True
        tbGARVIDEX3_flUnitsDisplay.Size = New System.Drawing.Size(100, 20)
        tbGARVIDEX3_flUnitsDisplay.TabIndex = 76
        tbGARVIDEX3_flUnitsDisplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbGARVIDEX3_flUnitsBacnet.Location = New System.Drawing.Point(169, 41)
        tbGARVIDEX3_flUnitsBacnet.Name = "tbGARVIDEX3_flUnitsBacnet"
        tbGARVIDEX3_flUnitsBacnet.ReadOnly = True
        tbGARVIDEX3_flUnitsBacnet.Size = New System.Drawing.Size(100, 20)
        tbGARVIDEX3_flUnitsBacnet.TabIndex = 74
        tbGARVIDEX3_flUnitsBacnet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label717.AutoSize = True
        Label717.Location = New System.Drawing.Point(90, 44)
        Label717.Name = "Label717"
        Label717.Size = New System.Drawing.Size(73, 13)
        Label717.TabIndex = 18
        Label717.Text = "BACnet Units:"
        Label708.AutoSize = True
        Label708.Location = New System.Drawing.Point(92, 70)
        Label708.Name = "Label708"
        Label708.Size = New System.Drawing.Size(71, 13)
        Label708.TabIndex = 27
        Label708.Text = "Display Units:"
        tpGARVIDEX3_BACnet.BackColor = System.Drawing.Color.Cornsilk
        tpGARVIDEX3_BACnet.Controls.Add(tbGARVIDEX3_BACnetDeviceObjectDescription)
        tpGARVIDEX3_BACnet.Controls.Add(tbGARVIDEX3_BACnetDeviceObjectName)
        tpGARVIDEX3_BACnet.Controls.Add(tbGARVIDEX3_BACnetSpeed)
        tpGARVIDEX3_BACnet.Controls.Add(Label706)
        tpGARVIDEX3_BACnet.Controls.Add(Label710)
        tpGARVIDEX3_BACnet.Controls.Add(Label719)
        tpGARVIDEX3_BACnet.Controls.Add(Label689)
        tpGARVIDEX3_BACnet.Controls.Add(Label686)
        tpGARVIDEX3_BACnet.Controls.Add(Label682)
        tpGARVIDEX3_BACnet.Location = New System.Drawing.Point(4, 49)
        tpGARVIDEX3_BACnet.Name = "tpGARVIDEX3_BACnet"
        tpGARVIDEX3_BACnet.Padding = New System.Windows.Forms.Padding(3)
        tpGARVIDEX3_BACnet.Size = New System.Drawing.Size(509, 624)
        tpGARVIDEX3_BACnet.TabIndex = 11
        tpGARVIDEX3_BACnet.Text = "BACnet"
        tpGARVIDEX3_BACnet.ToolTipText = "BACnet Relevant Settings"
        tbGARVIDEX3_BACnetDeviceObjectDescription.Location = New System.Drawing.Point(169, 93)
        tbGARVIDEX3_BACnetDeviceObjectDescription.Name = "tbGARVIDEX3_BACnetDeviceObjectDescription"
        tbGARVIDEX3_BACnetDeviceObjectDescription.ReadOnly = True
        tbGARVIDEX3_BACnetDeviceObjectDescription.Size = New System.Drawing.Size(100, 20)
        tbGARVIDEX3_BACnetDeviceObjectDescription.TabIndex = 14
        tbGARVIDEX3_BACnetDeviceObjectDescription.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbGARVIDEX3_BACnetDeviceObjectName.Location = New System.Drawing.Point(169, 67)
        tbGARVIDEX3_BACnetDeviceObjectName.Name = "tbGARVIDEX3_BACnetDeviceObjectName"
        tbGARVIDEX3_BACnetDeviceObjectName.ReadOnly = True
        tbGARVIDEX3_BACnetDeviceObjectName.Size = New System.Drawing.Size(100, 20)
        tbGARVIDEX3_BACnetDeviceObjectName.TabIndex = 13
        tbGARVIDEX3_BACnetDeviceObjectName.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        tbGARVIDEX3_BACnetSpeed.Location = New System.Drawing.Point(169, 41)
        tbGARVIDEX3_BACnetSpeed.Name = "tbGARVIDEX3_BACnetSpeed"
        tbGARVIDEX3_BACnetSpeed.ReadOnly = True
        tbGARVIDEX3_BACnetSpeed.Size = New System.Drawing.Size(100, 20)
        tbGARVIDEX3_BACnetSpeed.TabIndex = 12
        tbGARVIDEX3_BACnetSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label706.AutoSize = True
        Label706.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label706.Location = New System.Drawing.Point(275, 96)
        Label706.Name = "Label706"
        Label706.Size = New System.Drawing.Size(142, 13)
        Label706.TabIndex = 11
        Label706.Text = "(BACnet Device Description)"
        Label710.AutoSize = True
        Label710.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label710.Location = New System.Drawing.Point(275, 70)
        Label710.Name = "Label710"
        Label710.Size = New System.Drawing.Size(115, 13)
        Label710.TabIndex = 10
        Label710.Text = "(BACnet Device name)"
        Label719.AutoSize = True
        Label719.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label719.Location = New System.Drawing.Point(275, 44)
        Label719.Name = "Label719"
        Label719.Size = New System.Drawing.Size(103, 13)
        Label719.TabIndex = 9
        Label719.Text = "(BACnet Baud Rate)"
        gbGARVIDEX3Config.Controls.Add(tcGARVIDEX3)
        gbGARVIDEX3Config.Location = New System.Drawing.Point(12, 27)
        gbGARVIDEX3Config.Name = "gbGARVIDEX3Config"
        gbGARVIDEX3Config.Size = New System.Drawing.Size(529, 704)
        gbGARVIDEX3Config.TabIndex = 35
        gbGARVIDEX3Config.TabStop = False
        gbGARVIDEX3Config.Text = "GARVIDEX3000 Configuration"
        Panel1.BackgroundImage = My.Resources.Resources.Arrow
        Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Panel1.Location = New System.Drawing.Point(547, 341)
        Panel1.Name = "Panel1"
        Panel1.Size = New System.Drawing.Size(84, 84)
        Panel1.TabIndex = 43
        MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        MenuStrip1.Location = New System.Drawing.Point(0, 0)
        MenuStrip1.Name = "MenuStrip1"
        MenuStrip1.Size = New System.Drawing.Size(1188, 24)
        MenuStrip1.TabIndex = 47
        MenuStrip1.Text = "MenuStrip1"
        FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {MainMenuToolStripMenuItem, PrintToolStripMenuItem, ConvertNewFileToolStripMenuItem, ExitToolStripMenuItem})
        FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        FileToolStripMenuItem.Text = "File"
        MainMenuToolStripMenuItem.Name = "MainMenuToolStripMenuItem"
        MainMenuToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        MainMenuToolStripMenuItem.Text = "Main Menu"
        MainMenuToolStripMenuItem.Visible = False
        PrintToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {CurrentPageToolStripMenuItem, AllPagesToolStripMenuItem, SelectPagesToolStripMenuItem, ConfigurationSummaryToolStripMenuItem})
        PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        PrintToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        PrintToolStripMenuItem.Text = "Print..."
        CurrentPageToolStripMenuItem.Name = "CurrentPageToolStripMenuItem"
        CurrentPageToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        CurrentPageToolStripMenuItem.Text = "Current Page"
        AllPagesToolStripMenuItem.Name = "AllPagesToolStripMenuItem"
        AllPagesToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        AllPagesToolStripMenuItem.Text = "All Pages"
        SelectPagesToolStripMenuItem.Name = "SelectPagesToolStripMenuItem"
        SelectPagesToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        SelectPagesToolStripMenuItem.Text = "Select Pages"
        ConfigurationSummaryToolStripMenuItem.Name = "ConfigurationSummaryToolStripMenuItem"
        ConfigurationSummaryToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        ConfigurationSummaryToolStripMenuItem.Text = "Configuration Summary"
        ConvertNewFileToolStripMenuItem.Name = "ConvertNewFileToolStripMenuItem"
        ConvertNewFileToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        ConvertNewFileToolStripMenuItem.Text = "Convert New File"
        ConvertNewFileToolStripMenuItem.Visible = False
        ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        ExitToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        ExitToolStripMenuItem.Text = "Exit"
        HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {AboutToolStripMenuItem, ViewHelpInformationToolStripMenuItem})
        HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        HelpToolStripMenuItem.Text = "Help"
        AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        AboutToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        AboutToolStripMenuItem.Text = "About"
        ViewHelpInformationToolStripMenuItem.Name = "ViewHelpInformationToolStripMenuItem"
        ViewHelpInformationToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        ViewHelpInformationToolStripMenuItem.Text = "View Help Information"
        PrintForm1.DocumentName = "document"
        PrintForm1.Form = Me
        PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        PrintForm1.PrintFileName = Nothing
        PrintDialog1.UseEXDialog = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.Cornsilk
        Me.ClientSize = New System.Drawing.Size(1188, 796)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.gbGARVIDEX6Config)
        Me.Controls.Add(Me.btnCreateOutputFile)
        Me.Controls.Add(Me.cbEncryptOutputFile)
        Me.Controls.Add(Me.cbSyncPages)
        Me.Controls.Add(Me.Label1604)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.gbGARVIDEX3Config)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGARVIDEXConverter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GARVIDEX Configuration Updater"
        tpGARVIDEX6_aoCfg1.ResumeLayout(False)
        tpGARVIDEX6_aoCfg1.PerformLayout()
        gbGARVIDEX6Config.ResumeLayout(False)
        tcGARVIDEX6.ResumeLayout(False)
        tpGARVIDEX6_ID.ResumeLayout(False)
        tpGARVIDEX6_ID.PerformLayout()
        gbGARVIDEXNewParams.ResumeLayout(False)
        gbGARVIDEXNewParams.PerformLayout()
        tpAVC6_AO.ResumeLayout(False)
        tcGARVIDEX6_AnalogOut.ResumeLayout(False)
        tpGARVIDEX6_aoScale1.ResumeLayout(False)
        tpGARVIDEX6_aoScale1.PerformLayout()
        tpGARVIDEX6_LFEC.ResumeLayout(False)
        tpGARVIDEX6_LFEC.PerformLayout()
        tpGARVIDEX6_CFM.ResumeLayout(False)
        tcGARVIDEX6_CFM.ResumeLayout(False)
        tpGARVIDEX6_CFMCh1.ResumeLayout(False)
        tpGARVIDEX6_CFMCh1.PerformLayout()
        tpGARVIDEX6_CFMCh2.ResumeLayout(False)
        tpGARVIDEX6_CFMCh2.PerformLayout()
        tpGARVIDEX6_Flow.ResumeLayout(False)
        tpGARVIDEX6_Flow.PerformLayout()
        tpGARVIDEX6_BACnet.ResumeLayout(False)
        tpGARVIDEX6_BACnet.PerformLayout()
        tpGARVIDEX6_ControlSettings.ResumeLayout(False)
        tpGARVIDEX6_ControlSettings.PerformLayout()
        tpGARVIDEX3_ControlSettings.ResumeLayout(False)
        tpGARVIDEX3_ControlSettings.PerformLayout()
        tpGARVIDEX3_aoCfg1.ResumeLayout(False)
        tpGARVIDEX3_aoCfg1.PerformLayout()
        tpGARVIDEX3_ID.ResumeLayout(False)
        tpGARVIDEX3_ID.PerformLayout()
        tcGARVIDEX3.ResumeLayout(False)
        tpAVC5_AO.ResumeLayout(False)
        tcGARVIDEX3_AnalogOut.ResumeLayout(False)
        tpGARVIDEX3_aoScale1.ResumeLayout(False)
        tpGARVIDEX3_aoScale1.PerformLayout()
        tpGARVIDEX3_LFEC.ResumeLayout(False)
        tpGARVIDEX3_LFEC.PerformLayout()
        tpGARVIDEX3_CFM.ResumeLayout(False)
        tcGARVIDEX3_CFM.ResumeLayout(False)
        tpGARVIDEX3_CFMCh1.ResumeLayout(False)
        tpGARVIDEX3_CFMCh1.PerformLayout()
        tpGARVIDEX3_CFMCh2.ResumeLayout(False)
        tpGARVIDEX3_CFMCh2.PerformLayout()
        tpGARVIDEX3_Flow.ResumeLayout(False)
        tpGARVIDEX3_Flow.PerformLayout()
        tpGARVIDEX3_BACnet.ResumeLayout(False)
        tpGARVIDEX3_BACnet.PerformLayout()
        gbGARVIDEX3Config.ResumeLayout(False)
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
