Partial Class frmAVC_Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UtilitiesMainMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AirflowCalibrationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AirflowVolumeControlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnalogInputToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnalogOutputToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CFMCalibrationAdjustToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ControllerIdentificationToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SystemUtilitiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeepOnPollToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CommunicationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GaugesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ResetGaugesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowConflictsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AirflowMeasurementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AirflowUnitsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BACnetCommunicationsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddressSwitchSettingCalculatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DemoModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VolumeMeasurementAdjustToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FaceVelocityMeasurementAdjustToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActuatorFeedbackCalibrationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisplayValueFiltersToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DigitalInputConfigurationToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbComStatus2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tslAvcAddress2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents AccuNetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeviceConfigurationListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExistingNetworkConfigurationFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GenerateNewNetworkConfigurationFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetDeviceConfigurationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents CloseWindowAfterUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmrSecondaryFormClosing As System.Windows.Forms.Timer
End Class
