Partial Public Class frmAVCConverter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets methods in this class hook these controls with Handles clauses. Renaming a
    ''' field breaks every Handles clause that names it. Assigning a different control to a field
    ''' moves those handlers onto the new instance.
    ''' </summary>
    Friend WithEvents Label624 As System.Windows.Forms.Label
    ''' <summary>
    ''' Calibration points are split across separate High and Low, Hz and Cfm text boxes. Each value
    ''' is held only as a string, so any numeric use has to parse it and deal with empty or
    ''' non-numeric text.
    ''' </summary>
    Friend WithEvents tbAVC5_CfmCal0Ch1_2HighHz As System.Windows.Forms.TextBox
    Friend WithEvents Label625 As System.Windows.Forms.Label
    Friend WithEvents Label622 As System.Windows.Forms.Label
    Friend WithEvents tbAVC5_CfmCal0Ch1_2LowCfm As System.Windows.Forms.TextBox
    Friend WithEvents Label623 As System.Windows.Forms.Label
    Friend WithEvents Label620 As System.Windows.Forms.Label
    Friend WithEvents tbAVC5_CfmCal0Ch1_2LowHz As System.Windows.Forms.TextBox
    Friend WithEvents Label621 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents tbAVC5_CfmCal1Ch3_4HighCfm As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents tbAVC5_CfmCal1Ch3_4HighHz As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents tbAVC5_CfmCal1Ch3_4LowCfm As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents tbAVC5_CfmCal1Ch3_4LowHz As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents tbAVC5_adjCfm1 As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label628 As System.Windows.Forms.Label
    Friend WithEvents tbAVC5_vlvId2 As System.Windows.Forms.TextBox

    Friend WithEvents tbAVC5_CfmCal1 As System.Windows.Forms.TextBox
    Friend WithEvents Label707 As System.Windows.Forms.Label
    Friend WithEvents Label708 As System.Windows.Forms.Label
    Friend WithEvents Label741 As System.Windows.Forms.Label
    ''' <summary>
    ''' Maximum flows are also held as text, so nothing here keeps them in range against the
    ''' calibration points.
    ''' </summary>
    Friend WithEvents tbAVC5_maxCfm1_2 As System.Windows.Forms.TextBox
    Friend WithEvents Label742 As System.Windows.Forms.Label
    Friend WithEvents Label743 As System.Windows.Forms.Label
    Friend WithEvents tbAVC5_maxCfm3_4 As System.Windows.Forms.TextBox
    Friend WithEvents Label746 As System.Windows.Forms.Label
    Friend WithEvents Label747 As System.Windows.Forms.Label
    Friend WithEvents tbAVC5_DisplayVelUnits As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC5_DisplayVolUnits As System.Windows.Forms.TextBox
    Friend WithEvents Label754 As System.Windows.Forms.Label
    Friend WithEvents Label755 As System.Windows.Forms.Label
    Friend WithEvents Label756 As System.Windows.Forms.Label
    Friend WithEvents tbAVC5_BACnetFHSetpointDi2State As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC5_BACnetFHSetpointDi1State As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC5_BACnetFHSetpointDi2Enabled As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC5_BACnetFHSetpointDi1Enabled As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC5_BACnetFHSetpointText As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC5_BACnetFHSetpointValue As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC5_BACnetDeviceObjectDescription As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC5_BACnetDeviceObjectName As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC5_BACnetSpeed As System.Windows.Forms.TextBox
    Friend WithEvents Label706 As System.Windows.Forms.Label
    Friend WithEvents Label710 As System.Windows.Forms.Label
    Friend WithEvents Label719 As System.Windows.Forms.Label
    Friend WithEvents Label720 As System.Windows.Forms.Label
    Friend WithEvents Label752 As System.Windows.Forms.Label
    Friend WithEvents Label753 As System.Windows.Forms.Label
    Friend WithEvents Label703 As System.Windows.Forms.Label
    Friend WithEvents Label704 As System.Windows.Forms.Label
    Friend WithEvents Label705 As System.Windows.Forms.Label
    Friend WithEvents Label689 As System.Windows.Forms.Label
    Friend WithEvents Label686 As System.Windows.Forms.Label
    Friend WithEvents Label682 As System.Windows.Forms.Label
    Friend WithEvents Label760 As System.Windows.Forms.Label
    Friend WithEvents tbAVC5_flSafeSet_bacNETDefaultStpt As System.Windows.Forms.TextBox
    Friend WithEvents Label761 As System.Windows.Forms.Label
    ''' <summary>
    ''' The TabPage fields are WithEvents as well, so page-level events can be handled by field name
    ''' like any other control's.
    ''' </summary>
    Friend WithEvents tpAVC5_FHPurge As System.Windows.Forms.TabPage
    Friend WithEvents tbAVC5_purgeCfgPurgeActive As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC5_purgeCfgPurgeCfm As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC5_purgeCfgPurgeAct As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC5_purgeCfgHowPurge As System.Windows.Forms.TextBox
    Friend WithEvents Label769 As System.Windows.Forms.Label
    Friend WithEvents Label770 As System.Windows.Forms.Label
    Friend WithEvents Label771 As System.Windows.Forms.Label
    Friend WithEvents Label772 As System.Windows.Forms.Label
    Friend WithEvents Label767 As System.Windows.Forms.Label
    Friend WithEvents Label768 As System.Windows.Forms.Label
    Friend WithEvents Label766 As System.Windows.Forms.Label
    Friend WithEvents Label765 As System.Windows.Forms.Label
    Friend WithEvents tpAVC5_ControlSettings As System.Windows.Forms.TabPage
    Friend WithEvents Label764 As System.Windows.Forms.Label
    Friend WithEvents tbAVC5_avSet1_Mode As System.Windows.Forms.TextBox
    Friend WithEvents Label763 As System.Windows.Forms.Label
End Class
