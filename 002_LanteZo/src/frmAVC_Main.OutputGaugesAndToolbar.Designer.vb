Partial Class frmAVC_Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAVC_Main))
        Panel11.Size = New System.Drawing.Size(732, 168)
        Panel11.TabIndex = 103
        Me.lblStripChartSeconds.BackColor = System.Drawing.Color.White
        Me.lblStripChartSeconds.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStripChartSeconds.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblStripChartSeconds.Location = New System.Drawing.Point(323, 141)
        Me.lblStripChartSeconds.Name = "lblStripChartSeconds"
        Me.lblStripChartSeconds.Size = New System.Drawing.Size(31, 15)
        Me.lblStripChartSeconds.TabIndex = 119
        Me.lblStripChartSeconds.Text = "60"
        Me.lblStripChartSeconds.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Panel4.Controls.Add(Me.Label28)
        Me.Panel4.Controls.Add(Me.rbStripChartVel)
        Me.Panel4.Controls.Add(Me.rbStripChartVol)
        Me.Panel4.Location = New System.Drawing.Point(163, 141)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(156, 20)
        Me.Panel4.TabIndex = 126
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(57, 17)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "Source:"
        Me.rbStripChartVel.AutoSize = True
        Me.rbStripChartVel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbStripChartVel.Location = New System.Drawing.Point(112, 0)
        Me.rbStripChartVel.Name = "rbStripChartVel"
        Me.rbStripChartVel.Size = New System.Drawing.Size(45, 17)
        Me.rbStripChartVel.TabIndex = 1
        Me.rbStripChartVel.Text = "VEL"
        Me.rbStripChartVel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rbStripChartVel.UseVisualStyleBackColor = True
        Me.rbStripChartVol.AutoSize = True
        Me.rbStripChartVol.Checked = True
        Me.rbStripChartVol.Location = New System.Drawing.Point(64, 0)
        Me.rbStripChartVol.Name = "rbStripChartVol"
        Me.rbStripChartVol.Size = New System.Drawing.Size(46, 17)
        Me.rbStripChartVol.TabIndex = 0
        Me.rbStripChartVol.TabStop = True
        Me.rbStripChartVol.Text = "VOL"
        Me.rbStripChartVol.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rbStripChartVol.UseVisualStyleBackColor = True
        Me.Panel3.Controls.Add(Me.rbStripChartRun)
        Me.Panel3.Controls.Add(Me.rbStripChartStop)
        Me.Panel3.Location = New System.Drawing.Point(592, 142)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(124, 20)
        Me.Panel3.TabIndex = 125
        Me.rbStripChartRun.AutoSize = True
        Me.rbStripChartRun.Checked = True
        Me.rbStripChartRun.Location = New System.Drawing.Point(4, 0)
        Me.rbStripChartRun.Name = "rbStripChartRun"
        Me.rbStripChartRun.Size = New System.Drawing.Size(45, 17)
        Me.rbStripChartRun.TabIndex = 1
        Me.rbStripChartRun.TabStop = True
        Me.rbStripChartRun.Text = "Run"
        Me.rbStripChartRun.UseVisualStyleBackColor = True
        Me.rbStripChartStop.AutoSize = True
        Me.rbStripChartStop.Location = New System.Drawing.Point(76, 0)
        Me.rbStripChartStop.Name = "rbStripChartStop"
        Me.rbStripChartStop.Size = New System.Drawing.Size(47, 17)
        Me.rbStripChartStop.TabIndex = 0
        Me.rbStripChartStop.Text = "Stop"
        Me.rbStripChartStop.UseVisualStyleBackColor = True
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Black
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Lime
        Me.Label15.Location = New System.Drawing.Point(488, 144)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(90, 13)
        Me.Label15.TabIndex = 124
        Me.Label15.Text = "- Measurement"
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Aqua
        Me.Label1.Location = New System.Drawing.Point(424, 144)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 123
        Me.Label1.Text = "- Setpoint"
        Me.chkAutoYaxisScale.AutoSize = True
        Me.chkAutoYaxisScale.BackColor = System.Drawing.SystemColors.Control
        Me.chkAutoYaxisScale.Location = New System.Drawing.Point(20, 144)
        Me.chkAutoYaxisScale.Name = "chkAutoYaxisScale"
        Me.chkAutoYaxisScale.Size = New System.Drawing.Size(145, 17)
        Me.chkAutoYaxisScale.TabIndex = 122
        Me.chkAutoYaxisScale.Text = "Lock and Set Flow Scale"
        Me.chkAutoYaxisScale.UseVisualStyleBackColor = False
        Me.lblYaxisScaleMax.BackColor = System.Drawing.Color.White
        Me.lblYaxisScaleMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYaxisScaleMax.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblYaxisScaleMax.Location = New System.Drawing.Point(14, 10)
        Me.lblYaxisScaleMax.Name = "lblYaxisScaleMax"
        Me.lblYaxisScaleMax.Size = New System.Drawing.Size(39, 15)
        Me.lblYaxisScaleMax.TabIndex = 120
        Me.lblYaxisScaleMax.Text = "300"
        Me.lblYaxisScaleMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblYaxisScaleMax.Visible = False
        Me.lblYaxisScaleMin.BackColor = System.Drawing.Color.White
        Me.lblYaxisScaleMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYaxisScaleMin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblYaxisScaleMin.Location = New System.Drawing.Point(14, 112)
        Me.lblYaxisScaleMin.Name = "lblYaxisScaleMin"
        Me.lblYaxisScaleMin.Size = New System.Drawing.Size(39, 15)
        Me.lblYaxisScaleMin.TabIndex = 121
        Me.lblYaxisScaleMin.Text = "300"
        Me.lblYaxisScaleMin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblYaxisScaleMin.Visible = False
        Me.PanelAirflowOutput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelAirflowOutput.Controls.Add(Me.Label26)
        Me.PanelAirflowOutput.Controls.Add(Me.cmdAirflowOutputConfig)
        Me.PanelAirflowOutput.Controls.Add(Me.CloseAirflowOutputGauge)
        Me.PanelAirflowOutput.Controls.Add(Me.lblAirflowOutputMode)
        Me.PanelAirflowOutput.Controls.Add(Me.Label2)
        Me.PanelAirflowOutput.Controls.Add(Me.lblAirflowOutput)
        Me.PanelAirflowOutput.Controls.Add(Me.Label14)
        Me.PanelAirflowOutput.Controls.Add(Me.GaugeAirflowOutput)
        Me.PanelAirflowOutput.Location = New System.Drawing.Point(912, 27)
        Me.PanelAirflowOutput.Name = "PanelAirflowOutput"
        Me.PanelAirflowOutput.Size = New System.Drawing.Size(172, 216)
        Me.PanelAirflowOutput.TabIndex = 105
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Blue
        Me.Label26.Location = New System.Drawing.Point(4, 8)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(41, 16)
        Me.Label26.TabIndex = 127
        Me.Label26.Text = "AO-1"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdAirflowOutputConfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAirflowOutputConfig.Location = New System.Drawing.Point(12, 188)
        Me.cmdAirflowOutputConfig.Name = "cmdAirflowOutputConfig"
        Me.cmdAirflowOutputConfig.Size = New System.Drawing.Size(76, 23)
        Me.cmdAirflowOutputConfig.TabIndex = 124
        Me.cmdAirflowOutputConfig.Text = "CONFIG"
        Me.cmdAirflowOutputConfig.UseVisualStyleBackColor = True
        Me.CloseAirflowOutputGauge.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CloseAirflowOutputGauge.Image = My.Resources.Resources.Close
        Me.CloseAirflowOutputGauge.Location = New System.Drawing.Point(160, 0)
        Me.CloseAirflowOutputGauge.Name = "CloseAirflowOutputGauge"
        Me.CloseAirflowOutputGauge.Size = New System.Drawing.Size(10, 10)
        Me.CloseAirflowOutputGauge.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CloseAirflowOutputGauge.TabIndex = 111
        Me.CloseAirflowOutputGauge.TabStop = False
        Me.lblAirflowOutputMode.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAirflowOutputMode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAirflowOutputMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAirflowOutputMode.Location = New System.Drawing.Point(92, 190)
        Me.lblAirflowOutputMode.Name = "lblAirflowOutputMode"
        Me.lblAirflowOutputMode.Size = New System.Drawing.Size(76, 19)
        Me.lblAirflowOutputMode.TabIndex = 95
        Me.lblAirflowOutputMode.Text = "2-10VDC"
        Me.lblAirflowOutputMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(68, 116)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 17)
        Me.Label2.TabIndex = 94
        Me.Label2.Text = "CFM"
        Me.lblAirflowOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAirflowOutput.Location = New System.Drawing.Point(44, 144)
        Me.lblAirflowOutput.Name = "lblAirflowOutput"
        Me.lblAirflowOutput.Size = New System.Drawing.Size(92, 20)
        Me.lblAirflowOutput.TabIndex = 27
        Me.lblAirflowOutput.Text = "100"
        Me.lblAirflowOutput.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(12, 164)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(146, 17)
        Me.Label14.TabIndex = 92
        Me.Label14.Text = "AIRFLOW OUTPUT"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.GaugeAirflowOutput.DialColor = System.Drawing.Color.White
        Me.GaugeAirflowOutput.Location = New System.Drawing.Point(4, 4)
        Me.GaugeAirflowOutput.Name = "GaugeAirflowOutput"
        Me.GaugeAirflowOutput.Range = New NationalInstruments.UI.Range(0R, 100R)
        Me.GaugeAirflowOutput.ScaleArc = New NationalInstruments.UI.Arc(200!, -220!)
        Me.GaugeAirflowOutput.Size = New System.Drawing.Size(164, 164)
        Me.GaugeAirflowOutput.TabIndex = 91
        Me.PanelControlOutput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelControlOutput.Controls.Add(Me.cmdControlOutputOverride)
        Me.PanelControlOutput.Controls.Add(Me.Label12)
        Me.PanelControlOutput.Controls.Add(Me.lblControlOutput)
        Me.PanelControlOutput.Controls.Add(Me.Label16)
        Me.PanelControlOutput.Controls.Add(Me.GaugeControlOutput)
        Me.PanelControlOutput.Location = New System.Drawing.Point(736, 247)
        Me.PanelControlOutput.Name = "PanelControlOutput"
        Me.PanelControlOutput.Size = New System.Drawing.Size(172, 216)
        Me.PanelControlOutput.TabIndex = 106
        Me.cmdControlOutputOverride.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdControlOutputOverride.Location = New System.Drawing.Point(44, 188)
        Me.cmdControlOutputOverride.Name = "cmdControlOutputOverride"
        Me.cmdControlOutputOverride.Size = New System.Drawing.Size(96, 23)
        Me.cmdControlOutputOverride.TabIndex = 95
        Me.cmdControlOutputOverride.Text = "OVERRIDE"
        Me.cmdControlOutputOverride.UseVisualStyleBackColor = True
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(60, 116)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(54, 17)
        Me.Label12.TabIndex = 94
        Me.Label12.Text = "% max"
        Me.lblControlOutput.BackColor = System.Drawing.SystemColors.Control
        Me.lblControlOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblControlOutput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblControlOutput.Location = New System.Drawing.Point(44, 144)
        Me.lblControlOutput.Name = "lblControlOutput"
        Me.lblControlOutput.Size = New System.Drawing.Size(92, 20)
        Me.lblControlOutput.TabIndex = 27
        Me.lblControlOutput.Text = "100"
        Me.lblControlOutput.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Location = New System.Drawing.Point(8, 164)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(152, 17)
        Me.Label16.TabIndex = 92
        Me.Label16.Text = "CONTROL OUTPUT"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.GaugeControlOutput.DialColor = System.Drawing.Color.White
        Me.GaugeControlOutput.GaugeStyle = NationalInstruments.UI.GaugeStyle.SunkenWithThickNeedle
        Me.GaugeControlOutput.Location = New System.Drawing.Point(4, 4)
        Me.GaugeControlOutput.Name = "GaugeControlOutput"
        Me.GaugeControlOutput.Range = New NationalInstruments.UI.Range(0R, 100R)
        Me.GaugeControlOutput.ScaleArc = New NationalInstruments.UI.Arc(200!, -220!)
        Me.GaugeControlOutput.Size = New System.Drawing.Size(164, 164)
        Me.GaugeControlOutput.TabIndex = 91
        Me.ToolStripMain.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMain.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbComStatus, Me.ToolStripSeparator4, Me.ToolStripDropDownButton1, Me.tscbCommPortSelect, Me.tsbConnect, Me.ToolStripSeparator1, Me.tslAvcAddress, Me.ToolStripSeparator2})
        Me.ToolStripMain.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStripMain.Location = New System.Drawing.Point(5, 710)
        Me.ToolStripMain.Name = "ToolStripMain"
        Me.ToolStripMain.Size = New System.Drawing.Size(570, 25)
        Me.ToolStripMain.TabIndex = 107
        Me.ToolStripMain.Text = "ToolStrip1"
        Me.ToolStripMain.Visible = False
        Me.tsbComStatus.AutoSize = False
        Me.tsbComStatus.BackColor = System.Drawing.Color.Red
        Me.tsbComStatus.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbComStatus.Enabled = False
        Me.tsbComStatus.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbComStatus.Name = "tsbComStatus"
        Me.tsbComStatus.Size = New System.Drawing.Size(100, 20)
        Me.tsbComStatus.ToolTipText = "Communications active when flashing."
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        Me.ToolStripDropDownButton1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.AirflowToolStripMenuItem, Me.VolumeControlToolStripMenuItem, Me.AnalogInputToolStripMenuItem, Me.AnalogOutputToolStripMenuItem, Me.CFMCalibrationAdjustToolStripMenuItem, Me.ControllerIdentificationToolStripMenuItem, Me.SelectFormToolStripMenuItem, Me.ControllerToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.DisplayValueFiltersToolStripMenuItem, Me.DigitalInputConfigurationToolStripMenuItem})
        Me.ToolStripDropDownButton1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ToolStripDropDownButton1.ForeColor = System.Drawing.Color.MediumBlue
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(99, 22)
        Me.ToolStripDropDownButton1.Text = "Utilities Menu"
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        Me.AirflowToolStripMenuItem.Name = "AirflowToolStripMenuItem"
        Me.AirflowToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.AirflowToolStripMenuItem.Text = "Airflow Calibration"
        Me.AirflowToolStripMenuItem.Visible = False
        Me.VolumeControlToolStripMenuItem.Name = "VolumeControlToolStripMenuItem"
        Me.VolumeControlToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.VolumeControlToolStripMenuItem.Text = "Airflow Volume Control"
        Me.VolumeControlToolStripMenuItem.Visible = False
        Me.AnalogInputToolStripMenuItem.Name = "AnalogInputToolStripMenuItem"
        Me.AnalogInputToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.AnalogInputToolStripMenuItem.Text = "Analog Input"
        Me.AnalogInputToolStripMenuItem.Visible = False
        Me.AnalogOutputToolStripMenuItem.Name = "AnalogOutputToolStripMenuItem"
        Me.AnalogOutputToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.AnalogOutputToolStripMenuItem.Text = "Analog Output"
        Me.AnalogOutputToolStripMenuItem.Visible = False
        Me.CFMCalibrationAdjustToolStripMenuItem.Name = "CFMCalibrationAdjustToolStripMenuItem"
        Me.CFMCalibrationAdjustToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.CFMCalibrationAdjustToolStripMenuItem.Text = "CFM Calibration Adjust"
        Me.CFMCalibrationAdjustToolStripMenuItem.Visible = False
        Me.ControllerIdentificationToolStripMenuItem.Name = "ControllerIdentificationToolStripMenuItem"
        Me.ControllerIdentificationToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.ControllerIdentificationToolStripMenuItem.Text = "Controller Identification"
        Me.SelectFormToolStripMenuItem.Name = "SelectFormToolStripMenuItem"
        Me.SelectFormToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.SelectFormToolStripMenuItem.Text = "Select Window"
        Me.SelectFormToolStripMenuItem.Visible = False
        Me.ControllerToolStripMenuItem.Name = "ControllerToolStripMenuItem"
        Me.ControllerToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.ControllerToolStripMenuItem.Text = "System Utilities"
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BeepOnPollToolStripMenuItem, Me.CommunicatonsToolStripMenuItem, Me.GaugesToolStripMenuItem, Me.SupressMessagesToolStripMenuItem, Me.AirflowToolStripMenuItem1, Me.AurflowUnitsToolStripMenuItem, Me.BACnetCommunicationsToolStripMenuItem, Me.AddressSwitchSettingsToolStripMenuItem, Me.RunInDemoModeToolStripMenuItem, Me.ToolStripSeparator3, Me.CalibrationAdjustToolStripMenuItem, Me.VelocityMeasurementAdjToolStripMenuItem, Me.ActuatorToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        Me.BeepOnPollToolStripMenuItem.CheckOnClick = True
        Me.BeepOnPollToolStripMenuItem.Name = "BeepOnPollToolStripMenuItem"
        Me.BeepOnPollToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.BeepOnPollToolStripMenuItem.Text = "Beep On Poll"
        Me.CommunicatonsToolStripMenuItem.Name = "CommunicatonsToolStripMenuItem"
        Me.CommunicatonsToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.CommunicatonsToolStripMenuItem.Text = "Communicatons"
        Me.CommunicatonsToolStripMenuItem.Visible = False
        Me.GaugesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResetGaugePositionsToolStripMenuItem})
        Me.GaugesToolStripMenuItem.Enabled = False
        Me.GaugesToolStripMenuItem.Name = "GaugesToolStripMenuItem"
        Me.GaugesToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.GaugesToolStripMenuItem.Text = "Gauges"
        Me.GaugesToolStripMenuItem.Visible = False
        Me.ResetGaugePositionsToolStripMenuItem.Name = "ResetGaugePositionsToolStripMenuItem"
        Me.ResetGaugePositionsToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.ResetGaugePositionsToolStripMenuItem.Text = "Reset Gauge Positions"
        Me.SupressMessagesToolStripMenuItem.CheckOnClick = True
        Me.SupressMessagesToolStripMenuItem.Name = "SupressMessagesToolStripMenuItem"
        Me.SupressMessagesToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.SupressMessagesToolStripMenuItem.Text = "Show Conflicts"
        Me.SupressMessagesToolStripMenuItem.Visible = False
        Me.AirflowToolStripMenuItem1.Name = "AirflowToolStripMenuItem1"
        Me.AirflowToolStripMenuItem1.Size = New System.Drawing.Size(239, 22)
        Me.AirflowToolStripMenuItem1.Text = "Airflow Measurement"
        Me.AurflowUnitsToolStripMenuItem.Name = "AurflowUnitsToolStripMenuItem"
        Me.AurflowUnitsToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.AurflowUnitsToolStripMenuItem.Text = "Airflow Units"
        Me.BACnetCommunicationsToolStripMenuItem.Name = "BACnetCommunicationsToolStripMenuItem"
        Me.BACnetCommunicationsToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.BACnetCommunicationsToolStripMenuItem.Text = "BACnet Communications"
        Me.AddressSwitchSettingsToolStripMenuItem.Name = "AddressSwitchSettingsToolStripMenuItem"
        Me.AddressSwitchSettingsToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.AddressSwitchSettingsToolStripMenuItem.Text = "Address Switch Setting Calculator"
        Me.RunInDemoModeToolStripMenuItem.Name = "RunInDemoModeToolStripMenuItem"
        Me.RunInDemoModeToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.RunInDemoModeToolStripMenuItem.Text = "Demo Mode"
        Me.RunInDemoModeToolStripMenuItem.Visible = False
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(236, 6)
        Me.CalibrationAdjustToolStripMenuItem.Name = "CalibrationAdjustToolStripMenuItem"
        Me.CalibrationAdjustToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.CalibrationAdjustToolStripMenuItem.Text = "Volume Measurement Adjust"
        Me.VelocityMeasurementAdjToolStripMenuItem.Name = "VelocityMeasurementAdjToolStripMenuItem"
        Me.VelocityMeasurementAdjToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.VelocityMeasurementAdjToolStripMenuItem.Text = "Face Velocity Measurement Adjust"
        Me.ActuatorToolStripMenuItem.Name = "ActuatorToolStripMenuItem"
        Me.ActuatorToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.ActuatorToolStripMenuItem.Text = "Actuator Feedback Calibration"
        Me.DisplayValueFiltersToolStripMenuItem.Name = "DisplayValueFiltersToolStripMenuItem"
        Me.DisplayValueFiltersToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.DisplayValueFiltersToolStripMenuItem.Text = "Adjust Output Filters"
        Me.DisplayValueFiltersToolStripMenuItem.Visible = False
        Me.DigitalInputConfigurationToolStripMenuItem.Name = "DigitalInputConfigurationToolStripMenuItem"
        Me.DigitalInputConfigurationToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.DigitalInputConfigurationToolStripMenuItem.Text = "Digital Input Configuration"
        Me.DigitalInputConfigurationToolStripMenuItem.Visible = False
        Me.tscbCommPortSelect.BackColor = System.Drawing.Color.Salmon
        Me.tscbCommPortSelect.Enabled = False
        Me.tscbCommPortSelect.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.tscbCommPortSelect.Name = "tscbCommPortSelect"
        Me.tscbCommPortSelect.Size = New System.Drawing.Size(75, 21)
        Me.tscbCommPortSelect.Visible = False
        Me.tsbConnect.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tsbConnect.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbConnect.Enabled = False
        Me.tsbConnect.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.tsbConnect.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbConnect.Name = "tsbConnect"
        Me.tsbConnect.Size = New System.Drawing.Size(57, 22)
        Me.tsbConnect.Text = "Connect"
        Me.tsbConnect.Visible = False
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        Me.ToolStripSeparator1.Visible = False
        Me.tslAvcAddress.BackColor = System.Drawing.SystemColors.Control
        Me.tslAvcAddress.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.tslAvcAddress.ForeColor = System.Drawing.Color.Black
        Me.tslAvcAddress.Name = "tslAvcAddress"
        Me.tslAvcAddress.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.tslAvcAddress.Size = New System.Drawing.Size(347, 22)
        Me.tslAvcAddress.Text = "  | MAC: ( DEC= 00,  HEX= 00)  |  SN: 1234  |  Room 101 Supply Air |"
        Me.tslAvcAddress.ToolTipText = "AVC MAC Address"
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        Me.ClosedGaugeSelection.Name = "ClosedGaugeSelection"
        Me.ClosedGaugeSelection.Size = New System.Drawing.Size(61, 4)
        Me.tmrUpdateStripChart.Interval = 1000
        Me.ToolTip1.AutoPopDelay = 6000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        Me.pbCam1.BackColor = System.Drawing.Color.Black
        Me.pbCam1.ContextMenuStrip = Me.pbCam1ContextMenu
        Me.pbCam1.Location = New System.Drawing.Point(1090, 27)
        Me.pbCam1.Name = "pbCam1"
        Me.pbCam1.Size = New System.Drawing.Size(285, 285)
        Me.pbCam1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbCam1.TabIndex = 115
        Me.pbCam1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbCam1, "Camera1")
        Me.pbCam1ContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Hide1, Me.Hide2, Me.Locksize})
        Me.pbCam1ContextMenu.Name = "pbCam1ContextMenu"
        Me.pbCam1ContextMenu.Size = New System.Drawing.Size(120, 70)
        Me.Hide1.CheckOnClick = True
        Me.Hide1.Name = "Hide1"
        Me.Hide1.Size = New System.Drawing.Size(119, 22)
        Me.Hide1.Text = "Hide1"
        Me.Hide2.CheckOnClick = True
        Me.Hide2.Name = "Hide2"
        Me.Hide2.Size = New System.Drawing.Size(119, 22)
        Me.Hide2.Text = "Hide2"
        Me.Locksize.CheckOnClick = True
        Me.Locksize.Name = "Locksize"
        Me.Locksize.Size = New System.Drawing.Size(119, 22)
        Me.Locksize.Text = "LockSize"
        Me.pbCam2.BackColor = System.Drawing.Color.Black
        Me.pbCam2.ContextMenuStrip = Me.pbCam2ContextMenu
        Me.pbCam2.Location = New System.Drawing.Point(1090, 382)
        Me.pbCam2.Name = "pbCam2"
        Me.pbCam2.Size = New System.Drawing.Size(285, 285)
        Me.pbCam2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbCam2.TabIndex = 116
        Me.pbCam2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbCam2, "Camera2")
        Me.pbCam2ContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Cam2Hide1, Me.Cam2Hide2, Me.Cam2LockSize})
        Me.pbCam2ContextMenu.Name = "pbCam2ContextMenu"
        Me.pbCam2ContextMenu.Size = New System.Drawing.Size(120, 70)
        Me.Cam2Hide1.CheckOnClick = True
        Me.Cam2Hide1.Name = "Cam2Hide1"
        Me.Cam2Hide1.Size = New System.Drawing.Size(119, 22)
        Me.Cam2Hide1.Text = "Hide1"
        Me.Cam2Hide2.CheckOnClick = True
        Me.Cam2Hide2.Name = "Cam2Hide2"
        Me.Cam2Hide2.Size = New System.Drawing.Size(119, 22)
        Me.Cam2Hide2.Text = "Hide2"
        Me.Cam2LockSize.CheckOnClick = True
        Me.Cam2LockSize.Name = "Cam2LockSize"
        Me.Cam2LockSize.Size = New System.Drawing.Size(119, 22)
        Me.Cam2LockSize.Text = "LockSize"
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        Me.pnlFvSashPos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlFvSashPos.Controls.Add(Me.lblMeasuredSashPos)
        Me.pnlFvSashPos.Controls.Add(Me.lblMeasuredFv)
        Me.pnlFvSashPos.Location = New System.Drawing.Point(896, 655)
        Me.pnlFvSashPos.Name = "pnlFvSashPos"
        Me.pnlFvSashPos.Size = New System.Drawing.Size(184, 52)
        Me.pnlFvSashPos.TabIndex = 110
        Me.pnlFvSashPos.Visible = False
        Me.lblMeasuredSashPos.AutoSize = True
        Me.lblMeasuredSashPos.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMeasuredSashPos.Location = New System.Drawing.Point(6, 26)
        Me.lblMeasuredSashPos.Name = "lblMeasuredSashPos"
        Me.lblMeasuredSashPos.Size = New System.Drawing.Size(143, 17)
        Me.lblMeasuredSashPos.TabIndex = 1
        Me.lblMeasuredSashPos.Text = "Sash Open %: 999"
        Me.lblMeasuredSashPos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMeasuredFv.AutoSize = True
        Me.lblMeasuredFv.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMeasuredFv.Location = New System.Drawing.Point(4, 4)
        Me.lblMeasuredFv.Name = "lblMeasuredFv"
        Me.lblMeasuredFv.Size = New System.Drawing.Size(151, 17)
        Me.lblMeasuredFv.TabIndex = 0
        Me.lblMeasuredFv.Text = "Face Velocity: 9999"
        Me.lblMeasuredFv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PanelAnalogOut1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelAnalogOut1.Controls.Add(Me.lblAO1ActiveOutput)
        Me.PanelAnalogOut1.Controls.Add(Me.txtAnalogOut1Source)
        Me.PanelAnalogOut1.Controls.Add(Me.Label24)
        Me.PanelAnalogOut1.Controls.Add(Me.cmdAnalogOutput1Config)
        Me.PanelAnalogOut1.Controls.Add(Me.lblAnalogOutput1Mode)
        Me.PanelAnalogOut1.Controls.Add(Me.Label22)
        Me.PanelAnalogOut1.Controls.Add(Me.lblAnalogOut1Value)
        Me.PanelAnalogOut1.Controls.Add(Me.GaugeAnalogOut1)
        Me.PanelAnalogOut1.Location = New System.Drawing.Point(911, 27)
        Me.PanelAnalogOut1.Name = "PanelAnalogOut1"
        Me.PanelAnalogOut1.Size = New System.Drawing.Size(172, 216)
        Me.PanelAnalogOut1.TabIndex = 111
        Me.lblAO1ActiveOutput.BackColor = System.Drawing.Color.White
        Me.lblAO1ActiveOutput.Location = New System.Drawing.Point(56, 106)
        Me.lblAO1ActiveOutput.Name = "lblAO1ActiveOutput"
        Me.lblAO1ActiveOutput.Size = New System.Drawing.Size(59, 17)
        Me.lblAO1ActiveOutput.TabIndex = 128
        Me.lblAO1ActiveOutput.Text = "---"
        Me.lblAO1ActiveOutput.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.txtAnalogOut1Source.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnalogOut1Source.ForeColor = System.Drawing.Color.Blue
        Me.txtAnalogOut1Source.Location = New System.Drawing.Point(8, 164)
        Me.txtAnalogOut1Source.Name = "txtAnalogOut1Source"
        Me.txtAnalogOut1Source.Size = New System.Drawing.Size(159, 17)
        Me.txtAnalogOut1Source.TabIndex = 127
        Me.txtAnalogOut1Source.Text = "- - - -"
        Me.txtAnalogOut1Source.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Blue
        Me.Label24.Location = New System.Drawing.Point(0, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(41, 16)
        Me.Label24.TabIndex = 126
        Me.Label24.Text = "AO-1"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdAnalogOutput1Config.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAnalogOutput1Config.Location = New System.Drawing.Point(12, 188)
        Me.cmdAnalogOutput1Config.Name = "cmdAnalogOutput1Config"
        Me.cmdAnalogOutput1Config.Size = New System.Drawing.Size(76, 23)
        Me.cmdAnalogOutput1Config.TabIndex = 124
        Me.cmdAnalogOutput1Config.Text = "CONFIG"
        Me.cmdAnalogOutput1Config.UseVisualStyleBackColor = True
        Me.lblAnalogOutput1Mode.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAnalogOutput1Mode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAnalogOutput1Mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalogOutput1Mode.Location = New System.Drawing.Point(92, 190)
        Me.lblAnalogOutput1Mode.Name = "lblAnalogOutput1Mode"
        Me.lblAnalogOutput1Mode.Size = New System.Drawing.Size(76, 19)
        Me.lblAnalogOutput1Mode.TabIndex = 95
        Me.lblAnalogOutput1Mode.Text = "2-10VDC"
        Me.lblAnalogOutput1Mode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(48, 125)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(84, 17)
        Me.Label22.TabIndex = 94
        Me.Label22.Text = "CFM"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogOut1Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalogOut1Value.Location = New System.Drawing.Point(44, 144)
        Me.lblAnalogOut1Value.Name = "lblAnalogOut1Value"
        Me.lblAnalogOut1Value.Size = New System.Drawing.Size(92, 20)
        Me.lblAnalogOut1Value.TabIndex = 27
        Me.lblAnalogOut1Value.Text = "100"
        Me.lblAnalogOut1Value.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.GaugeAnalogOut1.ContextMenuStrip = Me.cmsAnalogOut1Gauge
        Me.GaugeAnalogOut1.DialColor = System.Drawing.Color.White
        Me.GaugeAnalogOut1.GaugeStyle = NationalInstruments.UI.GaugeStyle.SunkenWithThickNeedle
        Me.GaugeAnalogOut1.Location = New System.Drawing.Point(4, 4)
        Me.GaugeAnalogOut1.Name = "GaugeAnalogOut1"
        Me.GaugeAnalogOut1.Range = New NationalInstruments.UI.Range(0R, 100R)
        Me.GaugeAnalogOut1.ScaleArc = New NationalInstruments.UI.Arc(200!, -220.0!)
        Me.GaugeAnalogOut1.Size = New System.Drawing.Size(164, 164)
        Me.GaugeAnalogOut1.TabIndex = 91
        Me.cmsAnalogOut1Gauge.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfigureSourceToolStripMenuItem, Me.AdjustOutputFiltersToolStripMenuItem1})
        Me.cmsAnalogOut1Gauge.Name = "cmsAnalogOut1Gauge"
        Me.cmsAnalogOut1Gauge.Size = New System.Drawing.Size(184, 48)
        Me.ConfigureSourceToolStripMenuItem.Name = "ConfigureSourceToolStripMenuItem"
        Me.ConfigureSourceToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.ConfigureSourceToolStripMenuItem.Text = "Configure Source"
        Me.AdjustOutputFiltersToolStripMenuItem1.Name = "AdjustOutputFiltersToolStripMenuItem1"
        Me.AdjustOutputFiltersToolStripMenuItem1.Size = New System.Drawing.Size(183, 22)
        Me.AdjustOutputFiltersToolStripMenuItem1.Text = "Adjust Output Filters"
        Me.PanelAnalogOut2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelAnalogOut2.Controls.Add(Me.lblAO2ActiveOutput)
        Me.PanelAnalogOut2.Controls.Add(Me.txtAnalogOut2Source)
        Me.PanelAnalogOut2.Controls.Add(Me.Label21)
        Me.PanelAnalogOut2.Controls.Add(Me.cmdAnalogOutput2Config)
        Me.PanelAnalogOut2.Controls.Add(Me.lblAnalogOutput2Mode)
        Me.PanelAnalogOut2.Controls.Add(Me.Label23)
        Me.PanelAnalogOut2.Controls.Add(Me.lblAnalogOut2Value)
        Me.PanelAnalogOut2.Controls.Add(Me.GaugeAnalogOut2)
        Me.PanelAnalogOut2.Location = New System.Drawing.Point(912, 247)
        Me.PanelAnalogOut2.Name = "PanelAnalogOut2"
        Me.PanelAnalogOut2.Size = New System.Drawing.Size(172, 216)
        Me.PanelAnalogOut2.TabIndex = 112
        Me.lblAO2ActiveOutput.BackColor = System.Drawing.Color.White
        Me.lblAO2ActiveOutput.Location = New System.Drawing.Point(55, 105)
        Me.lblAO2ActiveOutput.Name = "lblAO2ActiveOutput"
        Me.lblAO2ActiveOutput.Size = New System.Drawing.Size(59, 17)
        Me.lblAO2ActiveOutput.TabIndex = 129
        Me.lblAO2ActiveOutput.Text = "---"
        Me.lblAO2ActiveOutput.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.txtAnalogOut2Source.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnalogOut2Source.ForeColor = System.Drawing.Color.Blue
        Me.txtAnalogOut2Source.Location = New System.Drawing.Point(6, 164)
        Me.txtAnalogOut2Source.Name = "txtAnalogOut2Source"
        Me.txtAnalogOut2Source.Size = New System.Drawing.Size(159, 17)
        Me.txtAnalogOut2Source.TabIndex = 128
        Me.txtAnalogOut2Source.Text = "- - - -"
        Me.txtAnalogOut2Source.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Blue
        Me.Label21.Location = New System.Drawing.Point(0, 4)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(41, 16)
        Me.Label21.TabIndex = 125
        Me.Label21.Text = "AO-2"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdAnalogOutput2Config.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAnalogOutput2Config.Location = New System.Drawing.Point(12, 188)
        Me.cmdAnalogOutput2Config.Name = "cmdAnalogOutput2Config"
        Me.cmdAnalogOutput2Config.Size = New System.Drawing.Size(76, 23)
        Me.cmdAnalogOutput2Config.TabIndex = 124
        Me.cmdAnalogOutput2Config.Text = "CONFIG"
        Me.cmdAnalogOutput2Config.UseVisualStyleBackColor = True
        Me.lblAnalogOutput2Mode.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAnalogOutput2Mode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAnalogOutput2Mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalogOutput2Mode.Location = New System.Drawing.Point(92, 190)
        Me.lblAnalogOutput2Mode.Name = "lblAnalogOutput2Mode"
        Me.lblAnalogOutput2Mode.Size = New System.Drawing.Size(76, 19)
        Me.lblAnalogOutput2Mode.TabIndex = 95
        Me.lblAnalogOutput2Mode.Text = "2-10VDC"
        Me.lblAnalogOutput2Mode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(44, 124)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(92, 17)
        Me.Label23.TabIndex = 94
        Me.Label23.Text = "CFM"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalogOut2Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalogOut2Value.Location = New System.Drawing.Point(44, 144)
        Me.lblAnalogOut2Value.Name = "lblAnalogOut2Value"
        Me.lblAnalogOut2Value.Size = New System.Drawing.Size(92, 20)
        Me.lblAnalogOut2Value.TabIndex = 27
        Me.lblAnalogOut2Value.Text = "100"
        Me.lblAnalogOut2Value.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.GaugeAnalogOut2.ContextMenuStrip = Me.cmsAnalogOut2Gauge
        Me.GaugeAnalogOut2.DialColor = System.Drawing.Color.White
        Me.GaugeAnalogOut2.GaugeStyle = NationalInstruments.UI.GaugeStyle.SunkenWithThickNeedle
        Me.GaugeAnalogOut2.Location = New System.Drawing.Point(4, 4)
        Me.GaugeAnalogOut2.Name = "GaugeAnalogOut2"
        Me.GaugeAnalogOut2.Range = New NationalInstruments.UI.Range(0R, 100R)
        Me.GaugeAnalogOut2.ScaleArc = New NationalInstruments.UI.Arc(200!, -220.0!)
        Me.GaugeAnalogOut2.Size = New System.Drawing.Size(164, 164)
        Me.GaugeAnalogOut2.TabIndex = 91
        Me.cmsAnalogOut2Gauge.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfigureSourceToolStripMenuItem1, Me.AdjustOutputFiltersToolStripMenuItem})
        Me.cmsAnalogOut2Gauge.Name = "cmsAnalogOut2Gauge"
        Me.cmsAnalogOut2Gauge.Size = New System.Drawing.Size(184, 48)
        Me.ConfigureSourceToolStripMenuItem1.Name = "ConfigureSourceToolStripMenuItem1"
        Me.ConfigureSourceToolStripMenuItem1.Size = New System.Drawing.Size(183, 22)
        Me.ConfigureSourceToolStripMenuItem1.Text = "Configure Source"
        Me.AdjustOutputFiltersToolStripMenuItem.Name = "AdjustOutputFiltersToolStripMenuItem"
        Me.AdjustOutputFiltersToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.AdjustOutputFiltersToolStripMenuItem.Text = "Adjust Output Filters"
        Me.PanelAirVelocity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelAirVelocity.Controls.Add(Me.txtFilterPercent)
        Me.PanelAirVelocity.Controls.Add(Me.lblActVel)
        Me.PanelAirVelocity.Controls.Add(Me.lblVelError)
        Me.PanelAirVelocity.Controls.Add(Me.lblVelAvgActive)
        Me.PanelAirVelocity.Controls.Add(Me.Label27)
        Me.PanelAirVelocity.Controls.Add(Me.lblAvgVel)
        Me.PanelAirVelocity.Controls.Add(Me.lblDisplayFVSetpoint)
    End Sub


End Class
