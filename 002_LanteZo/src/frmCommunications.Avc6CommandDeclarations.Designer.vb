Partial Class frmCommunications
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnAVC5_bacDevId As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_filtc As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_bacBaud As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_flUnits As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_mfrDate As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_modelString As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_ftune As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_tagString As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_lfecOn As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_eSn As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_lfecOff As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_cpuType As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_lfecCut As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_flshCnt As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_fCut As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_flow As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_MaxCfm As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_usbStatus As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_cfmCal_1 As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_flDirty As System.Windows.Forms.Button
    Friend WithEvents btn_AVC5adjCfm As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_flFact As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_cfmCal_0 As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_bacStatus As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_aoScale As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_fArea As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_AoCfg As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_cpuPass As System.Windows.Forms.Button
    Friend WithEvents btnAVC5aoPoll As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_cpuId As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_flSafeSet As System.Windows.Forms.Button
    Friend WithEvents btnAVC5RawHz As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_version As System.Windows.Forms.Button
    Friend WithEvents gbAVC6Calls As System.Windows.Forms.GroupBox
    Friend WithEvents btnAVC5_flshRest As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_Mark As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_flshWrite As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_sysReset As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_dataDump As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_flshDflt As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_bslReq As System.Windows.Forms.Button
    Friend WithEvents btnAVC5aiPoll As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_doSet As System.Windows.Forms.Button
End Class
