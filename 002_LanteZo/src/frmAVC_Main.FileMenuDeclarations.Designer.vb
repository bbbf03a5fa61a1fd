Partial Class frmAVC_Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents LoadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FromTransmitterFlashMemoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FromFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RestoreFactoryDefaultsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToTransmitterFlashMemoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ParametersReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ControllerIDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AirflowMeasurementToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AirflowUnitsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BACnetCommunicationsToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VolumeMeasurementAdjustToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FaceVelocityAdjustToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActuatorFeedbackCalibrationToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnBTSignal As System.Windows.Forms.ToolStripButton
    Friend WithEvents tmrSignalStrength As System.Windows.Forms.Timer
    Friend WithEvents CloseActiveWindowAfterUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RetrieveGenericConfigurationFilesFromCloudToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HardwareStatusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewDataThroughputIndicatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents gbDIIndicators As System.Windows.Forms.GroupBox
    Friend WithEvents lblDI1Indicator As System.Windows.Forms.Label
    Friend WithEvents lblDI0Indicator As System.Windows.Forms.Label
    Friend WithEvents lblDI1OnOff As System.Windows.Forms.Label
    Friend WithEvents lblDI0OnOff As System.Windows.Forms.Label
    Friend WithEvents lblResetCounters As System.Windows.Forms.Label
    Friend WithEvents DEBUGGINGACTUALDROPS As System.Windows.Forms.Label
    Friend WithEvents lblActualDrops As System.Windows.Forms.Label
    Friend WithEvents DEBUGGINGREPORTEDDROPS As System.Windows.Forms.Label
    Friend WithEvents lblReportedDrops As System.Windows.Forms.Label
    Friend WithEvents DEBUGGINGDROPOFFLABEL4 As System.Windows.Forms.Label
    Friend WithEvents DEBUGGINGDROPOFFLABEL2 As System.Windows.Forms.Label
    Friend WithEvents DEBUGGINGDROPOFFLABEL3 As System.Windows.Forms.Label
    Friend WithEvents DEBUGGINGDROPOFFLABEL1 As System.Windows.Forms.Label
    Friend WithEvents nimAirflow As NationalInstruments.UI.WindowsForms.Meter
    Friend WithEvents pbMainGaugeLabel As System.Windows.Forms.PictureBox
End Class
