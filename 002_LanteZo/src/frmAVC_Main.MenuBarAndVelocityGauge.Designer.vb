Partial Class frmAVC_Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAVC_Main))
        Dim ScaleRangeFill1 As NationalInstruments.UI.ScaleRangeFill = New NationalInstruments.UI.ScaleRangeFill()
        Dim ScaleRangeFill2 As NationalInstruments.UI.ScaleRangeFill = New NationalInstruments.UI.ScaleRangeFill()
        Dim ScaleRangeFill3 As NationalInstruments.UI.ScaleRangeFill = New NationalInstruments.UI.ScaleRangeFill()
        Dim ScaleRangeFill4 As NationalInstruments.UI.ScaleRangeFill = New NationalInstruments.UI.ScaleRangeFill()
        PanelAirVelocity.Controls.Add(Me.Label25)
        PanelAirVelocity.Controls.Add(Me.GaugeAirVelocity)
        Me.PanelAirVelocity.Location = New System.Drawing.Point(735, 543)
        Me.PanelAirVelocity.Name = "PanelAirVelocity"
        Me.PanelAirVelocity.Size = New System.Drawing.Size(348, 164)
        Me.PanelAirVelocity.TabIndex = 113
        Me.PanelAirVelocity.Visible = False
        '
        'txtFilterPercent
        '
        Me.txtFilterPercent.Location = New System.Drawing.Point(4, 56)
        Me.txtFilterPercent.Name = "txtFilterPercent"
        Me.txtFilterPercent.Size = New System.Drawing.Size(28, 20)
        Me.txtFilterPercent.TabIndex = 125
        Me.txtFilterPercent.Text = ".1"
        Me.txtFilterPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblActVel
        '
        Me.lblActVel.BackColor = System.Drawing.SystemColors.Control
        Me.lblActVel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActVel.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblActVel.Location = New System.Drawing.Point(0, 4)
        Me.lblActVel.Name = "lblActVel"
        Me.lblActVel.Size = New System.Drawing.Size(68, 15)
        Me.lblActVel.TabIndex = 124
        Me.lblActVel.Text = "123"
        Me.lblActVel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblVelError
        '
        Me.lblVelError.BackColor = System.Drawing.SystemColors.Control
        Me.lblVelError.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelError.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblVelError.Location = New System.Drawing.Point(0, 36)
        Me.lblVelError.Name = "lblVelError"
        Me.lblVelError.Size = New System.Drawing.Size(68, 15)
        Me.lblVelError.TabIndex = 123
        Me.lblVelError.Text = "2.43"
        Me.lblVelError.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblVelAvgActive
        '
        Me.lblVelAvgActive.BackColor = System.Drawing.Color.Transparent
        Me.lblVelAvgActive.ForeColor = System.Drawing.Color.Red
        Me.lblVelAvgActive.Location = New System.Drawing.Point(224, 148)
        Me.lblVelAvgActive.Name = "lblVelAvgActive"
        Me.lblVelAvgActive.Size = New System.Drawing.Size(8, 8)
        Me.lblVelAvgActive.TabIndex = 122
        Me.lblVelAvgActive.Text = "*"
        Me.lblVelAvgActive.Visible = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Blue
        Me.Label27.Location = New System.Drawing.Point(124, 148)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(102, 13)
        Me.Label27.TabIndex = 63
        Me.Label27.Text = "FACE VELOCITY"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAvgVel
        '
        Me.lblAvgVel.BackColor = System.Drawing.SystemColors.Control
        Me.lblAvgVel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAvgVel.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblAvgVel.Location = New System.Drawing.Point(0, 20)
        Me.lblAvgVel.Name = "lblAvgVel"
        Me.lblAvgVel.Size = New System.Drawing.Size(68, 15)
        Me.lblAvgVel.TabIndex = 62
        Me.lblAvgVel.Text = "101"
        Me.lblAvgVel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblDisplayFVSetpoint
        '
        Me.lblDisplayFVSetpoint.BackColor = System.Drawing.Color.DimGray
        Me.lblDisplayFVSetpoint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDisplayFVSetpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDisplayFVSetpoint.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblDisplayFVSetpoint.Location = New System.Drawing.Point(128, 136)
        Me.lblDisplayFVSetpoint.Name = "lblDisplayFVSetpoint"
        Me.lblDisplayFVSetpoint.Size = New System.Drawing.Size(88, 12)
        Me.lblDisplayFVSetpoint.TabIndex = 61
        Me.lblDisplayFVSetpoint.Text = "Setpoint: 999"
        Me.lblDisplayFVSetpoint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lblDisplayFVSetpoint.UseCompatibleTextRendering = True
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.DimGray
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.Control
        Me.Label25.Location = New System.Drawing.Point(152, 120)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(48, 15)
        Me.Label25.TabIndex = 59
        Me.Label25.Text = "FPM"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GaugeAirVelocity
        '
        Me.GaugeAirVelocity.CaptionVisible = False
        Me.GaugeAirVelocity.ContextMenuStrip = Me.cmsVelocityGauge
        Me.GaugeAirVelocity.DialColor = System.Drawing.Color.Black
        Me.GaugeAirVelocity.Font = New System.Drawing.Font("Franklin Gothic Medium Cond", 8.5!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GaugeAirVelocity.Location = New System.Drawing.Point(4, 4)
        Me.GaugeAirVelocity.MajorDivisions.LineWidth = 2.0!
        Me.GaugeAirVelocity.MajorDivisions.TickLength = 15.0!
        Me.GaugeAirVelocity.MinorDivisions.TickLength = 10.0!
        Me.GaugeAirVelocity.Name = "GaugeAirVelocity"
        Me.GaugeAirVelocity.PointerColor = System.Drawing.Color.Lime
        Me.GaugeAirVelocity.Range = New NationalInstruments.UI.Range(0.0R, 200.0R)
        ScaleRangeFill1.Range = New NationalInstruments.UI.Range(90.0R, 110.0R)
        ScaleRangeFill1.Style = NationalInstruments.UI.ScaleRangeFillStyle.CreateSolidStyle(System.Drawing.Color.Purple)
        ScaleRangeFill1.Width = 5.0!
        ScaleRangeFill2.Range = New NationalInstruments.UI.Range(0.0R, 75.0R)
        ScaleRangeFill2.Style = NationalInstruments.UI.ScaleRangeFillStyle.CreateSolidStyle(System.Drawing.Color.Red)
        ScaleRangeFill2.Width = 3.0!
        ScaleRangeFill3.Range = New NationalInstruments.UI.Range(125.0R, 200.0R)
        ScaleRangeFill3.Style = NationalInstruments.UI.ScaleRangeFillStyle.CreateSolidStyle(System.Drawing.Color.Red)
        ScaleRangeFill3.Width = 3.0!
        ScaleRangeFill4.Range = New NationalInstruments.UI.Range(95.0R, 105.0R)
        ScaleRangeFill4.Style = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.VerticalGradient, System.Drawing.Color.Aqua)
        ScaleRangeFill4.Width = 10.0!
        Me.GaugeAirVelocity.RangeFills.AddRange(New NationalInstruments.UI.ScaleRangeFill() {ScaleRangeFill1, ScaleRangeFill2, ScaleRangeFill3, ScaleRangeFill4})
        Me.GaugeAirVelocity.ScaleLogBase = 5.0R
        Me.GaugeAirVelocity.Size = New System.Drawing.Size(340, 148)
        Me.GaugeAirVelocity.SpindleColor = System.Drawing.Color.DimGray
        Me.GaugeAirVelocity.TabIndex = 58
        Me.GaugeAirVelocity.TabStop = False
        '
        'cmsVelocityGauge
        '
        Me.cmsVelocityGauge.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfigureFumehoodTypeToolStripMenuItem, Me.CalibrateSashInputToolStripMenuItem, Me.ConfigureDigitalInputsToolStripMenuItem, Me.ConfigureControlSetpointsToolStripMenuItem, Me.ConfigurePurgeModeToolStripMenuItem, Me.ConfigureAlarmsToolStripMenuItem, Me.FaceVelocityAdjustToolStripMenuItem})
        Me.cmsVelocityGauge.Name = "cmsVelocityGauge"
        Me.cmsVelocityGauge.Size = New System.Drawing.Size(223, 158)
        '
        'ConfigureFumehoodTypeToolStripMenuItem
        '
        Me.ConfigureFumehoodTypeToolStripMenuItem.Name = "ConfigureFumehoodTypeToolStripMenuItem"
        Me.ConfigureFumehoodTypeToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ConfigureFumehoodTypeToolStripMenuItem.Text = "Configure Fumehood"
        '
        'CalibrateSashInputToolStripMenuItem
        '
        Me.CalibrateSashInputToolStripMenuItem.Name = "CalibrateSashInputToolStripMenuItem"
        Me.CalibrateSashInputToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.CalibrateSashInputToolStripMenuItem.Text = "Calibrate Sash Input"
        '
        'ConfigureDigitalInputsToolStripMenuItem
        '
        Me.ConfigureDigitalInputsToolStripMenuItem.Name = "ConfigureDigitalInputsToolStripMenuItem"
        Me.ConfigureDigitalInputsToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ConfigureDigitalInputsToolStripMenuItem.Text = "Configure Digital Inputs"
        Me.ConfigureDigitalInputsToolStripMenuItem.Visible = False
        '
        'ConfigureControlSetpointsToolStripMenuItem
        '
        Me.ConfigureControlSetpointsToolStripMenuItem.Name = "ConfigureControlSetpointsToolStripMenuItem"
        Me.ConfigureControlSetpointsToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ConfigureControlSetpointsToolStripMenuItem.Text = "Configure Control Setpoints"
        '
        'ConfigurePurgeModeToolStripMenuItem
        '
        Me.ConfigurePurgeModeToolStripMenuItem.Name = "ConfigurePurgeModeToolStripMenuItem"
        Me.ConfigurePurgeModeToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ConfigurePurgeModeToolStripMenuItem.Text = "Configure Purge Mode"
        '
        'ConfigureAlarmsToolStripMenuItem
        '
        Me.ConfigureAlarmsToolStripMenuItem.Name = "ConfigureAlarmsToolStripMenuItem"
        Me.ConfigureAlarmsToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ConfigureAlarmsToolStripMenuItem.Text = "Configure Alarms"
        '
        'FaceVelocityAdjustToolStripMenuItem
        '
        Me.FaceVelocityAdjustToolStripMenuItem.Name = "FaceVelocityAdjustToolStripMenuItem"
        Me.FaceVelocityAdjustToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.FaceVelocityAdjustToolStripMenuItem.Text = "Face Velocity Adjust"
        '
        'tmrPollForActiveData
        '
        Me.tmrPollForActiveData.Interval = 1000
        '
        'MainMenuBar
        '
        Me.MainMenuBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ControllerIDToolStripMenuItem, Me.UtilitiesMainMenuItem, Me.ToolsToolStripMenuItem2, Me.AccuNetToolStripMenuItem, Me.AboutToolStripMenuItem2, Me.tsbComStatus2, Me.btnBTSignal, Me.tslAvcAddress2})
        Me.MainMenuBar.Location = New System.Drawing.Point(0, 0)
        Me.MainMenuBar.Name = "MainMenuBar"
        Me.MainMenuBar.Size = New System.Drawing.Size(1086, 24)
        Me.MainMenuBar.TabIndex = 114
        Me.MainMenuBar.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadToolStripMenuItem, Me.SaveToolStripMenuItem, Me.RetrieveGenericConfigurationFilesFromCloudToolStripMenuItem, Me.ToolStripSeparator7, Me.PrintToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'LoadToolStripMenuItem
        '
        Me.LoadToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FromTransmitterFlashMemoryToolStripMenuItem, Me.FromFileToolStripMenuItem, Me.CloneToolStripMenuItem, Me.ToolStripSeparator8, Me.RestoreFactoryDefaultsToolStripMenuItem})
        Me.LoadToolStripMenuItem.Name = "LoadToolStripMenuItem"
        Me.LoadToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.LoadToolStripMenuItem.Text = "Load"
        '
        'FromTransmitterFlashMemoryToolStripMenuItem
        '
        Me.FromTransmitterFlashMemoryToolStripMenuItem.Name = "FromTransmitterFlashMemoryToolStripMenuItem"
        Me.FromTransmitterFlashMemoryToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.FromTransmitterFlashMemoryToolStripMenuItem.Text = "From Controller Flash Memory"
        '
        'FromFileToolStripMenuItem
        '
        Me.FromFileToolStripMenuItem.Name = "FromFileToolStripMenuItem"
        Me.FromFileToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.FromFileToolStripMenuItem.Text = "From Configuration File"
        '
        'CloneToolStripMenuItem
        '
        Me.CloneToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FromExistingConfigFileToolStripMenuItem, Me.FromCloneFileToolStripMenuItem1})
        Me.CloneToolStripMenuItem.Name = "CloneToolStripMenuItem"
        Me.CloneToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.CloneToolStripMenuItem.Text = "Clone"
        '
        'FromExistingConfigFileToolStripMenuItem
        '
        Me.FromExistingConfigFileToolStripMenuItem.Name = "FromExistingConfigFileToolStripMenuItem"
        Me.FromExistingConfigFileToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.FromExistingConfigFileToolStripMenuItem.Text = "From Configuration File"
        '
        'FromCloneFileToolStripMenuItem1
        '
        Me.FromCloneFileToolStripMenuItem1.Name = "FromCloneFileToolStripMenuItem1"
        Me.FromCloneFileToolStripMenuItem1.Size = New System.Drawing.Size(208, 22)
        Me.FromCloneFileToolStripMenuItem1.Text = "From Existing Cloned File"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(233, 6)
        '
        'RestoreFactoryDefaultsToolStripMenuItem
        '
        Me.RestoreFactoryDefaultsToolStripMenuItem.Name = "RestoreFactoryDefaultsToolStripMenuItem"
        Me.RestoreFactoryDefaultsToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.RestoreFactoryDefaultsToolStripMenuItem.Text = "Restore Factory Defaults"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToTransmitterFlashMemoryToolStripMenuItem, Me.ToFileToolStripMenuItem, Me.ToCloneFileToolStripMenuItem})
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'ToTransmitterFlashMemoryToolStripMenuItem
        '
        Me.ToTransmitterFlashMemoryToolStripMenuItem.Name = "ToTransmitterFlashMemoryToolStripMenuItem"
        Me.ToTransmitterFlashMemoryToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ToTransmitterFlashMemoryToolStripMenuItem.Text = "To Controller Flash Memory"
        '
        'ToFileToolStripMenuItem
        '
        Me.ToFileToolStripMenuItem.Name = "ToFileToolStripMenuItem"
        Me.ToFileToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ToFileToolStripMenuItem.Text = "To Configuration File"
        '
        'ToCloneFileToolStripMenuItem
        '
        Me.ToCloneFileToolStripMenuItem.Name = "ToCloneFileToolStripMenuItem"
        Me.ToCloneFileToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ToCloneFileToolStripMenuItem.Text = "To Clone File"
        '
        'RetrieveGenericConfigurationFilesFromCloudToolStripMenuItem
        '
        Me.RetrieveGenericConfigurationFilesFromCloudToolStripMenuItem.Name = "RetrieveGenericConfigurationFilesFromCloudToolStripMenuItem"
        Me.RetrieveGenericConfigurationFilesFromCloudToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.RetrieveGenericConfigurationFilesFromCloudToolStripMenuItem.Text = "Retrieve Generic Configuration Files"
        Me.RetrieveGenericConfigurationFilesFromCloudToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(259, 6)
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ParametersReportToolStripMenuItem, Me.TestPrintToolStripMenuItem})
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'ParametersReportToolStripMenuItem
        '
        Me.ParametersReportToolStripMenuItem.Name = "ParametersReportToolStripMenuItem"
        Me.ParametersReportToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ParametersReportToolStripMenuItem.Text = "Parameters Report"
        '
        'TestPrintToolStripMenuItem
        '
        Me.TestPrintToolStripMenuItem.Name = "TestPrintToolStripMenuItem"
        Me.TestPrintToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.TestPrintToolStripMenuItem.Text = "Tabbed Print"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ControllerIDToolStripMenuItem
        '
        Me.ControllerIDToolStripMenuItem.Name = "ControllerIDToolStripMenuItem"
        Me.ControllerIDToolStripMenuItem.Size = New System.Drawing.Size(86, 20)
        Me.ControllerIDToolStripMenuItem.Text = "Controller ID"
        '
        'UtilitiesMainMenuItem
        '
        Me.UtilitiesMainMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem1, Me.AirflowCalibrationToolStripMenuItem, Me.AirflowVolumeControlToolStripMenuItem, Me.AnalogInputToolStripMenuItem1, Me.AnalogOutputToolStripMenuItem1, Me.CFMCalibrationAdjustToolStripMenuItem1, Me.ControllerIdentificationToolStripMenuItem1, Me.SelectWindowToolStripMenuItem, Me.SystemUtilitiesToolStripMenuItem, Me.ToolsToolStripMenuItem1, Me.DisplayValueFiltersToolStripMenuItem2, Me.DigitalInputConfigurationToolStripMenuItem1})
        Me.UtilitiesMainMenuItem.Name = "UtilitiesMainMenuItem"
        Me.UtilitiesMainMenuItem.Size = New System.Drawing.Size(58, 20)
        Me.UtilitiesMainMenuItem.Text = "Utilities"
        Me.UtilitiesMainMenuItem.Visible = False
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Enabled = False
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(216, 22)
        Me.AboutToolStripMenuItem1.Text = "About"
        Me.AboutToolStripMenuItem1.Visible = False
        '
        'AirflowCalibrationToolStripMenuItem
        '
        Me.AirflowCalibrationToolStripMenuItem.Enabled = False
        Me.AirflowCalibrationToolStripMenuItem.Name = "AirflowCalibrationToolStripMenuItem"
        Me.AirflowCalibrationToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.AirflowCalibrationToolStripMenuItem.Text = "Airflow Calibration"
        Me.AirflowCalibrationToolStripMenuItem.Visible = False
        '
        'AirflowVolumeControlToolStripMenuItem
        '
        Me.AirflowVolumeControlToolStripMenuItem.Name = "AirflowVolumeControlToolStripMenuItem"
        Me.AirflowVolumeControlToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.AirflowVolumeControlToolStripMenuItem.Text = "Airflow Volume Control"
        Me.AirflowVolumeControlToolStripMenuItem.Visible = False
        '
        'AnalogInputToolStripMenuItem1
        '
        Me.AnalogInputToolStripMenuItem1.Name = "AnalogInputToolStripMenuItem1"
        Me.AnalogInputToolStripMenuItem1.Size = New System.Drawing.Size(216, 22)
        Me.AnalogInputToolStripMenuItem1.Text = "Analog Input"
        Me.AnalogInputToolStripMenuItem1.Visible = False
        '
        'AnalogOutputToolStripMenuItem1
        '
        Me.AnalogOutputToolStripMenuItem1.Name = "AnalogOutputToolStripMenuItem1"
        Me.AnalogOutputToolStripMenuItem1.Size = New System.Drawing.Size(216, 22)
        Me.AnalogOutputToolStripMenuItem1.Text = "Analog Output"
        Me.AnalogOutputToolStripMenuItem1.Visible = False
        '
        'CFMCalibrationAdjustToolStripMenuItem1
        '
        Me.CFMCalibrationAdjustToolStripMenuItem1.Name = "CFMCalibrationAdjustToolStripMenuItem1"
        Me.CFMCalibrationAdjustToolStripMenuItem1.Size = New System.Drawing.Size(216, 22)
        Me.CFMCalibrationAdjustToolStripMenuItem1.Text = "CFM Calibration Adjust"
        Me.CFMCalibrationAdjustToolStripMenuItem1.Visible = False
        '
        'ControllerIdentificationToolStripMenuItem1
        '
        Me.ControllerIdentificationToolStripMenuItem1.Enabled = False
        Me.ControllerIdentificationToolStripMenuItem1.Name = "ControllerIdentificationToolStripMenuItem1"
        Me.ControllerIdentificationToolStripMenuItem1.Size = New System.Drawing.Size(216, 22)
        Me.ControllerIdentificationToolStripMenuItem1.Text = "Controller Identification"
        Me.ControllerIdentificationToolStripMenuItem1.Visible = False
        '
        'SelectWindowToolStripMenuItem
        '
        Me.SelectWindowToolStripMenuItem.Enabled = False
        Me.SelectWindowToolStripMenuItem.Name = "SelectWindowToolStripMenuItem"
        Me.SelectWindowToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.SelectWindowToolStripMenuItem.Text = "Select Window"
        Me.SelectWindowToolStripMenuItem.Visible = False
        '
        'SystemUtilitiesToolStripMenuItem
        '
        Me.SystemUtilitiesToolStripMenuItem.Name = "SystemUtilitiesToolStripMenuItem"
        Me.SystemUtilitiesToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.SystemUtilitiesToolStripMenuItem.Text = "System Utilities"
        Me.SystemUtilitiesToolStripMenuItem.Visible = False
        '
        'ToolsToolStripMenuItem1
        '
        Me.ToolsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BeepOnPollToolStripMenuItem1, Me.CloseWindowAfterUpdateToolStripMenuItem, Me.CommunicationsToolStripMenuItem, Me.GaugesToolStripMenuItem1, Me.ShowConflictsToolStripMenuItem, Me.AirflowMeasurementToolStripMenuItem, Me.AirflowUnitsToolStripMenuItem, Me.BACnetCommunicationsToolStripMenuItem1, Me.AddressSwitchSettingCalculatorToolStripMenuItem, Me.DemoModeToolStripMenuItem, Me.ToolStripSeparator5, Me.VolumeMeasurementAdjustToolStripMenuItem, Me.FaceVelocityMeasurementAdjustToolStripMenuItem, Me.ActuatorFeedbackCalibrationToolStripMenuItem})
        Me.ToolsToolStripMenuItem1.Name = "ToolsToolStripMenuItem1"
        Me.ToolsToolStripMenuItem1.Size = New System.Drawing.Size(216, 22)
        Me.ToolsToolStripMenuItem1.Text = "Tools"
        Me.ToolsToolStripMenuItem1.Visible = False
        '
        'BeepOnPollToolStripMenuItem1
        '
        Me.BeepOnPollToolStripMenuItem1.CheckOnClick = True
        Me.BeepOnPollToolStripMenuItem1.Name = "BeepOnPollToolStripMenuItem1"
        Me.BeepOnPollToolStripMenuItem1.Size = New System.Drawing.Size(255, 22)
        Me.BeepOnPollToolStripMenuItem1.Text = "Beep On Poll"
        '
        'CloseWindowAfterUpdateToolStripMenuItem
        '
        Me.CloseWindowAfterUpdateToolStripMenuItem.CheckOnClick = True
        Me.CloseWindowAfterUpdateToolStripMenuItem.Name = "CloseWindowAfterUpdateToolStripMenuItem"
        Me.CloseWindowAfterUpdateToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.CloseWindowAfterUpdateToolStripMenuItem.Text = "Close Window After Update"
        '
        'CommunicationsToolStripMenuItem
        '
        Me.CommunicationsToolStripMenuItem.Name = "CommunicationsToolStripMenuItem"
        Me.CommunicationsToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.CommunicationsToolStripMenuItem.Text = "Communications"
        Me.CommunicationsToolStripMenuItem.Visible = False
        '
        'GaugesToolStripMenuItem1
        '
        Me.GaugesToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator6, Me.ResetGaugesToolStripMenuItem})
        Me.GaugesToolStripMenuItem1.Enabled = False
        Me.GaugesToolStripMenuItem1.Name = "GaugesToolStripMenuItem1"
        Me.GaugesToolStripMenuItem1.Size = New System.Drawing.Size(255, 22)
        Me.GaugesToolStripMenuItem1.Text = "Gauges"
        Me.GaugesToolStripMenuItem1.Visible = False
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(141, 6)
        '
        'ResetGaugesToolStripMenuItem
        '
        Me.ResetGaugesToolStripMenuItem.Name = "ResetGaugesToolStripMenuItem"
        Me.ResetGaugesToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.ResetGaugesToolStripMenuItem.Text = "Reset Gauges"
        '
        'ShowConflictsToolStripMenuItem
        '
        Me.ShowConflictsToolStripMenuItem.CheckOnClick = True
        Me.ShowConflictsToolStripMenuItem.Name = "ShowConflictsToolStripMenuItem"
        Me.ShowConflictsToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.ShowConflictsToolStripMenuItem.Text = "Show Conflicts"
        Me.ShowConflictsToolStripMenuItem.Visible = False
        '
        'AirflowMeasurementToolStripMenuItem
        '
        Me.AirflowMeasurementToolStripMenuItem.Enabled = False
        Me.AirflowMeasurementToolStripMenuItem.Name = "AirflowMeasurementToolStripMenuItem"
        Me.AirflowMeasurementToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.AirflowMeasurementToolStripMenuItem.Text = "Airflow Measurement"
        Me.AirflowMeasurementToolStripMenuItem.Visible = False
        '
        'AirflowUnitsToolStripMenuItem
        '
        Me.AirflowUnitsToolStripMenuItem.Enabled = False
        Me.AirflowUnitsToolStripMenuItem.Name = "AirflowUnitsToolStripMenuItem"
        Me.AirflowUnitsToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.AirflowUnitsToolStripMenuItem.Text = "Airflow Units"
        Me.AirflowUnitsToolStripMenuItem.Visible = False
        '
        'BACnetCommunicationsToolStripMenuItem1
        '
        Me.BACnetCommunicationsToolStripMenuItem1.Enabled = False
        Me.BACnetCommunicationsToolStripMenuItem1.Name = "BACnetCommunicationsToolStripMenuItem1"
        Me.BACnetCommunicationsToolStripMenuItem1.Size = New System.Drawing.Size(255, 22)
        Me.BACnetCommunicationsToolStripMenuItem1.Text = "BACnet Communications"
        Me.BACnetCommunicationsToolStripMenuItem1.Visible = False
        '
        'AddressSwitchSettingCalculatorToolStripMenuItem
        '
        Me.AddressSwitchSettingCalculatorToolStripMenuItem.Enabled = False
        Me.AddressSwitchSettingCalculatorToolStripMenuItem.Name = "AddressSwitchSettingCalculatorToolStripMenuItem"
        Me.AddressSwitchSettingCalculatorToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.AddressSwitchSettingCalculatorToolStripMenuItem.Text = "Address Switch Setting Calculator"
        Me.AddressSwitchSettingCalculatorToolStripMenuItem.Visible = False
        '
        'DemoModeToolStripMenuItem
        '
        Me.DemoModeToolStripMenuItem.Name = "DemoModeToolStripMenuItem"
        Me.DemoModeToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.DemoModeToolStripMenuItem.Text = "Demo Mode"
        Me.DemoModeToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(252, 6)
        '
        'VolumeMeasurementAdjustToolStripMenuItem
        '
        Me.VolumeMeasurementAdjustToolStripMenuItem.Enabled = False
        Me.VolumeMeasurementAdjustToolStripMenuItem.Name = "VolumeMeasurementAdjustToolStripMenuItem"
        Me.VolumeMeasurementAdjustToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.VolumeMeasurementAdjustToolStripMenuItem.Text = "Volume Measurement Adjust"
        '
        'FaceVelocityMeasurementAdjustToolStripMenuItem
        '
        Me.FaceVelocityMeasurementAdjustToolStripMenuItem.Enabled = False
        Me.FaceVelocityMeasurementAdjustToolStripMenuItem.Name = "FaceVelocityMeasurementAdjustToolStripMenuItem"
        Me.FaceVelocityMeasurementAdjustToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.FaceVelocityMeasurementAdjustToolStripMenuItem.Text = "Face Velocity Measurement Adjust"
        '
        'ActuatorFeedbackCalibrationToolStripMenuItem
        '
        Me.ActuatorFeedbackCalibrationToolStripMenuItem.Enabled = False
        Me.ActuatorFeedbackCalibrationToolStripMenuItem.Name = "ActuatorFeedbackCalibrationToolStripMenuItem"
        Me.ActuatorFeedbackCalibrationToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.ActuatorFeedbackCalibrationToolStripMenuItem.Text = "Actuator Feedback Calibration"
        '
        'DisplayValueFiltersToolStripMenuItem2
        '
        Me.DisplayValueFiltersToolStripMenuItem2.Name = "DisplayValueFiltersToolStripMenuItem2"
        Me.DisplayValueFiltersToolStripMenuItem2.Size = New System.Drawing.Size(216, 22)
        Me.DisplayValueFiltersToolStripMenuItem2.Text = "Adjust Output Filters"
        Me.DisplayValueFiltersToolStripMenuItem2.Visible = False
        '
        'DigitalInputConfigurationToolStripMenuItem1
        '
        Me.DigitalInputConfigurationToolStripMenuItem1.Name = "DigitalInputConfigurationToolStripMenuItem1"
        Me.DigitalInputConfigurationToolStripMenuItem1.Size = New System.Drawing.Size(216, 22)
        Me.DigitalInputConfigurationToolStripMenuItem1.Text = "Digital Input Configuration"
        Me.DigitalInputConfigurationToolStripMenuItem1.Visible = False
        '
        'ToolsToolStripMenuItem2
        '
        Me.ToolsToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AirflowMeasurementToolStripMenuItem1, Me.AirflowUnitsToolStripMenuItem1, Me.BACnetCommunicationsToolStripMenuItem2, Me.HardwareStatusToolStripMenuItem, Me.ToolStripSeparator9, Me.VolumeMeasurementAdjustToolStripMenuItem1, Me.FaceVelocityAdjustToolStripMenuItem1, Me.ActuatorFeedbackCalibrationToolStripMenuItem1, Me.CloseActiveWindowAfterUpdateToolStripMenuItem, Me.ViewDataThroughputIndicatorToolStripMenuItem, Me.SelectCamerasToolStripMenuItem1})
        Me.ToolsToolStripMenuItem2.Name = "ToolsToolStripMenuItem2"
        Me.ToolsToolStripMenuItem2.Size = New System.Drawing.Size(46, 20)
        Me.ToolsToolStripMenuItem2.Text = "Tools"
        '
        'AirflowMeasurementToolStripMenuItem1
        '
        Me.AirflowMeasurementToolStripMenuItem1.Name = "AirflowMeasurementToolStripMenuItem1"
        Me.AirflowMeasurementToolStripMenuItem1.Size = New System.Drawing.Size(256, 22)
        Me.AirflowMeasurementToolStripMenuItem1.Text = "Airflow Measurement"
        '
        'AirflowUnitsToolStripMenuItem1
        '
        Me.AirflowUnitsToolStripMenuItem1.Name = "AirflowUnitsToolStripMenuItem1"
        Me.AirflowUnitsToolStripMenuItem1.Size = New System.Drawing.Size(256, 22)
        Me.AirflowUnitsToolStripMenuItem1.Text = "Airflow Units"
        '
        'BACnetCommunicationsToolStripMenuItem2
        '
        Me.BACnetCommunicationsToolStripMenuItem2.Name = "BACnetCommunicationsToolStripMenuItem2"
        Me.BACnetCommunicationsToolStripMenuItem2.Size = New System.Drawing.Size(256, 22)
        Me.BACnetCommunicationsToolStripMenuItem2.Text = "BACnet Communications"
        '
        'HardwareStatusToolStripMenuItem
        '
        Me.HardwareStatusToolStripMenuItem.Name = "HardwareStatusToolStripMenuItem"
        Me.HardwareStatusToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.HardwareStatusToolStripMenuItem.Text = "Hardware Status"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(253, 6)
        '
        'VolumeMeasurementAdjustToolStripMenuItem1
        '
        Me.VolumeMeasurementAdjustToolStripMenuItem1.Name = "VolumeMeasurementAdjustToolStripMenuItem1"
        Me.VolumeMeasurementAdjustToolStripMenuItem1.Size = New System.Drawing.Size(256, 22)
        Me.VolumeMeasurementAdjustToolStripMenuItem1.Text = "Volume Measurement Adjust"
        '
        'FaceVelocityAdjustToolStripMenuItem1
        '
        Me.FaceVelocityAdjustToolStripMenuItem1.Name = "FaceVelocityAdjustToolStripMenuItem1"
        Me.FaceVelocityAdjustToolStripMenuItem1.Size = New System.Drawing.Size(256, 22)
        Me.FaceVelocityAdjustToolStripMenuItem1.Text = "Face Velocity Adjust"
        Me.FaceVelocityAdjustToolStripMenuItem1.Visible = False
        '
        'ActuatorFeedbackCalibrationToolStripMenuItem1
        '
        Me.ActuatorFeedbackCalibrationToolStripMenuItem1.Name = "ActuatorFeedbackCalibrationToolStripMenuItem1"
        Me.ActuatorFeedbackCalibrationToolStripMenuItem1.Size = New System.Drawing.Size(256, 22)
        Me.ActuatorFeedbackCalibrationToolStripMenuItem1.Text = "Actuator Feedback Calibration"
        '
        'CloseActiveWindowAfterUpdateToolStripMenuItem
        '
        Me.CloseActiveWindowAfterUpdateToolStripMenuItem.CheckOnClick = True
        Me.CloseActiveWindowAfterUpdateToolStripMenuItem.Name = "CloseActiveWindowAfterUpdateToolStripMenuItem"
        Me.CloseActiveWindowAfterUpdateToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.CloseActiveWindowAfterUpdateToolStripMenuItem.Text = "Close Active Window After Update"
        '
        'ViewDataThroughputIndicatorToolStripMenuItem
        '
        Me.ViewDataThroughputIndicatorToolStripMenuItem.CheckOnClick = True
        Me.ViewDataThroughputIndicatorToolStripMenuItem.Name = "ViewDataThroughputIndicatorToolStripMenuItem"
        Me.ViewDataThroughputIndicatorToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.ViewDataThroughputIndicatorToolStripMenuItem.Text = "View Data Throughput Indicator"
        '
        'SelectCamerasToolStripMenuItem1
        '
        Me.SelectCamerasToolStripMenuItem1.Name = "SelectCamerasToolStripMenuItem1"
        Me.SelectCamerasToolStripMenuItem1.Size = New System.Drawing.Size(256, 22)
        Me.SelectCamerasToolStripMenuItem1.Text = "Select Cameras"
        '
        'AccuNetToolStripMenuItem
        '
        Me.AccuNetToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeviceConfigurationListToolStripMenuItem, Me.ExistingNetworkConfigurationFileToolStripMenuItem, Me.GenerateNewNetworkConfigurationFileToolStripMenuItem, Me.ResetDeviceConfigurationToolStripMenuItem})
        Me.AccuNetToolStripMenuItem.Name = "AccuNetToolStripMenuItem"
        Me.AccuNetToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.AccuNetToolStripMenuItem.Text = "AccuNet"
        '
        'DeviceConfigurationListToolStripMenuItem
        '
        Me.DeviceConfigurationListToolStripMenuItem.Name = "DeviceConfigurationListToolStripMenuItem"
        Me.DeviceConfigurationListToolStripMenuItem.Size = New System.Drawing.Size(294, 22)
        Me.DeviceConfigurationListToolStripMenuItem.Text = "Device Configuration"
        '
        'ExistingNetworkConfigurationFileToolStripMenuItem
        '
        Me.ExistingNetworkConfigurationFileToolStripMenuItem.Name = "ExistingNetworkConfigurationFileToolStripMenuItem"
        Me.ExistingNetworkConfigurationFileToolStripMenuItem.Size = New System.Drawing.Size(294, 22)
        Me.ExistingNetworkConfigurationFileToolStripMenuItem.Text = "Existing Network Configuration File"
        '
        'GenerateNewNetworkConfigurationFileToolStripMenuItem
        '
        Me.GenerateNewNetworkConfigurationFileToolStripMenuItem.Name = "GenerateNewNetworkConfigurationFileToolStripMenuItem"
        Me.GenerateNewNetworkConfigurationFileToolStripMenuItem.Size = New System.Drawing.Size(294, 22)
        Me.GenerateNewNetworkConfigurationFileToolStripMenuItem.Text = "Generate New Network Configuration File"
        '
        'ResetDeviceConfigurationToolStripMenuItem
        '
        Me.ResetDeviceConfigurationToolStripMenuItem.Name = "ResetDeviceConfigurationToolStripMenuItem"
        Me.ResetDeviceConfigurationToolStripMenuItem.Size = New System.Drawing.Size(294, 22)
        Me.ResetDeviceConfigurationToolStripMenuItem.Text = "Reset Device Configuration"
        '
        'AboutToolStripMenuItem2
        '
        Me.AboutToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator10, Me.AboutToolStripMenuItem3, Me.ToolStripSeparator11, Me.ViewCamerasToolStripMenuItem, Me.ResetCameraSettingsToolStripMenuItem})
        Me.AboutToolStripMenuItem2.Name = "AboutToolStripMenuItem2"
        Me.AboutToolStripMenuItem2.Size = New System.Drawing.Size(44, 20)
        Me.AboutToolStripMenuItem2.Text = "Help"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(200, 6)
        '
        'AboutToolStripMenuItem3
        '
        Me.AboutToolStripMenuItem3.Name = "AboutToolStripMenuItem3"
        Me.AboutToolStripMenuItem3.Size = New System.Drawing.Size(203, 22)
        Me.AboutToolStripMenuItem3.Text = "About AccuValve Insight"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(200, 6)
        '
        'ViewCamerasToolStripMenuItem
        '
        Me.ViewCamerasToolStripMenuItem.Name = "ViewCamerasToolStripMenuItem"
        Me.ViewCamerasToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.ViewCamerasToolStripMenuItem.Text = "View Cameras"
        '
        'ResetCameraSettingsToolStripMenuItem
        '
        Me.ResetCameraSettingsToolStripMenuItem.Name = "ResetCameraSettingsToolStripMenuItem"
        Me.ResetCameraSettingsToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.ResetCameraSettingsToolStripMenuItem.Text = "Reset Camera Settings"
        '
        'tsbComStatus2
        '
        Me.tsbComStatus2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbComStatus2.AutoSize = False
        Me.tsbComStatus2.BackColor = System.Drawing.Color.Red
        Me.tsbComStatus2.Enabled = False
        Me.tsbComStatus2.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.tsbComStatus2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tsbComStatus2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbComStatus2.Margin = New System.Windows.Forms.Padding(0, 3, 10, 0)
        Me.tsbComStatus2.Name = "tsbComStatus2"
        Me.tsbComStatus2.Size = New System.Drawing.Size(50, 15)
        Me.tsbComStatus2.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.tsbComStatus2.ToolTipText = "Communications active when flashing."
        '
        'btnBTSignal
        '
        Me.btnBTSignal.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnBTSignal.AutoSize = False
        Me.btnBTSignal.BackColor = System.Drawing.Color.Red
        Me.btnBTSignal.Enabled = False
        Me.btnBTSignal.Font = New System.Drawing.Font("Segoe UI", 7.0!)
        Me.btnBTSignal.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBTSignal.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnBTSignal.Margin = New System.Windows.Forms.Padding(0, 3, 10, 0)
        Me.btnBTSignal.Name = "btnBTSignal"
        Me.btnBTSignal.Size = New System.Drawing.Size(49, 17)
        Me.btnBTSignal.Text = "BT Signal"
        Me.btnBTSignal.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.btnBTSignal.ToolTipText = "Green = Good Signal Strength" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Amber = Poor Signal Strength" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Red = No connection" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'tslAvcAddress2
        '
        Me.tslAvcAddress2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tslAvcAddress2.AutoSize = False
        Me.tslAvcAddress2.BackColor = System.Drawing.SystemColors.Control
        Me.tslAvcAddress2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tslAvcAddress2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tslAvcAddress2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.tslAvcAddress2.ForeColor = System.Drawing.Color.Black
        Me.tslAvcAddress2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tslAvcAddress2.Name = "tslAvcAddress2"
        Me.tslAvcAddress2.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.tslAvcAddress2.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.tslAvcAddress2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tslAvcAddress2.Size = New System.Drawing.Size(600, 17)
        Me.tslAvcAddress2.Text = "  | MAC: ( DEC= 00,  HEX= 00)  |  SN: 1234  |  Room 101 Supply Air |"
        Me.tslAvcAddress2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tslAvcAddress2.ToolTipText = "AVC MAC Address"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'tmrSecondaryFormClosing
        '
        Me.tmrSecondaryFormClosing.Interval = 50
        '
        'tmrSignalStrength
        '
        Me.tmrSignalStrength.Interval = 500
        '
        'RecalGauges
        '
        Me.RecalGauges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RecalGauges.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RecalGauges.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecalGauges.ContextMenuStrip = Me.ClosedGaugeSelection
        Me.RecalGauges.Image = My.Resources.Resources.Recal_Gauges
        Me.RecalGauges.Location = New System.Drawing.Point(973, 642)
        Me.RecalGauges.Name = "RecalGauges"
        Me.RecalGauges.Size = New System.Drawing.Size(44, 40)
        Me.RecalGauges.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RecalGauges.TabIndex = 108
        Me.RecalGauges.TabStop = False
        Me.RecalGauges.Visible = False
        '
        'frmAVC_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1086, 710)
        Me.Controls.Add(Me.pbCam2)
        Me.Controls.Add(Me.pbCam1)
        Me.Controls.Add(Me.ToolStripMain)
        Me.Controls.Add(Me.MainMenuBar)
        Me.Controls.Add(Me.PanelAirVelocity)
        Me.Controls.Add(Me.PanelAnalogOut2)
        Me.Controls.Add(Me.PanelAnalogOut1)
        Me.Controls.Add(Me.PanelControlOutput)
        Me.Controls.Add(Me.PanelAirflowOutput)
        Me.Controls.Add(Me.PanelAirflowSetpoint)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.pnlFvSashPos)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PanelValvePosition)
        Me.Controls.Add(Me.RecalGauges)
        Me.Controls.Add(Me.PanelAirflowVolume)
        Me.Controls.Add(Me.PanelAlarmControl)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MainMenuBar
        Me.MaximizeBox = False
        Me.Name = "frmAVC_Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AccuValve Insight"
        CType(Me.GaugeControlSetpoint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsMainGaugeColors.ResumeLayout(False)
        CType(Me.Graph1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.switchAlarm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAlarmControl.ResumeLayout(False)
        Me.PanelAlarmControl.PerformLayout()
        Me.pnlFumehoodAlarms.ResumeLayout(False)
        Me.pnlFumehoodAlarms.PerformLayout()
        Me.pnlSashModeAlarmsActive.ResumeLayout(False)
        Me.pnlSashModeAlarmsActive.PerformLayout()
        CType(Me.pbVelAlarmRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSashAlarmRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSashAlarmGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSashAlarmBlack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbVelAlarmBlack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbVelAlarmGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbVolAlarmRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbVolAlarmGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbVolAlarmBlack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSetpointModeAlarms.ResumeLayout(False)
        CType(Me.pbCfmLEDred, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCfmLEDgreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbDevLEDred, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbDevLEDblack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCfmLEDblack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbDevLEDgreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbAlarmRelayStateCo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbAlarmRelayStateOc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.PanelAirflowSetpoint.ResumeLayout(False)
        Me.PanelAirflowSetpoint.PerformLayout()
        CType(Me.GaugeValvePosition, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelValvePosition.ResumeLayout(False)
        Me.PanelValvePosition.PerformLayout()
        CType(Me.CloseValvePositionGauge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAirflowVolume.ResumeLayout(False)
        Me.PanelAirflowVolume.PerformLayout()
        CType(Me.pbMainGaugeLabel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbDIIndicators.ResumeLayout(False)
        Me.gbDIIndicators.PerformLayout()
        CType(Me.nimAirflow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.PanelAirflowOutput.ResumeLayout(False)
        Me.PanelAirflowOutput.PerformLayout()
        CType(Me.CloseAirflowOutputGauge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GaugeAirflowOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControlOutput.ResumeLayout(False)
        Me.PanelControlOutput.PerformLayout()
        CType(Me.GaugeControlOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStripMain.ResumeLayout(False)
        Me.ToolStripMain.PerformLayout()
        CType(Me.pbCam1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pbCam1ContextMenu.ResumeLayout(False)
        CType(Me.pbCam2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pbCam2ContextMenu.ResumeLayout(False)
        Me.pnlFvSashPos.ResumeLayout(False)
        Me.pnlFvSashPos.PerformLayout()
        Me.PanelAnalogOut1.ResumeLayout(False)
        CType(Me.GaugeAnalogOut1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsAnalogOut1Gauge.ResumeLayout(False)
        Me.PanelAnalogOut2.ResumeLayout(False)
        CType(Me.GaugeAnalogOut2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsAnalogOut2Gauge.ResumeLayout(False)
        Me.PanelAirVelocity.ResumeLayout(False)
        Me.PanelAirVelocity.PerformLayout()
        CType(Me.GaugeAirVelocity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsVelocityGauge.ResumeLayout(False)
        Me.MainMenuBar.ResumeLayout(False)
        Me.MainMenuBar.PerformLayout()
        CType(Me.RecalGauges, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
