Imports System.IO.Ports
Imports System.IO.File

Partial Public Class frmAVCConverter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These fields are only declarations. Each one stays Nothing until other code in this partial
    ''' class assigns a control to it, so using one before that raises a NullReferenceException.
    ''' </summary>
    Friend WithEvents Label1238 As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents lets methods handle this box's events through a Handles clause. Assigning a
    ''' different TextBox to the field moves those handlers to the new instance and detaches them
    ''' from the old one.
    ''' </summary>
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
    Friend WithEvents Label1247 As System.Windows.Forms.Label
    Friend WithEvents Label1248 As System.Windows.Forms.Label
    Friend WithEvents Label1249 As System.Windows.Forms.Label
    Friend WithEvents Label1250 As System.Windows.Forms.Label
    Friend WithEvents Label1251 As System.Windows.Forms.Label
    Friend WithEvents Label1252 As System.Windows.Forms.Label
    Friend WithEvents Label1253 As System.Windows.Forms.Label
    Friend WithEvents Label1254 As System.Windows.Forms.Label
    Friend WithEvents Label1255 As System.Windows.Forms.Label
    Friend WithEvents Label1256 As System.Windows.Forms.Label
    Friend WithEvents Label1257 As System.Windows.Forms.Label
    Friend WithEvents Label1258 As System.Windows.Forms.Label
    Friend WithEvents Label1259 As System.Windows.Forms.Label
    Friend WithEvents Label1260 As System.Windows.Forms.Label
    Friend WithEvents Label1261 As System.Windows.Forms.Label
    Friend WithEvents Label1262 As System.Windows.Forms.Label
    Friend WithEvents Label1263 As System.Windows.Forms.Label
    Friend WithEvents Label1264 As System.Windows.Forms.Label
    Friend WithEvents Label1265 As System.Windows.Forms.Label
    Friend WithEvents Label1266 As System.Windows.Forms.Label
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these controls, so renaming
    ''' a field breaks every reference across the assembly, not only those in this class.
    ''' </summary>
    Friend WithEvents tbAVC6_vavCfg2CfmDevAlarmEnable As System.Windows.Forms.TextBox
    Friend WithEvents Label1267 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_vavCfg2FvAlarmInDelay As System.Windows.Forms.TextBox
    Friend WithEvents Label1268 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_vavCfg2FvAlarmOutDelay As System.Windows.Forms.TextBox
    Friend WithEvents Label1269 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_vavCfg2FvAlarmLowerLimit As System.Windows.Forms.TextBox
    Friend WithEvents Label1270 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_vavCfg2FvAlarmUpperLimit As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_vavCfg2FvAlarmEnable As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_vavCfg2FvDevAlarmInDelay As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_vavCfg2SashPositionAlarmInDelay As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_vavCfg2FvDevAlarmOutDelay As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_vavCfg2FvDevAlarmEnable As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_vavCfg2FvDevAlarmLowerLimit As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_vavCfg2FvDevAlarmUpperLimit As System.Windows.Forms.TextBox
    Friend WithEvents Label1271 As System.Windows.Forms.Label
    Friend WithEvents Label1272 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_vavCfg2CfmDevAlarmUpperLimit As System.Windows.Forms.TextBox
    Friend WithEvents Label1273 As System.Windows.Forms.Label
    Friend WithEvents Label1274 As System.Windows.Forms.Label
    Friend WithEvents Label1275 As System.Windows.Forms.Label
    Friend WithEvents Label1276 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each setting has its own TextBox, so the value stays a String until code parses it. Empty or
    ''' non-numeric text reaches that code unchanged.
    ''' </summary>
    Friend WithEvents tbAVC6_vavCfg2CfmMaxVol As System.Windows.Forms.TextBox
    Friend WithEvents Label1277 As System.Windows.Forms.Label
    Friend WithEvents Label1278 As System.Windows.Forms.Label
    Friend WithEvents Label1279 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_vavCfg2Setpoint As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_vavCfg2CfmMinVol As System.Windows.Forms.TextBox
    Friend WithEvents Label1280 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_vavCfg2CfmAlarmInDelay As System.Windows.Forms.TextBox
    Friend WithEvents Label1281 As System.Windows.Forms.Label
    Friend WithEvents Label1282 As System.Windows.Forms.Label
    Friend WithEvents Label1283 As System.Windows.Forms.Label
    Friend WithEvents Label1284 As System.Windows.Forms.Label
    Friend WithEvents Label1285 As System.Windows.Forms.Label
    Friend WithEvents Label1286 As System.Windows.Forms.Label
    Friend WithEvents Label1287 As System.Windows.Forms.Label
    Friend WithEvents Label1288 As System.Windows.Forms.Label
    Friend WithEvents Label1289 As System.Windows.Forms.Label
    Friend WithEvents Label1290 As System.Windows.Forms.Label
    Friend WithEvents Label1291 As System.Windows.Forms.Label
    Friend WithEvents Label1292 As System.Windows.Forms.Label

End Class
