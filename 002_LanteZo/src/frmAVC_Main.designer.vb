Partial Class frmAVC_Main
	Inherits System.Windows.Forms.Form

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.lblControlSetpoint = New System.Windows.Forms.Label
		Me.GaugeControlSetpoint = New NationalInstruments.UI.WindowsForms.Gauge()
		Me.lblValvePosition = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.lblMeasurement = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.cmsMainGaugeColors = New System.Windows.Forms.ContextMenuStrip(Me.components)
		Me.CFMAlarmBandColor = New System.Windows.Forms.ToolStripMenuItem
		Me.CFMAlarmBandColorSelect = New System.Windows.Forms.ToolStripMenuItem
		Me.CFMAlarmBandColorDefault = New System.Windows.Forms.ToolStripMenuItem
		Me.SetpointDeviationAlarmBandColor = New System.Windows.Forms.ToolStripMenuItem
		Me.SetpointDeviationBandColorSelect = New System.Windows.Forms.ToolStripMenuItem
		Me.SetpointDeviationBandColorDefault = New System.Windows.Forms.ToolStripMenuItem
		Me.SetpointMarkerColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.SetpointMarkerBandColorSelect = New System.Windows.Forms.ToolStripMenuItem
		Me.SetpointMarkerBandColorDefault = New System.Windows.Forms.ToolStripMenuItem
		Me.DefaultBandColorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.OverRangeColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.NeedleColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.SelectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.DefaultToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.DigitalFlowColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.SelectToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
		Me.DefaultToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
		Me.Graph1 = New NationalInstruments.UI.WindowsForms.WaveformGraph()
		Me.WaveformPlot1 = New NationalInstruments.UI.WaveformPlot()
		Me.XAxis1 = New NationalInstruments.UI.XAxis()
		Me.YAxis1 = New NationalInstruments.UI.YAxis()
		Me.WaveformPlot2 = New NationalInstruments.UI.WaveformPlot()
		Me.tmrUpdateData = New System.Windows.Forms.Timer(Me.components)
		Me.Label4 = New System.Windows.Forms.Label
		Me.lblCfmAlarmStatus = New System.Windows.Forms.Label
		Me.switchAlarm = New NationalInstruments.UI.WindowsForms.Switch()
		Me.lblAlarmSelect = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.lblSetpointInput = New System.Windows.Forms.Label
		Me.lblSetpoint = New System.Windows.Forms.Label
		Me.lblError = New System.Windows.Forms.Label
		Me.lblCtrlOutput = New System.Windows.Forms.Label
		Me.lblMeasured = New System.Windows.Forms.Label
		Me.txtSetpointOffset = New System.Windows.Forms.TextBox
		Me.txtControlDeadband = New System.Windows.Forms.TextBox
		Me.txtPidP = New System.Windows.Forms.TextBox
		Me.txtPidI = New System.Windows.Forms.TextBox
		Me.txtUpperLimit = New System.Windows.Forms.TextBox
		Me.txtLowerLimit = New System.Windows.Forms.TextBox
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.lblDtuneActiveP = New System.Windows.Forms.Label
		Me.lblDtuneActiveI = New System.Windows.Forms.Label
		Me.lblDtuneActive = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.txtPidD = New System.Windows.Forms.TextBox
		Me.lblPriorityLevelRelinquished = New System.Windows.Forms.Label
		Me.btnDisplayDtune = New System.Windows.Forms.Button
		Me.PictureBox1 = New System.Windows.Forms.PictureBox
		Me.PanelAlarmControl = New System.Windows.Forms.Panel
		Me.pnlFumehoodAlarms = New System.Windows.Forms.Panel
		Me.pnlSashModeAlarmsActive = New System.Windows.Forms.Panel
		Me.pbVelAlarmRed = New System.Windows.Forms.PictureBox
		Me.pbSashAlarmRed = New System.Windows.Forms.PictureBox
		Me.lblSashAlarmCondition = New System.Windows.Forms.Label
		Me.pbSashAlarmGreen = New System.Windows.Forms.PictureBox
		Me.lblFVAlarmCondition = New System.Windows.Forms.Label
		Me.pbSashAlarmBlack = New System.Windows.Forms.PictureBox
		Me.pbVelAlarmBlack = New System.Windows.Forms.PictureBox
		Me.pbVelAlarmGreen = New System.Windows.Forms.PictureBox
		Me.pbVolAlarmRed = New System.Windows.Forms.PictureBox
		Me.pbVolAlarmGreen = New System.Windows.Forms.PictureBox
		Me.pbVolAlarmBlack = New System.Windows.Forms.PictureBox
		Me.lblCfmAlarmCondition = New System.Windows.Forms.Label
		Me.pnlSetpointModeAlarms = New System.Windows.Forms.Panel
		Me.Label19 = New System.Windows.Forms.Label
		Me.Label20 = New System.Windows.Forms.Label
		Me.pbCfmLEDred = New System.Windows.Forms.PictureBox
		Me.lblDevAlarmStatus = New System.Windows.Forms.Label
		Me.pbCfmLEDgreen = New System.Windows.Forms.PictureBox
		Me.pbDevLEDred = New System.Windows.Forms.PictureBox
		Me.pbDevLEDblack = New System.Windows.Forms.PictureBox
		Me.pbCfmLEDblack = New System.Windows.Forms.PictureBox
		Me.pbDevLEDgreen = New System.Windows.Forms.PictureBox
		Me.cmdConfigAlarms = New System.Windows.Forms.Button
		Me.pbAlarmRelayStateCo = New System.Windows.Forms.PictureBox
		Me.pbAlarmRelayStateOc = New System.Windows.Forms.PictureBox
		Me.Panel2 = New System.Windows.Forms.Panel
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.PanelAirflowSetpoint = New System.Windows.Forms.Panel
		Me.Label6 = New System.Windows.Forms.Label
		Me.lblSetpointSource = New System.Windows.Forms.Label
		Me.cmdAirflowSetpointSource = New System.Windows.Forms.Button
		Me.GaugeValvePosition = New NationalInstruments.UI.WindowsForms.Gauge()
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.PanelValvePosition = New System.Windows.Forms.Panel
		Me.CloseValvePositionGauge = New System.Windows.Forms.PictureBox
		Me.PanelAirflowVolume = New System.Windows.Forms.Panel
		Me.pbMainGaugeLabel = New System.Windows.Forms.PictureBox
		Me.lblResetCounters = New System.Windows.Forms.Label
		Me.DEBUGGINGACTUALDROPS = New System.Windows.Forms.Label
		Me.lblActualDrops = New System.Windows.Forms.Label
		Me.DEBUGGINGREPORTEDDROPS = New System.Windows.Forms.Label
		Me.lblReportedDrops = New System.Windows.Forms.Label
		Me.DEBUGGINGDROPOFFLABEL4 = New System.Windows.Forms.Label
		Me.DEBUGGINGDROPOFFLABEL2 = New System.Windows.Forms.Label
		Me.DEBUGGINGDROPOFFLABEL3 = New System.Windows.Forms.Label
		Me.DEBUGGINGDROPOFFLABEL1 = New System.Windows.Forms.Label
		Me.gbDIIndicators = New System.Windows.Forms.GroupBox
		Me.lblDI1OnOff = New System.Windows.Forms.Label
		Me.lblDI0OnOff = New System.Windows.Forms.Label
		Me.lblDI1Indicator = New System.Windows.Forms.Label
		Me.lblDI0Indicator = New System.Windows.Forms.Label
		Me.lblDemoMode = New System.Windows.Forms.Label
		Me.lblHibernateModeActiveWarning = New System.Windows.Forms.Label
		Me.lblMandatory = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.lblDebugModeActive = New System.Windows.Forms.Label
		Me.chkUseCfmAvg = New System.Windows.Forms.CheckBox
		Me.lblCfmAvgNotActive = New System.Windows.Forms.Label
		Me.lblDisplaySetpoint = New System.Windows.Forms.Label
		Me.nimAirflow = New NationalInstruments.UI.WindowsForms.Meter()
		Me.Panel11 = New System.Windows.Forms.Panel
		Me.lblStripChartSeconds = New System.Windows.Forms.Label
		Me.Panel4 = New System.Windows.Forms.Panel
		Me.Label28 = New System.Windows.Forms.Label
		Me.rbStripChartVel = New System.Windows.Forms.RadioButton
		Me.rbStripChartVol = New System.Windows.Forms.RadioButton
		Me.Panel3 = New System.Windows.Forms.Panel
		Me.rbStripChartRun = New System.Windows.Forms.RadioButton
		Me.rbStripChartStop = New System.Windows.Forms.RadioButton
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.chkAutoYaxisScale = New System.Windows.Forms.CheckBox
		Me.lblYaxisScaleMax = New System.Windows.Forms.Label
		Me.lblYaxisScaleMin = New System.Windows.Forms.Label
		Me.PanelAirflowOutput = New System.Windows.Forms.Panel
		Me.Label26 = New System.Windows.Forms.Label
		Me.cmdAirflowOutputConfig = New System.Windows.Forms.Button
		Me.CloseAirflowOutputGauge = New System.Windows.Forms.PictureBox
		Me.lblAirflowOutputMode = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.lblAirflowOutput = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.GaugeAirflowOutput = New NationalInstruments.UI.WindowsForms.Gauge()
		Me.PanelControlOutput = New System.Windows.Forms.Panel
		Me.cmdControlOutputOverride = New System.Windows.Forms.Button
		Me.Label12 = New System.Windows.Forms.Label
		Me.lblControlOutput = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.GaugeControlOutput = New NationalInstruments.UI.WindowsForms.Gauge()
		Me.ToolStripMain = New System.Windows.Forms.ToolStrip
		Me.tsbComStatus = New System.Windows.Forms.ToolStripButton
		Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
		Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
		Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.AirflowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.VolumeControlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.AnalogInputToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.AnalogOutputToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.CFMCalibrationAdjustToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ControllerIdentificationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.SelectFormToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ControllerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.BeepOnPollToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.CommunicatonsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.GaugesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ResetGaugePositionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.SupressMessagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.AirflowToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
		Me.AurflowUnitsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.BACnetCommunicationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.AddressSwitchSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.RunInDemoModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
		Me.CalibrationAdjustToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.VelocityMeasurementAdjToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ActuatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.DisplayValueFiltersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.DigitalInputConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.tscbCommPortSelect = New System.Windows.Forms.ToolStripComboBox
		Me.tsbConnect = New System.Windows.Forms.ToolStripButton
		Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
		Me.tslAvcAddress = New System.Windows.Forms.ToolStripLabel
		Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
		Me.ClosedGaugeSelection = New System.Windows.Forms.ContextMenuStrip(Me.components)
		Me.tmrUpdateStripChart = New System.Windows.Forms.Timer(Me.components)
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.pbCam1 = New System.Windows.Forms.PictureBox
		Me.pbCam1ContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
		Me.Hide1 = New System.Windows.Forms.ToolStripMenuItem
		Me.Hide2 = New System.Windows.Forms.ToolStripMenuItem
		Me.Locksize = New System.Windows.Forms.ToolStripMenuItem
		Me.pbCam2 = New System.Windows.Forms.PictureBox
		Me.pbCam2ContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
		Me.Cam2Hide1 = New System.Windows.Forms.ToolStripMenuItem
		Me.Cam2Hide2 = New System.Windows.Forms.ToolStripMenuItem
		Me.Cam2LockSize = New System.Windows.Forms.ToolStripMenuItem
		Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
		Me.pnlFvSashPos = New System.Windows.Forms.Panel
		Me.lblMeasuredSashPos = New System.Windows.Forms.Label
		Me.lblMeasuredFv = New System.Windows.Forms.Label
		Me.PanelAnalogOut1 = New System.Windows.Forms.Panel
		Me.lblAO1ActiveOutput = New System.Windows.Forms.Label
		Me.txtAnalogOut1Source = New System.Windows.Forms.Label
		Me.Label24 = New System.Windows.Forms.Label
		Me.cmdAnalogOutput1Config = New System.Windows.Forms.Button
		Me.lblAnalogOutput1Mode = New System.Windows.Forms.Label
		Me.Label22 = New System.Windows.Forms.Label
		Me.lblAnalogOut1Value = New System.Windows.Forms.Label
		Me.GaugeAnalogOut1 = New NationalInstruments.UI.WindowsForms.Gauge()
		Me.cmsAnalogOut1Gauge = New System.Windows.Forms.ContextMenuStrip(Me.components)
		Me.ConfigureSourceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.AdjustOutputFiltersToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
		Me.PanelAnalogOut2 = New System.Windows.Forms.Panel
		Me.lblAO2ActiveOutput = New System.Windows.Forms.Label
		Me.txtAnalogOut2Source = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me.cmdAnalogOutput2Config = New System.Windows.Forms.Button
		Me.lblAnalogOutput2Mode = New System.Windows.Forms.Label
		Me.Label23 = New System.Windows.Forms.Label
		Me.lblAnalogOut2Value = New System.Windows.Forms.Label
		Me.GaugeAnalogOut2 = New NationalInstruments.UI.WindowsForms.Gauge()
		Me.cmsAnalogOut2Gauge = New System.Windows.Forms.ContextMenuStrip(Me.components)
		Me.ConfigureSourceToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
		Me.AdjustOutputFiltersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.PanelAirVelocity = New System.Windows.Forms.Panel
		Me.txtFilterPercent = New System.Windows.Forms.TextBox
		Me.lblActVel = New System.Windows.Forms.Label
		Me.lblVelError = New System.Windows.Forms.Label
		Me.lblVelAvgActive = New System.Windows.Forms.Label
		Me.Label27 = New System.Windows.Forms.Label
		Me.lblAvgVel = New System.Windows.Forms.Label
		Me.lblDisplayFVSetpoint = New System.Windows.Forms.Label
		Me.Label25 = New System.Windows.Forms.Label
		Me.GaugeAirVelocity = New NationalInstruments.UI.WindowsForms.Meter()
		Me.cmsVelocityGauge = New System.Windows.Forms.ContextMenuStrip(Me.components)
		Me.ConfigureFumehoodTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.CalibrateSashInputToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ConfigureDigitalInputsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ConfigureControlSetpointsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ConfigurePurgeModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ConfigureAlarmsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.FaceVelocityAdjustToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.tmrPollForActiveData = New System.Windows.Forms.Timer(Me.components)
		Me.MainMenuBar = New System.Windows.Forms.MenuStrip
		Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.LoadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.FromTransmitterFlashMemoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.FromFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.CloneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.FromExistingConfigFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.FromCloneFileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
		Me.RestoreFactoryDefaultsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ToTransmitterFlashMemoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ToFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ToCloneFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.RetrieveGenericConfigurationFilesFromCloudToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
		Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ParametersReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.TestPrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ControllerIDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.UtilitiesMainMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
		Me.AirflowCalibrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.AirflowVolumeControlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.AnalogInputToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
		Me.AnalogOutputToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
		Me.CFMCalibrationAdjustToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
		Me.ControllerIdentificationToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
		Me.SelectWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.SystemUtilitiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
		Me.BeepOnPollToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
		Me.CloseWindowAfterUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.CommunicationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.GaugesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
		Me.ResetGaugesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ShowConflictsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.AirflowMeasurementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.AirflowUnitsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.BACnetCommunicationsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
		Me.AddressSwitchSettingCalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.DemoModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
		Me.VolumeMeasurementAdjustToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.FaceVelocityMeasurementAdjustToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ActuatorFeedbackCalibrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.DisplayValueFiltersToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
		Me.DigitalInputConfigurationToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolsToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
		Me.AirflowMeasurementToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
		Me.AirflowUnitsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
		Me.BACnetCommunicationsToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
		Me.HardwareStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
		Me.VolumeMeasurementAdjustToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
		Me.FaceVelocityAdjustToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
		Me.ActuatorFeedbackCalibrationToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
		Me.CloseActiveWindowAfterUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ViewDataThroughputIndicatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.SelectCamerasToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
		Me.AccuNetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.DeviceConfigurationListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ExistingNetworkConfigurationFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.GenerateNewNetworkConfigurationFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ResetDeviceConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.AboutToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
		Me.AboutToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
		Me.ViewCamerasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ResetCameraSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.tsbComStatus2 = New System.Windows.Forms.ToolStripButton
		Me.btnBTSignal = New System.Windows.Forms.ToolStripButton
		Me.tslAvcAddress2 = New System.Windows.Forms.ToolStripLabel
		Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
		Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
		Me.tmrSecondaryFormClosing = New System.Windows.Forms.Timer(Me.components)
		Me.tmrSignalStrength = New System.Windows.Forms.Timer(Me.components)
		Me.RecalGauges = New System.Windows.Forms.PictureBox
		CType(Me.GaugeControlSetpoint, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.cmsMainGaugeColors.SuspendLayout()
		CType(Me.Graph1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.switchAlarm, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Panel1.SuspendLayout()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.PanelAlarmControl.SuspendLayout()
		Me.pnlFumehoodAlarms.SuspendLayout()
		Me.pnlSashModeAlarmsActive.SuspendLayout()
		CType(Me.pbVelAlarmRed, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbSashAlarmRed, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbSashAlarmGreen, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbSashAlarmBlack, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbVelAlarmBlack, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbVelAlarmGreen, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbVolAlarmRed, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbVolAlarmGreen, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbVolAlarmBlack, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.pnlSetpointModeAlarms.SuspendLayout()
		CType(Me.pbCfmLEDred, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbCfmLEDgreen, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbDevLEDred, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbDevLEDblack, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbCfmLEDblack, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbDevLEDgreen, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbAlarmRelayStateCo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbAlarmRelayStateOc, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Panel2.SuspendLayout()
		Me.PanelAirflowSetpoint.SuspendLayout()
		CType(Me.GaugeValvePosition, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.PanelValvePosition.SuspendLayout()
		CType(Me.CloseValvePositionGauge, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.PanelAirflowVolume.SuspendLayout()
		CType(Me.pbMainGaugeLabel, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.gbDIIndicators.SuspendLayout()
		CType(Me.nimAirflow, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Panel11.SuspendLayout()
		Me.Panel4.SuspendLayout()
		Me.Panel3.SuspendLayout()
		Me.PanelAirflowOutput.SuspendLayout()
		CType(Me.CloseAirflowOutputGauge, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GaugeAirflowOutput, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.PanelControlOutput.SuspendLayout()
		CType(Me.GaugeControlOutput, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ToolStripMain.SuspendLayout()
		CType(Me.pbCam1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.pbCam1ContextMenu.SuspendLayout()
		CType(Me.pbCam2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.pbCam2ContextMenu.SuspendLayout()
		Me.pnlFvSashPos.SuspendLayout()
		Me.PanelAnalogOut1.SuspendLayout()
		CType(Me.GaugeAnalogOut1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.cmsAnalogOut1Gauge.SuspendLayout()
		Me.PanelAnalogOut2.SuspendLayout()
		CType(Me.GaugeAnalogOut2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.cmsAnalogOut2Gauge.SuspendLayout()
		Me.PanelAirVelocity.SuspendLayout()
		CType(Me.GaugeAirVelocity, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.cmsVelocityGauge.SuspendLayout()
		Me.MainMenuBar.SuspendLayout()
		CType(Me.RecalGauges, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'lblControlSetpoint
		'
		Me.lblControlSetpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblControlSetpoint.Location = New System.Drawing.Point(44, 144)
		Me.lblControlSetpoint.Name = "lblControlSetpoint"
		Me.lblControlSetpoint.Size = New System.Drawing.Size(92, 20)
		Me.lblControlSetpoint.TabIndex = 18
		Me.lblControlSetpoint.Text = "370"
		Me.lblControlSetpoint.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'GaugeControlSetpoint
		'
		Me.GaugeControlSetpoint.Cursor = System.Windows.Forms.Cursors.Hand
		Me.GaugeControlSetpoint.DialColor = System.Drawing.Color.White
		Me.GaugeControlSetpoint.GaugeStyle = NationalInstruments.UI.GaugeStyle.SunkenWithThickNeedle
		Me.GaugeControlSetpoint.Location = New System.Drawing.Point(4, 4)
		Me.GaugeControlSetpoint.Name = "GaugeControlSetpoint"
		Me.GaugeControlSetpoint.Range = New NationalInstruments.UI.Range(0.0R, 1000.0R)
		Me.GaugeControlSetpoint.ScaleArc = New NationalInstruments.UI.Arc(200.0!, -220.0!)
		Me.GaugeControlSetpoint.Size = New System.Drawing.Size(164, 164)
		Me.GaugeControlSetpoint.TabIndex = 16
		'
		'lblValvePosition
		'
		Me.lblValvePosition.BackColor = System.Drawing.SystemColors.Control
		Me.lblValvePosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblValvePosition.Location = New System.Drawing.Point(44, 144)
		Me.lblValvePosition.Name = "lblValvePosition"
		Me.lblValvePosition.Size = New System.Drawing.Size(92, 20)
		Me.lblValvePosition.TabIndex = 27
		Me.lblValvePosition.Text = "100"
		Me.lblValvePosition.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label5
		'
		Me.Label5.AutoSize = True
		Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.Color.Blue
		Me.Label5.Location = New System.Drawing.Point(288, 316)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(169, 20)
		Me.Label5.TabIndex = 59
		Me.Label5.Text = "AIRFLOW VOLUME"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblMeasurement
		'
		Me.lblMeasurement.BackColor = System.Drawing.Color.DimGray
		Me.lblMeasurement.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblMeasurement.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMeasurement.ForeColor = System.Drawing.Color.Lime
		Me.lblMeasurement.Location = New System.Drawing.Point(312, 233)
		Me.lblMeasurement.Name = "lblMeasurement"
		Me.lblMeasurement.Size = New System.Drawing.Size(104, 31)
		Me.lblMeasurement.TabIndex = 58
		Me.lblMeasurement.Text = "123456"
		Me.lblMeasurement.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblMeasurement.UseCompatibleTextRendering = True
		Me.lblMeasurement.Visible = False
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.Color.DimGray
		Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.ForeColor = System.Drawing.SystemColors.Control
		Me.Label9.Location = New System.Drawing.Point(328, 284)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(68, 24)
		Me.Label9.TabIndex = 56
		Me.Label9.Text = "CFM"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'cmsMainGaugeColors
		'
		Me.cmsMainGaugeColors.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CFMAlarmBandColor, Me.SetpointDeviationAlarmBandColor, Me.SetpointMarkerColorToolStripMenuItem, Me.DefaultBandColorsToolStripMenuItem, Me.OverRangeColorToolStripMenuItem})
		Me.cmsMainGaugeColors.Name = "cmsMainGaugeColors"
		Me.cmsMainGaugeColors.Size = New System.Drawing.Size(234, 114)
		'
		'CFMAlarmBandColor
		'
		Me.CFMAlarmBandColor.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CFMAlarmBandColorSelect, Me.CFMAlarmBandColorDefault})
		Me.CFMAlarmBandColor.Name = "CFMAlarmBandColor"
		Me.CFMAlarmBandColor.Size = New System.Drawing.Size(233, 22)
		Me.CFMAlarmBandColor.Text = "Alarm Band Color"
		'
		'CFMAlarmBandColorSelect
		'
		Me.CFMAlarmBandColorSelect.Name = "CFMAlarmBandColorSelect"
		Me.CFMAlarmBandColorSelect.Size = New System.Drawing.Size(112, 22)
		Me.CFMAlarmBandColorSelect.Text = "Select"
		'
		'CFMAlarmBandColorDefault
		'
		Me.CFMAlarmBandColorDefault.Name = "CFMAlarmBandColorDefault"
		Me.CFMAlarmBandColorDefault.Size = New System.Drawing.Size(112, 22)
		Me.CFMAlarmBandColorDefault.Text = "Default"
		'
		'SetpointDeviationAlarmBandColor
		'
		Me.SetpointDeviationAlarmBandColor.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetpointDeviationBandColorSelect, Me.SetpointDeviationBandColorDefault})
		Me.SetpointDeviationAlarmBandColor.Name = "SetpointDeviationAlarmBandColor"
		Me.SetpointDeviationAlarmBandColor.Size = New System.Drawing.Size(233, 22)
		Me.SetpointDeviationAlarmBandColor.Text = "Setpoint Deviation Band Color"
		'
		'SetpointDeviationBandColorSelect
		'
		Me.SetpointDeviationBandColorSelect.Name = "SetpointDeviationBandColorSelect"
		Me.SetpointDeviationBandColorSelect.Size = New System.Drawing.Size(112, 22)
		Me.SetpointDeviationBandColorSelect.Text = "Select"
		'
		'SetpointDeviationBandColorDefault
		'
		Me.SetpointDeviationBandColorDefault.Name = "SetpointDeviationBandColorDefault"
		Me.SetpointDeviationBandColorDefault.Size = New System.Drawing.Size(112, 22)
		Me.SetpointDeviationBandColorDefault.Text = "Default"
		'
		'SetpointMarkerColorToolStripMenuItem
		'
		Me.SetpointMarkerColorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetpointMarkerBandColorSelect, Me.SetpointMarkerBandColorDefault})
		Me.SetpointMarkerColorToolStripMenuItem.Name = "SetpointMarkerColorToolStripMenuItem"
		Me.SetpointMarkerColorToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
		Me.SetpointMarkerColorToolStripMenuItem.Text = "Setpoint Marker Band Color"
		'
		'SetpointMarkerBandColorSelect
		'
		Me.SetpointMarkerBandColorSelect.Name = "SetpointMarkerBandColorSelect"
		Me.SetpointMarkerBandColorSelect.Size = New System.Drawing.Size(112, 22)
		Me.SetpointMarkerBandColorSelect.Text = "Select"
		'
		'SetpointMarkerBandColorDefault
		'
		Me.SetpointMarkerBandColorDefault.Name = "SetpointMarkerBandColorDefault"
		Me.SetpointMarkerBandColorDefault.Size = New System.Drawing.Size(112, 22)
		Me.SetpointMarkerBandColorDefault.Text = "Default"
		'
		'DefaultBandColorsToolStripMenuItem
		'
		Me.DefaultBandColorsToolStripMenuItem.Name = "DefaultBandColorsToolStripMenuItem"
		Me.DefaultBandColorsToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
		Me.DefaultBandColorsToolStripMenuItem.Text = "Reset To Default Colors"
		'
		'OverRangeColorToolStripMenuItem
		'
		Me.OverRangeColorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NeedleColorToolStripMenuItem, Me.DigitalFlowColorToolStripMenuItem})
		Me.OverRangeColorToolStripMenuItem.Name = "OverRangeColorToolStripMenuItem"
		Me.OverRangeColorToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
		Me.OverRangeColorToolStripMenuItem.Text = "OverRange Color"
		'
		'NeedleColorToolStripMenuItem
		'
		Me.NeedleColorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectToolStripMenuItem, Me.DefaultToolStripMenuItem})
		Me.NeedleColorToolStripMenuItem.Name = "NeedleColorToolStripMenuItem"
		Me.NeedleColorToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
		Me.NeedleColorToolStripMenuItem.Text = "Gauge Needle Color"
		'
		'SelectToolStripMenuItem
		'
		Me.SelectToolStripMenuItem.Name = "SelectToolStripMenuItem"
		Me.SelectToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
		Me.SelectToolStripMenuItem.Text = "Select"
		'
		'DefaultToolStripMenuItem
		'
		Me.DefaultToolStripMenuItem.Name = "DefaultToolStripMenuItem"
		Me.DefaultToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
		Me.DefaultToolStripMenuItem.Text = "Default"
		'
		'DigitalFlowColorToolStripMenuItem
		'
		Me.DigitalFlowColorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectToolStripMenuItem1, Me.DefaultToolStripMenuItem1})
		Me.DigitalFlowColorToolStripMenuItem.Name = "DigitalFlowColorToolStripMenuItem"
		Me.DigitalFlowColorToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
		Me.DigitalFlowColorToolStripMenuItem.Text = "Digital Indicator Color"
		'
		'SelectToolStripMenuItem1
		'
		Me.SelectToolStripMenuItem1.Name = "SelectToolStripMenuItem1"
		Me.SelectToolStripMenuItem1.Size = New System.Drawing.Size(112, 22)
		Me.SelectToolStripMenuItem1.Text = "Select"
		'
		'DefaultToolStripMenuItem1
		'
		Me.DefaultToolStripMenuItem1.Name = "DefaultToolStripMenuItem1"
		Me.DefaultToolStripMenuItem1.Size = New System.Drawing.Size(112, 22)
		Me.DefaultToolStripMenuItem1.Text = "Default"
		'
		'Graph1
		'
		Me.Graph1.InteractionMode = CType(3, NationalInstruments.UI.GraphInteractionModes)
		Me.Graph1.Location = New System.Drawing.Point(12, 4)
		Me.Graph1.Name = "Graph1"
		Me.Graph1.Plots.AddRange(New NationalInstruments.UI.WaveformPlot() {Me.WaveformPlot1, Me.WaveformPlot2})
		Me.Graph1.Size = New System.Drawing.Size(712, 160)
		Me.Graph1.TabIndex = 62
		Me.Graph1.UseColorGenerator = True
		Me.Graph1.XAxes.AddRange(New NationalInstruments.UI.XAxis() {Me.XAxis1})
		Me.Graph1.YAxes.AddRange(New NationalInstruments.UI.YAxis() {Me.YAxis1})
		'
		'WaveformPlot1
		'
		Me.WaveformPlot1.HistoryCapacity = 310
		Me.WaveformPlot1.LineColor = System.Drawing.Color.Aqua
		Me.WaveformPlot1.LineColorPrecedence = CType(1, NationalInstruments.UI.ColorPrecedence)
		Me.WaveformPlot1.Tag = "Setpoint"
		Me.WaveformPlot1.XAxis = Me.XAxis1
		Me.WaveformPlot1.YAxis = Me.YAxis1
		'
		'XAxis1
		'
		Me.XAxis1.Caption = "Seconds"
		Me.XAxis1.EditRangeNumericFormatMode = NationalInstruments.UI.NumericFormatMode.CreateGenericMode("F0")
		Me.XAxis1.MajorDivisions.LabelFormat = New NationalInstruments.UI.FormatString(CType(0, NationalInstruments.UI.FormatStringMode), "F0")
		Me.XAxis1.Mode = CType(4, NationalInstruments.UI.AxisMode)
		Me.XAxis1.Range = New NationalInstruments.UI.Range(0.0R, 60.0R)
		'
		'YAxis1
		'
		Me.YAxis1.InteractionMode = CType(0, NationalInstruments.UI.ScaleInteractionMode)
		Me.YAxis1.Mode = CType(4, NationalInstruments.UI.AxisMode)
		Me.YAxis1.Range = New NationalInstruments.UI.Range(0.0R, 2000.0R)
		'
		'WaveformPlot2
		'
		Me.WaveformPlot2.HistoryCapacity = 310
		Me.WaveformPlot2.LineColor = System.Drawing.Color.Lime
		Me.WaveformPlot2.LineColorPrecedence = CType(1, NationalInstruments.UI.ColorPrecedence)
		Me.WaveformPlot2.Tag = "CFM"
		Me.WaveformPlot2.XAxis = Me.XAxis1
		Me.WaveformPlot2.YAxis = Me.YAxis1
		'
		'tmrUpdateData
		'
		Me.tmrUpdateData.Interval = 500
		'
		'Label4
		'
		Me.Label4.AutoSize = True
		Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.Color.Blue
		Me.Label4.Location = New System.Drawing.Point(4, 8)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(70, 17)
		Me.Label4.TabIndex = 65
		Me.Label4.Text = "ALARMS"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblCfmAlarmStatus
		'
		Me.lblCfmAlarmStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCfmAlarmStatus.ForeColor = System.Drawing.Color.Black
		Me.lblCfmAlarmStatus.Location = New System.Drawing.Point(2, 53)
		Me.lblCfmAlarmStatus.Name = "lblCfmAlarmStatus"
		Me.lblCfmAlarmStatus.Size = New System.Drawing.Size(52, 16)
		Me.lblCfmAlarmStatus.TabIndex = 66
		Me.lblCfmAlarmStatus.Text = "Norm"
		Me.lblCfmAlarmStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'switchAlarm
		'
		Me.switchAlarm.InteractionMode = CType(2, NationalInstruments.UI.BooleanInteractionMode)
		Me.switchAlarm.Location = New System.Drawing.Point(8, 0)
		Me.switchAlarm.Name = "switchAlarm"
		Me.switchAlarm.Size = New System.Drawing.Size(32, 58)
		Me.switchAlarm.SwitchStyle = NationalInstruments.UI.SwitchStyle.VerticalSlide
		Me.switchAlarm.TabIndex = 68
		'
		'lblAlarmSelect
		'
		Me.lblAlarmSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAlarmSelect.ForeColor = System.Drawing.Color.Blue
		Me.lblAlarmSelect.Location = New System.Drawing.Point(156, 120)
		Me.lblAlarmSelect.Name = "lblAlarmSelect"
		Me.lblAlarmSelect.Size = New System.Drawing.Size(64, 16)
		Me.lblAlarmSelect.TabIndex = 69
		Me.lblAlarmSelect.Text = "Disabled"
		Me.lblAlarmSelect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.Color.White
		Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.Location = New System.Drawing.Point(44, 116)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(92, 17)
		Me.Label7.TabIndex = 70
		Me.Label7.Text = "CFM"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSetpointInput
		'
		Me.lblSetpointInput.BackColor = System.Drawing.Color.LightGray
		Me.lblSetpointInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblSetpointInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSetpointInput.Location = New System.Drawing.Point(11, 73)
		Me.lblSetpointInput.Name = "lblSetpointInput"
		Me.lblSetpointInput.Size = New System.Drawing.Size(66, 23)
		Me.lblSetpointInput.TabIndex = 0
		Me.lblSetpointInput.Text = "000000"
		Me.lblSetpointInput.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSetpoint
		'
		Me.lblSetpoint.BackColor = System.Drawing.Color.LightGray
		Me.lblSetpoint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblSetpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSetpoint.Location = New System.Drawing.Point(157, 73)
		Me.lblSetpoint.Name = "lblSetpoint"
		Me.lblSetpoint.Size = New System.Drawing.Size(66, 23)
		Me.lblSetpoint.TabIndex = 0
		Me.lblSetpoint.Text = "000000"
		Me.lblSetpoint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblError
		'
		Me.lblError.BackColor = System.Drawing.Color.LightGray
		Me.lblError.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblError.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblError.Location = New System.Drawing.Point(303, 73)
		Me.lblError.Name = "lblError"
		Me.lblError.Size = New System.Drawing.Size(66, 23)
		Me.lblError.TabIndex = 0
		Me.lblError.Text = "000000"
		Me.lblError.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblCtrlOutput
		'
		Me.lblCtrlOutput.BackColor = System.Drawing.Color.LightGray
		Me.lblCtrlOutput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblCtrlOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCtrlOutput.Location = New System.Drawing.Point(652, 73)
		Me.lblCtrlOutput.Name = "lblCtrlOutput"
		Me.lblCtrlOutput.Size = New System.Drawing.Size(66, 23)
		Me.lblCtrlOutput.TabIndex = 0
		Me.lblCtrlOutput.Text = "000000"
		Me.lblCtrlOutput.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblMeasured
		'
		Me.lblMeasured.BackColor = System.Drawing.Color.LightGray
		Me.lblMeasured.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblMeasured.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMeasured.Location = New System.Drawing.Point(157, 124)
		Me.lblMeasured.Name = "lblMeasured"
		Me.lblMeasured.Size = New System.Drawing.Size(66, 23)
		Me.lblMeasured.TabIndex = 0
		Me.lblMeasured.Text = "000000"
		Me.lblMeasured.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'txtSetpointOffset
		'
		Me.txtSetpointOffset.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtSetpointOffset.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtSetpointOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSetpointOffset.Location = New System.Drawing.Point(11, 124)
		Me.txtSetpointOffset.Name = "txtSetpointOffset"
		Me.txtSetpointOffset.ReadOnly = True
		Me.txtSetpointOffset.Size = New System.Drawing.Size(68, 23)
		Me.txtSetpointOffset.TabIndex = 1
		Me.txtSetpointOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtControlDeadband
		'
		Me.txtControlDeadband.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtControlDeadband.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtControlDeadband.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtControlDeadband.Location = New System.Drawing.Point(155, 22)
		Me.txtControlDeadband.Name = "txtControlDeadband"
		Me.txtControlDeadband.ReadOnly = True
		Me.txtControlDeadband.Size = New System.Drawing.Size(68, 23)
		Me.txtControlDeadband.TabIndex = 2
		Me.txtControlDeadband.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtPidP
		'
		Me.txtPidP.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtPidP.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtPidP.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtPidP.Location = New System.Drawing.Point(398, 21)
		Me.txtPidP.Name = "txtPidP"
		Me.txtPidP.ReadOnly = True
		Me.txtPidP.Size = New System.Drawing.Size(68, 23)
		Me.txtPidP.TabIndex = 3
		Me.txtPidP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtPidI
		'
		Me.txtPidI.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtPidI.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtPidI.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtPidI.Location = New System.Drawing.Point(398, 72)
		Me.txtPidI.Name = "txtPidI"
		Me.txtPidI.ReadOnly = True
		Me.txtPidI.Size = New System.Drawing.Size(68, 23)
		Me.txtPidI.TabIndex = 4
		Me.txtPidI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtUpperLimit
		'
		Me.txtUpperLimit.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtUpperLimit.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtUpperLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtUpperLimit.Location = New System.Drawing.Point(547, 52)
		Me.txtUpperLimit.Name = "txtUpperLimit"
		Me.txtUpperLimit.ReadOnly = True
		Me.txtUpperLimit.Size = New System.Drawing.Size(68, 23)
		Me.txtUpperLimit.TabIndex = 5
		Me.txtUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtLowerLimit
		'
		Me.txtLowerLimit.BackColor = System.Drawing.Color.WhiteSmoke
		Me.txtLowerLimit.Cursor = System.Windows.Forms.Cursors.Hand
		Me.txtLowerLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLowerLimit.Location = New System.Drawing.Point(547, 81)
		Me.txtLowerLimit.Name = "txtLowerLimit"
		Me.txtLowerLimit.ReadOnly = True
		Me.txtLowerLimit.Size = New System.Drawing.Size(68, 23)
		Me.txtLowerLimit.TabIndex = 6
		Me.txtLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Panel1
		'
		Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel1.Controls.Add(Me.lblDtuneActiveP)
		Me.Panel1.Controls.Add(Me.lblDtuneActiveI)
		Me.Panel1.Controls.Add(Me.lblDtuneActive)
		Me.Panel1.Controls.Add(Me.Label10)
		Me.Panel1.Controls.Add(Me.txtPidD)
		Me.Panel1.Controls.Add(Me.txtLowerLimit)
		Me.Panel1.Controls.Add(Me.lblPriorityLevelRelinquished)
		Me.Panel1.Controls.Add(Me.lblSetpointInput)
		Me.Panel1.Controls.Add(Me.txtUpperLimit)
		Me.Panel1.Controls.Add(Me.btnDisplayDtune)
		Me.Panel1.Controls.Add(Me.lblSetpoint)
		Me.Panel1.Controls.Add(Me.txtPidI)
		Me.Panel1.Controls.Add(Me.lblError)
		Me.Panel1.Controls.Add(Me.txtPidP)
		Me.Panel1.Controls.Add(Me.txtControlDeadband)
		Me.Panel1.Controls.Add(Me.lblCtrlOutput)
		Me.Panel1.Controls.Add(Me.txtSetpointOffset)
		Me.Panel1.Controls.Add(Me.lblMeasured)
		Me.Panel1.Controls.Add(Me.PictureBox1)
		Me.Panel1.Location = New System.Drawing.Point(0, 543)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(732, 164)
		Me.Panel1.TabIndex = 87
		'
		'lblDtuneActiveP
		'
		Me.lblDtuneActiveP.AutoSize = True
		Me.lblDtuneActiveP.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.lblDtuneActiveP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDtuneActiveP.ForeColor = System.Drawing.Color.DarkBlue
		Me.lblDtuneActiveP.Location = New System.Drawing.Point(404, 44)
		Me.lblDtuneActiveP.Name = "lblDtuneActiveP"
		Me.lblDtuneActiveP.Size = New System.Drawing.Size(55, 13)
		Me.lblDtuneActiveP.TabIndex = 119
		Me.lblDtuneActiveP.Text = "Dynamic"
		Me.lblDtuneActiveP.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.ToolTip1.SetToolTip(Me.lblDtuneActiveP, "Dynamic Tuning Active")
		Me.lblDtuneActiveP.Visible = False
		'
		'lblDtuneActiveI
		'
		Me.lblDtuneActiveI.AutoSize = True
		Me.lblDtuneActiveI.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.lblDtuneActiveI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDtuneActiveI.ForeColor = System.Drawing.Color.DarkBlue
		Me.lblDtuneActiveI.Location = New System.Drawing.Point(404, 96)
		Me.lblDtuneActiveI.Name = "lblDtuneActiveI"
		Me.lblDtuneActiveI.Size = New System.Drawing.Size(55, 13)
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
	End Sub
End Class
