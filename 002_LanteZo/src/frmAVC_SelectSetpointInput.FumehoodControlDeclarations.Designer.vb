Partial Class frmAVC_SelectSetpointInput
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtvav0123_Cfg_fvAlarm_outdelay As System.Windows.Forms.TextBox
    Friend WithEvents txtvav0123_Cfg_fvAlarm_indelay As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav3_Cfg_cfmDevalarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_Cfg_cfmDevalarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav1_Cfg_cfmDevalarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav0_Cfg_cfmDevalarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav3_Cfg_fvdevAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_Cfg_fvdevAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav1_Cfg_fvdevAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav0_Cfg_fvdevAlarm_lower_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav0_Cfg_cfmDevalarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav3_Cfg_sashpositionalarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav2_Cfg_sashpositionalarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav1_Cfg_sashpositionalarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents txt_vav0_Cfg_sashpositionalarm_upper_limit As System.Windows.Forms.TextBox
    Friend WithEvents gbSetpointsAlarms As System.Windows.Forms.GroupBox
    Friend WithEvents gbPurgeConfig As System.Windows.Forms.GroupBox
    Friend WithEvents txtpurgeCfgPurgeCfm As System.Windows.Forms.TextBox
    Friend WithEvents txtpurgeCfgPurgeAct As System.Windows.Forms.TextBox
    Friend WithEvents rbPurgeUsingCfmOverride As System.Windows.Forms.RadioButton
    Friend WithEvents rbPurgeUsingActuatorOverride As System.Windows.Forms.RadioButton
    Friend WithEvents rbPurgeDisabled As System.Windows.Forms.RadioButton
    Friend WithEvents rbPurgeUsingFSCFM As System.Windows.Forms.RadioButton
    Friend WithEvents cmdCalVert As System.Windows.Forms.Button
    Friend WithEvents pnlFumehoodCmds As System.Windows.Forms.Panel
    Friend WithEvents cmdShowMasterTable As System.Windows.Forms.Button
    Friend WithEvents cmdConfigureFumeHoodType As System.Windows.Forms.Button
    Friend WithEvents cmdConfigureControlSetpoints As System.Windows.Forms.Button
    Friend WithEvents cmdConfigurePurgeMode As System.Windows.Forms.Button
    Friend WithEvents cmdCalibrateSash As System.Windows.Forms.Button
    Friend WithEvents cmdConfigureAlarms As System.Windows.Forms.Button
    Friend WithEvents lblConfigureDigitalInputs As System.Windows.Forms.Label
    Friend WithEvents lblConfigureFumeHoodType As System.Windows.Forms.Label
    Friend WithEvents pnlButtonSelect As System.Windows.Forms.Panel
    Friend WithEvents lblConfigurePurgeMode As System.Windows.Forms.Label
    Friend WithEvents cmdFaceVelocityAdjust As System.Windows.Forms.Button
    Friend WithEvents lblFaceVelocityAdjust As System.Windows.Forms.Label
End Class
