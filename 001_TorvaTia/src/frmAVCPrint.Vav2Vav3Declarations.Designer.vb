Partial Public Class frmAVCPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Designer fields. Friend lets other code in the assembly set their Text, and WithEvents
    ''' allows handlers to attach through Handles clauses. Renaming one breaks every reference and
    ''' Handles clause that uses the old name, so rename through the designer.
    ''' </summary>
    Friend WithEvents Label1287 As System.Windows.Forms.Label
    Friend WithEvents Label1288 As System.Windows.Forms.Label
    Friend WithEvents Label1289 As System.Windows.Forms.Label
    Friend WithEvents Label1290 As System.Windows.Forms.Label
    Friend WithEvents Label1291 As System.Windows.Forms.Label
    Friend WithEvents Label1292 As System.Windows.Forms.Label
    Friend WithEvents Label1293 As System.Windows.Forms.Label
    Friend WithEvents Label1294 As System.Windows.Forms.Label
    ''' <summary>
    ''' The number after vavCfg names the flow channel, so tbAVC6_vavCfg2 boxes show channel 2
    ''' settings. A copied box must take the new channel's number, or its value prints under the
    ''' wrong channel.
    ''' </summary>
    Friend WithEvents tbAVC6_vavCfg2CfmAlarmOutDelay As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_vavCfg2CfmAlarmLowerLimit As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_vavCfg2CfmAlarmUpperLimit As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_vavCfg2CfmAlarmEnable As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_vavCfg2CfmDevAlarmInDelay As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_vavCfg2CfmDevAlarmOutDelay As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_vavCfg2CfmDevAlarmLowerLimit As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label names are numbered only and say nothing about which text box they caption. The pairing
    ''' comes from layout position, so moving a box means moving its label too.
    ''' </summary>
    Friend WithEvents Label1237 As System.Windows.Forms.Label
    Friend WithEvents Label1238 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_vavCfg2SashPositionAlarmEnable As System.Windows.Forms.TextBox
    Friend WithEvents Label1239 As System.Windows.Forms.Label
    Friend WithEvents Label1240 As System.Windows.Forms.Label
    Friend WithEvents Label1241 As System.Windows.Forms.Label
    Friend WithEvents Label1242 As System.Windows.Forms.Label
    Friend WithEvents Label1243 As System.Windows.Forms.Label
    Friend WithEvents Label1244 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_vavCfg2RelayInverted As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_vavCfg2SashPositionAlarmUpperLimit As System.Windows.Forms.TextBox
    Friend WithEvents Label1245 As System.Windows.Forms.Label
    Friend WithEvents Label1246 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_vavCfg2SashPositionAlarmLowerLimit As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_vavCfg2SashPositionAlarmOutDelay As System.Windows.Forms.TextBox
    Friend WithEvents Label1248 As System.Windows.Forms.Label
    Friend WithEvents Label1249 As System.Windows.Forms.Label
    Friend WithEvents Label1261 As System.Windows.Forms.Label
    Friend WithEvents Label1262 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_vavCfg2SashPositionAlarmInDelay As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_vavCfg2FvDevAlarmEnable As System.Windows.Forms.TextBox
    ''' <summary>
    ''' gbVav3 is the frame for channel 3. The vavCfg3 boxes after it hold that channel's Cfm and Fv
    ''' alarm settings.
    ''' </summary>
    Friend WithEvents gbVav3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1309 As System.Windows.Forms.Label
    Friend WithEvents Label1311 As System.Windows.Forms.Label
    Friend WithEvents Label1312 As System.Windows.Forms.Label
    Friend WithEvents Label1313 As System.Windows.Forms.Label
    Friend WithEvents Label1314 As System.Windows.Forms.Label
    Friend WithEvents Label1315 As System.Windows.Forms.Label
    Friend WithEvents Label1316 As System.Windows.Forms.Label
    Friend WithEvents Label1317 As System.Windows.Forms.Label
    Friend WithEvents Label1318 As System.Windows.Forms.Label
    Friend WithEvents Label1319 As System.Windows.Forms.Label
    Friend WithEvents Label1320 As System.Windows.Forms.Label
    Friend WithEvents Label1321 As System.Windows.Forms.Label
    Friend WithEvents Label1323 As System.Windows.Forms.Label
    Friend WithEvents Label1324 As System.Windows.Forms.Label
    Friend WithEvents Label1325 As System.Windows.Forms.Label
    Friend WithEvents Label1326 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_vavCfg3CfmDevAlarmEnable As System.Windows.Forms.TextBox
    Friend WithEvents Label1327 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_vavCfg3FvAlarmInDelay As System.Windows.Forms.TextBox
    Friend WithEvents Label1328 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_vavCfg3FvAlarmOutDelay As System.Windows.Forms.TextBox
    Friend WithEvents Label1329 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_vavCfg3FvAlarmLowerLimit As System.Windows.Forms.TextBox
    Friend WithEvents Label1330 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_vavCfg3FvAlarmUpperLimit As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_vavCfg3FvAlarmEnable As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_vavCfg3FvDevAlarmInDelay As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_vavCfg3FvDevAlarmOutDelay As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_vavCfg3FvDevAlarmLowerLimit As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_vavCfg3FvDevAlarmUpperLimit As System.Windows.Forms.TextBox
    Friend WithEvents Label1331 As System.Windows.Forms.Label
    Friend WithEvents Label1332 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_vavCfg3CfmDevAlarmUpperLimit As System.Windows.Forms.TextBox
    Friend WithEvents Label1333 As System.Windows.Forms.Label
    Friend WithEvents Label1334 As System.Windows.Forms.Label
    Friend WithEvents Label1335 As System.Windows.Forms.Label
    Friend WithEvents Label1336 As System.Windows.Forms.Label
    ''' <summary>
    ''' tbAVC6_vavCfg3CfmMaxVol holds channel 3's maximum volume, which is printed next to its alarm
    ''' limits.
    ''' </summary>
    Friend WithEvents tbAVC6_vavCfg3CfmMaxVol As System.Windows.Forms.TextBox
End Class
