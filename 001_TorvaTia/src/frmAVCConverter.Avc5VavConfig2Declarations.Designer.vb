Partial Public Class frmAVCConverter
    Inherits System.Windows.Forms.Form

#Region "AccuValve-IP Configuration"

    ''' <summary>
    ''' WithEvents links any method with a Handles clause on these fields to the control currently
    ''' in the field. Assigning a new control moves those handlers to it, and setting the field to
    ''' Nothing detaches them.
    ''' </summary>
    Friend WithEvents Label397 As Label
    Friend WithEvents Label398 As Label
    Friend WithEvents Label399 As Label
    Friend WithEvents Label400 As Label
    Friend WithEvents Label401 As Label
    Friend WithEvents Label402 As Label
    Friend WithEvents Label403 As Label
    Friend WithEvents Label404 As Label
    Friend WithEvents Label405 As Label
    Friend WithEvents Label406 As Label
    ''' <summary>
    ''' Every value on this screen lives in a TextBox as plain text, including enabled flags, delays
    ''' and limits. Code that reads them must parse the text and handle empty or non-numeric
    ''' entries.
    ''' </summary>
    Friend WithEvents tbAVC5_vavCfg2CfmDevAlarmEnabled As TextBox
    Friend WithEvents Label407 As Label
    Friend WithEvents tbAVC5_vavCfg2FvAlarmInDelay As TextBox
    Friend WithEvents Label408 As Label
    Friend WithEvents tbAVC5_vavCfg2FvAlarmOutDelay As TextBox
    Friend WithEvents Label409 As Label
    Friend WithEvents tbAVC5_vavCfg2FvAlarmLowerLimit As TextBox
    Friend WithEvents Label410 As Label
    Friend WithEvents tbAVC5_vavCfg2FvAlarmUpperLimit As TextBox
    Friend WithEvents tbAVC5_vavCfg2FvAlarmEnabled As TextBox
    Friend WithEvents tbAVC5_vavCfg2FvDevAlarmInDelay As TextBox
    Friend WithEvents tbAVC5_vavCfg2SashPositionAlarmInDelay As TextBox
    Friend WithEvents tbAVC5_vavCfg2FvDevAlarmOutDelay As TextBox
    Friend WithEvents tbAVC5_vavCfg2FvDevAlarmEnabled As TextBox
    Friend WithEvents tbAVC5_vavCfg2FvDevAlarmLowerLimit As TextBox
    Friend WithEvents tbAVC5_vavCfg2FvDevAlarmUpperLimit As TextBox
    Friend WithEvents Label363 As Label
    Friend WithEvents Label364 As Label
    Friend WithEvents tbAVC5_vavCfg2CfmDevAlarmUpperLimit As TextBox
    Friend WithEvents Label365 As Label
    Friend WithEvents Label366 As Label
    Friend WithEvents Label367 As Label
    Friend WithEvents Label368 As Label
    Friend WithEvents tbAVC5_vavCfg2CfmMaxVol As TextBox
    Friend WithEvents Label369 As Label
    Friend WithEvents Label370 As Label
    Friend WithEvents Label371 As Label
    Friend WithEvents tbAVC5_vavCfg2Setpoint As TextBox
    Friend WithEvents tbAVC5_vavCfg2CfmMinVol As TextBox
    Friend WithEvents Label372 As Label
    Friend WithEvents tbAVC5_vavCfg2CfmAlarmInDelay As TextBox
    Friend WithEvents Label373 As Label
    Friend WithEvents Label374 As Label
    Friend WithEvents Label375 As Label
    Friend WithEvents Label376 As Label
    Friend WithEvents Label377 As Label
    Friend WithEvents Label378 As Label
    Friend WithEvents Label379 As Label
    Friend WithEvents Label380 As Label
    Friend WithEvents Label381 As Label
    Friend WithEvents Label382 As Label
    Friend WithEvents Label383 As Label
    Friend WithEvents Label384 As Label
    Friend WithEvents Label385 As Label
    Friend WithEvents Label386 As Label
    Friend WithEvents tbAVC5_vavCfg2CfmAlarmOutDelay As TextBox
    Friend WithEvents tbAVC5_vavCfg2CfmAlarmLowerLimit As TextBox
    Friend WithEvents tbAVC5_vavCfg2CfmAlarmUpperLimit As TextBox
    Friend WithEvents tbAVC5_vavCfg2CfmAlarmEnabled As TextBox
    Friend WithEvents tbAVC5_vavCfg2CfmDevAlarmInDelay As TextBox
    Friend WithEvents tbAVC5_vavCfg2CfmDevAlarmOutDelay As TextBox
    Friend WithEvents tbAVC5_vavCfg2CfmDevAlarmLowerLimit As TextBox
    Friend WithEvents Label411 As Label

    ' -------------------------------------------------------------------------
    ' tpAVC5_vavCfg3
    ' -------------------------------------------------------------------------
    Friend WithEvents tpAVC5_vavCfg3 As TabPage
    ''' <summary>
    ''' Declaring a control here does not put it on tpAVC5_vavCfg3. It shows only after it is added
    ''' to that tab page's Controls collection.
    ''' </summary>
    Friend WithEvents Label803 As Label
    Friend WithEvents Label804 As Label
    Friend WithEvents tbAVC5_vavCfg3SashPositionAlarmEnabled As TextBox
    Friend WithEvents Label466 As Label
    Friend WithEvents Label467 As Label
    Friend WithEvents Label468 As Label
    Friend WithEvents Label469 As Label
    Friend WithEvents Label470 As Label
    Friend WithEvents Label471 As Label
    ''' <summary>
    ''' The relay-inverted setting is free text, not a checked state. Any text is accepted until
    ''' code that reads it checks the value.
    ''' </summary>
    Friend WithEvents tbAVC5_vavCfg3RelayInverted As TextBox
    Friend WithEvents tbAVC5_vavCfg3SashPositionAlarmUpperLimit As TextBox

#End Region

End Class
