Option Strict On

Partial Public Class frmAVCConverter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend WithEvents lets any method of this class bind to these controls' events with a
    ''' Handles clause, and assigning another control to a field moves those handlers to it. Friend
    ''' makes each field visible across the assembly, so renaming one breaks every Handles clause
    ''' and reference that uses the old name.
    ''' </summary>
    Friend WithEvents Label1436 As System.Windows.Forms.Label
    Friend WithEvents Label1437 As System.Windows.Forms.Label
    Friend WithEvents Label1438 As System.Windows.Forms.Label
    Friend WithEvents Label1439 As System.Windows.Forms.Label
    Friend WithEvents Label1440 As System.Windows.Forms.Label
    Friend WithEvents Label1441 As System.Windows.Forms.Label
    Friend WithEvents Label1442 As System.Windows.Forms.Label
    ''' <summary>
    ''' The declaration order here does not follow the numbers in the names (Off2, Off1, then On4 to
    ''' On1, then Off4, Off3). Any code that walks these fields in order would not get them by
    ''' number, so refer to each field by name.
    ''' </summary>
    Friend WithEvents tbAVC6_lfecOff2 As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_lfecOff1 As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_ValvePercentToDisableLFEC1SideFlow As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_HzToDisableLFEC1SideFlow As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_LFECCutEnable_3_4 As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_LFECCutDisable_3_4 As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_LFECCutEnable_1_2 As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_LFECCutDisable_1_2 As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_lfecOn4 As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_lfecOn3 As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_lfecOn2 As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_lfecOn1 As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_lfecOff4 As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_lfecOff3 As System.Windows.Forms.TextBox
    Friend WithEvents Label1443 As System.Windows.Forms.Label
    Friend WithEvents Label1444 As System.Windows.Forms.Label
    Friend WithEvents Label1445 As System.Windows.Forms.Label
    Friend WithEvents Label1446 As System.Windows.Forms.Label
    Friend WithEvents Label1447 As System.Windows.Forms.Label
    Friend WithEvents Label1448 As System.Windows.Forms.Label
    Friend WithEvents Label1449 As System.Windows.Forms.Label
    Friend WithEvents Label1450 As System.Windows.Forms.Label
    Friend WithEvents Label1451 As System.Windows.Forms.Label
    Friend WithEvents Label1452 As System.Windows.Forms.Label
    Friend WithEvents Label1453 As System.Windows.Forms.Label
    Friend WithEvents Label1454 As System.Windows.Forms.Label
    Friend WithEvents Label1455 As System.Windows.Forms.Label
    ''' <summary>
    ''' Nothing in these declarations places a control on a tab page or sets its text. Fields alone
    ''' say nothing about layout.
    ''' </summary>
    Friend WithEvents tpAVC6_Actuator As System.Windows.Forms.TabPage
    Friend WithEvents Label1456 As System.Windows.Forms.Label
    Friend WithEvents Label1457 As System.Windows.Forms.Label
    Friend WithEvents Label1458 As System.Windows.Forms.Label
    Friend WithEvents Label1459 As System.Windows.Forms.Label
    Friend WithEvents Label1460 As System.Windows.Forms.Label
    Friend WithEvents Label1461 As System.Windows.Forms.Label
    Friend WithEvents Label1462 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_actOvr_Position As System.Windows.Forms.TextBox
    Friend WithEvents Label1463 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_actOvr_Enabled As System.Windows.Forms.TextBox
    Friend WithEvents Label1464 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_actLimit_ActuatorFaultInDelay As System.Windows.Forms.TextBox
    Friend WithEvents Label1465 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_actLimit_ActuatorDeviationFaultPercent As System.Windows.Forms.TextBox
    Friend WithEvents Label1466 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_actLimit_hi As System.Windows.Forms.TextBox
    Friend WithEvents Label1467 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_actLimit_lo As System.Windows.Forms.TextBox
    Friend WithEvents tpAVC6_CFM As System.Windows.Forms.TabPage
    Friend WithEvents tcAVC6_CFM As System.Windows.Forms.TabControl
    Friend WithEvents tpAVC6_CFMCh1 As System.Windows.Forms.TabPage
    Friend WithEvents Label1468 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_maxCfm1_2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1469 As System.Windows.Forms.Label
    Friend WithEvents Label1470 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_CfmCal0Ch1_2HighCfm As System.Windows.Forms.TextBox
    Friend WithEvents Label1471 As System.Windows.Forms.Label
    Friend WithEvents Label1472 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_CfmCal0Ch1_2HighHz As System.Windows.Forms.TextBox
    Friend WithEvents Label1473 As System.Windows.Forms.Label
    Friend WithEvents Label1474 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_CfmCal0Ch1_2LowCfm As System.Windows.Forms.TextBox
    Friend WithEvents Label1475 As System.Windows.Forms.Label
    Friend WithEvents Label1476 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_CfmCal0Ch1_2LowHz As System.Windows.Forms.TextBox
    Friend WithEvents Label1477 As System.Windows.Forms.Label
    Friend WithEvents Label1478 As System.Windows.Forms.Label
    Friend WithEvents Label1479 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_adjCfm0 As System.Windows.Forms.TextBox
    Friend WithEvents Label1480 As System.Windows.Forms.Label
    Friend WithEvents Label1481 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_vlvId1 As System.Windows.Forms.TextBox

End Class
