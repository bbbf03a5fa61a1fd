Partial Class frmAVCCloner
    Inherits System.Windows.Forms.Form

    Friend WithEvents cbaoCfg1 As System.Windows.Forms.CheckBox
    Friend WithEvents cbaoCfg2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbaoCfg3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbaoCfg4 As System.Windows.Forms.CheckBox
    Friend WithEvents cbBACnetFHSetpoint As System.Windows.Forms.CheckBox
    Friend WithEvents cbFlshCnt As System.Windows.Forms.CheckBox
    Friend WithEvents cbDevAlrm As System.Windows.Forms.CheckBox
    Friend WithEvents cbVavCfg0 As System.Windows.Forms.CheckBox
    Friend WithEvents cbVavCfg1 As System.Windows.Forms.CheckBox
    Friend WithEvents cbVavCfg2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbVavCfg3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbCavSetName1 As System.Windows.Forms.CheckBox
    Friend WithEvents cbCavSetName2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbCavSetName3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbavSet As System.Windows.Forms.CheckBox
    Friend WithEvents cbCavSetName0 As System.Windows.Forms.CheckBox
    Friend WithEvents cbCavSet As System.Windows.Forms.CheckBox
    Friend WithEvents cbflPid As System.Windows.Forms.CheckBox
    Friend WithEvents cbFlUnits As System.Windows.Forms.CheckBox
    Friend WithEvents cbflFact As System.Windows.Forms.CheckBox
    Friend WithEvents cbfArea As System.Windows.Forms.CheckBox
    Friend WithEvents cbActCh As System.Windows.Forms.CheckBox
    Friend WithEvents cbaoScale4 As System.Windows.Forms.CheckBox
    Friend WithEvents cbflSafeSet As System.Windows.Forms.CheckBox
    Friend WithEvents cbMaxCfm As System.Windows.Forms.CheckBox
    Friend WithEvents cbActLimit As System.Windows.Forms.CheckBox
    Friend WithEvents cbaoScale3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbaoScale2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbaoScale1 As System.Windows.Forms.CheckBox
    Friend WithEvents cbaiScale4 As System.Windows.Forms.CheckBox
    Friend WithEvents cbaiScale3 As System.Windows.Forms.CheckBox
End Class
