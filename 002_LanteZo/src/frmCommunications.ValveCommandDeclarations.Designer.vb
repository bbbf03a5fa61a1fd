Partial Class frmCommunications
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents gbCommandButtons As System.Windows.Forms.GroupBox
    Friend WithEvents btn_flshWrite As System.Windows.Forms.Button
    Friend WithEvents btn_dataDump As System.Windows.Forms.Button
    Friend WithEvents btn_bslReq As System.Windows.Forms.Button
    Friend WithEvents btn_flshDflt As System.Windows.Forms.Button
    Friend WithEvents btn_sysReset As System.Windows.Forms.Button
    Friend WithEvents btn_mark As System.Windows.Forms.Button
    Friend WithEvents btn_flshRest As System.Windows.Forms.Button
    Friend WithEvents btn_lfecOn As System.Windows.Forms.Button
    Friend WithEvents btn_lfecOff As System.Windows.Forms.Button
    Friend WithEvents btn_lfecCut As System.Windows.Forms.Button
    Friend WithEvents btn_fCut As System.Windows.Forms.Button
    Friend WithEvents btn_MaxCfm As System.Windows.Forms.Button
    Friend WithEvents btn_cfmCal_1 As System.Windows.Forms.Button
    Friend WithEvents btn_adjCfm As System.Windows.Forms.Button
    Friend WithEvents btn_cfmCal_0 As System.Windows.Forms.Button
    Friend WithEvents btnGetAllCalls As System.Windows.Forms.Button
    Friend WithEvents btn_actCh As System.Windows.Forms.Button
    Friend WithEvents btnSend As System.Windows.Forms.Button
    Friend WithEvents btn_cpuPass As System.Windows.Forms.Button
    Friend WithEvents btn_cpuId As System.Windows.Forms.Button
    Friend WithEvents btn_rawHz As System.Windows.Forms.Button
    Friend WithEvents txtReceived As System.Windows.Forms.TextBox

    Friend WithEvents btn_version As System.Windows.Forms.Button
    Friend WithEvents txtSend As System.Windows.Forms.TextBox
    Friend WithEvents btn_sysInfo1 As System.Windows.Forms.Button
    Friend WithEvents btn_aoPoll As System.Windows.Forms.Button
    Friend WithEvents btn_aoCfg As System.Windows.Forms.Button
    Friend WithEvents btn_fArea As System.Windows.Forms.Button
    Friend WithEvents btn_aoScale As System.Windows.Forms.Button
    Friend WithEvents btn_bacStatus As System.Windows.Forms.Button
    Friend WithEvents btn_macAddr As System.Windows.Forms.Button
    Friend WithEvents btn_flDirty As System.Windows.Forms.Button
    Friend WithEvents btn_usbStatus As System.Windows.Forms.Button
    Friend WithEvents btn_flowStatus As System.Windows.Forms.Button
    Friend WithEvents btn_flshCnt As System.Windows.Forms.Button
    Friend WithEvents btn_cpuType As System.Windows.Forms.Button
    Friend WithEvents btn_eSn As System.Windows.Forms.Button
    Friend WithEvents btn_tagString As System.Windows.Forms.Button
    Friend WithEvents btn_ftune As System.Windows.Forms.Button
    Friend WithEvents btn_modelString As Button
    Friend WithEvents btn_mfrDate As Button
    Friend WithEvents btn_flUnits As Button
    Friend WithEvents btn_bacBaud As Button
    Friend WithEvents btn_filtc As Button
    Friend WithEvents btn_bacDevId As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents ToolTip1 As ToolTip
End Class
