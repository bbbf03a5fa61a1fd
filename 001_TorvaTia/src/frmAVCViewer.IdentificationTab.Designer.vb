Partial Class frmAVCViewer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.tpAVC6_vavCfg1 = New System.Windows.Forms.TabPage()
        Me.Label1178 = New System.Windows.Forms.Label()
        Me.Label1179 = New System.Windows.Forms.Label()
        Me.tbAVC6_vavCfg1RelayInverted = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg1SashPositionAlarmEnable = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg1SashPositionAlarmUpperLimit = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg1SashPositionAlarmLowerLimit = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg1SashPositionAlarmOutDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg1CfmDevAlarmUpperLimit = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg1CfmMaxVol = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg1Setpoint = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg1CfmMinVol = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg1CfmAlarmInDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg1CfmAlarmOutDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg1CfmAlarmLowerLimit = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg1CfmAlarmUpperLimit = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg1CfmAlarmEnable = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg1CfmDevAlarmInDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg1CfmDevAlarmOutDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg1CfmDevAlarmLowerLimit = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg1CfmDevAlarmEnable = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg1FvAlarmInDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg1FvAlarmOutDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg1FvAlarmLowerLimit = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg1FvAlarmUpperLimit = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg1FvAlarmEnable = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg1FvDevAlarmInDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg1SashPositionAlarmInDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg1FvDevAlarmOutDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg1FvDevAlarmEnable = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg1FvDevAlarmLowerLimit = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg1FvDevAlarmUpperLimit = New System.Windows.Forms.TextBox()
        Me.Label1180 = New System.Windows.Forms.Label()
        Me.Label1181 = New System.Windows.Forms.Label()
        Me.Label1182 = New System.Windows.Forms.Label()
        Me.Label1183 = New System.Windows.Forms.Label()
        Me.Label1184 = New System.Windows.Forms.Label()
        Me.Label1185 = New System.Windows.Forms.Label()
        Me.Label1186 = New System.Windows.Forms.Label()
        Me.Label1187 = New System.Windows.Forms.Label()
        Me.Label1188 = New System.Windows.Forms.Label()
        Me.Label1189 = New System.Windows.Forms.Label()
        Me.Label1190 = New System.Windows.Forms.Label()
        Me.Label1191 = New System.Windows.Forms.Label()
        Me.Label1192 = New System.Windows.Forms.Label()
        Me.Label1193 = New System.Windows.Forms.Label()
        Me.Label1194 = New System.Windows.Forms.Label()
        Me.Label1195 = New System.Windows.Forms.Label()
        Me.Label1196 = New System.Windows.Forms.Label()
        Me.Label1197 = New System.Windows.Forms.Label()
        Me.Label1198 = New System.Windows.Forms.Label()
        Me.Label1199 = New System.Windows.Forms.Label()
        Me.Label1200 = New System.Windows.Forms.Label()
        Me.Label1201 = New System.Windows.Forms.Label()
        Me.Label1202 = New System.Windows.Forms.Label()
        Me.Label1203 = New System.Windows.Forms.Label()
        Me.Label1204 = New System.Windows.Forms.Label()
        Me.Label1205 = New System.Windows.Forms.Label()
        Me.Label1206 = New System.Windows.Forms.Label()
        Me.Label1207 = New System.Windows.Forms.Label()
        Me.Label1208 = New System.Windows.Forms.Label()
        Me.Label1209 = New System.Windows.Forms.Label()
        Me.Label1210 = New System.Windows.Forms.Label()
        Me.Label1211 = New System.Windows.Forms.Label()
        Me.Label1212 = New System.Windows.Forms.Label()
        Me.Label1213 = New System.Windows.Forms.Label()
        Me.Label1214 = New System.Windows.Forms.Label()
        Me.Label1215 = New System.Windows.Forms.Label()
        Me.Label1216 = New System.Windows.Forms.Label()
        Me.Label1217 = New System.Windows.Forms.Label()
        Me.Label1218 = New System.Windows.Forms.Label()
        Me.Label1219 = New System.Windows.Forms.Label()
        Me.Label1220 = New System.Windows.Forms.Label()
        Me.Label1221 = New System.Windows.Forms.Label()
        Me.Label1222 = New System.Windows.Forms.Label()
        Me.Label1223 = New System.Windows.Forms.Label()
        Me.Label1224 = New System.Windows.Forms.Label()
        Me.Label1225 = New System.Windows.Forms.Label()
        Me.Label1226 = New System.Windows.Forms.Label()
        Me.Label1227 = New System.Windows.Forms.Label()
        Me.Label1228 = New System.Windows.Forms.Label()
        Me.Label1229 = New System.Windows.Forms.Label()
        Me.Label1230 = New System.Windows.Forms.Label()
        Me.Label1231 = New System.Windows.Forms.Label()
        Me.Label1232 = New System.Windows.Forms.Label()
        Me.Label1233 = New System.Windows.Forms.Label()
        Me.Label1234 = New System.Windows.Forms.Label()
        Me.Label1235 = New System.Windows.Forms.Label()
        Me.Label1236 = New System.Windows.Forms.Label()
        Me.tpAVC6_vavCfg2 = New System.Windows.Forms.TabPage()
        Me.Label1237 = New System.Windows.Forms.Label()
        Me.Label1238 = New System.Windows.Forms.Label()
        Me.tbAVC6_vavCfg2SashPositionAlarmEnable = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg2RelayInverted = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg2SashPositionAlarmUpperLimit = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg2SashPositionAlarmLowerLimit = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg2SashPositionAlarmOutDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg2CfmDevAlarmEnable = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg2FvAlarmInDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg2FvAlarmOutDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg2FvAlarmLowerLimit = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg2FvAlarmUpperLimit = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg2FvAlarmEnable = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg2FvDevAlarmInDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg2SashPositionAlarmInDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg2FvDevAlarmOutDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg2FvDevAlarmEnable = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg2FvDevAlarmLowerLimit = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg2FvDevAlarmUpperLimit = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg2CfmDevAlarmUpperLimit = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg2CfmMaxVol = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg2Setpoint = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg2CfmMinVol = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg2CfmAlarmInDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg2CfmAlarmOutDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg2CfmAlarmLowerLimit = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg2CfmAlarmUpperLimit = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg2CfmAlarmEnable = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg2CfmDevAlarmInDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg2CfmDevAlarmOutDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg2CfmDevAlarmLowerLimit = New System.Windows.Forms.TextBox()
        Me.Label1239 = New System.Windows.Forms.Label()
        Me.Label1240 = New System.Windows.Forms.Label()
        Me.Label1241 = New System.Windows.Forms.Label()
        Me.Label1242 = New System.Windows.Forms.Label()
        Me.Label1243 = New System.Windows.Forms.Label()
        Me.Label1244 = New System.Windows.Forms.Label()
        Me.Label1245 = New System.Windows.Forms.Label()
        Me.Label1246 = New System.Windows.Forms.Label()
        Me.Label1247 = New System.Windows.Forms.Label()
        Me.Label1248 = New System.Windows.Forms.Label()
        Me.Label1249 = New System.Windows.Forms.Label()
        Me.Label1250 = New System.Windows.Forms.Label()
        Me.Label1251 = New System.Windows.Forms.Label()
        Me.Label1252 = New System.Windows.Forms.Label()
        Me.Label1253 = New System.Windows.Forms.Label()
        Me.Label1254 = New System.Windows.Forms.Label()
        Me.Label1255 = New System.Windows.Forms.Label()
        Me.Label1256 = New System.Windows.Forms.Label()
        Me.Label1257 = New System.Windows.Forms.Label()
        Me.Label1258 = New System.Windows.Forms.Label()
        Me.Label1259 = New System.Windows.Forms.Label()
        Me.Label1260 = New System.Windows.Forms.Label()
        Me.Label1261 = New System.Windows.Forms.Label()
        Me.Label1262 = New System.Windows.Forms.Label()
        Me.Label1263 = New System.Windows.Forms.Label()
        Me.Label1264 = New System.Windows.Forms.Label()
        Me.Label1265 = New System.Windows.Forms.Label()
        Me.Label1266 = New System.Windows.Forms.Label()
        Me.Label1267 = New System.Windows.Forms.Label()
        Me.Label1268 = New System.Windows.Forms.Label()
        Me.Label1269 = New System.Windows.Forms.Label()
        Me.Label1270 = New System.Windows.Forms.Label()
        Me.Label1271 = New System.Windows.Forms.Label()
        Me.Label1272 = New System.Windows.Forms.Label()
        Me.Label1273 = New System.Windows.Forms.Label()
        Me.Label1274 = New System.Windows.Forms.Label()
        Me.Label1275 = New System.Windows.Forms.Label()
        Me.Label1276 = New System.Windows.Forms.Label()
        Me.Label1277 = New System.Windows.Forms.Label()
        Me.Label1278 = New System.Windows.Forms.Label()
        Me.Label1279 = New System.Windows.Forms.Label()
        Me.Label1280 = New System.Windows.Forms.Label()
        Me.Label1281 = New System.Windows.Forms.Label()
        Me.Label1282 = New System.Windows.Forms.Label()
        Me.Label1283 = New System.Windows.Forms.Label()
        Me.Label1284 = New System.Windows.Forms.Label()
        Me.Label1285 = New System.Windows.Forms.Label()
        Me.Label1286 = New System.Windows.Forms.Label()
        Me.Label1287 = New System.Windows.Forms.Label()
        Me.Label1288 = New System.Windows.Forms.Label()
        Me.Label1289 = New System.Windows.Forms.Label()
        Me.Label1290 = New System.Windows.Forms.Label()
        Me.Label1291 = New System.Windows.Forms.Label()
        Me.Label1292 = New System.Windows.Forms.Label()
        Me.Label1293 = New System.Windows.Forms.Label()
        Me.Label1294 = New System.Windows.Forms.Label()
        Me.Label1295 = New System.Windows.Forms.Label()
        Me.tpAVC6_vavCfg3 = New System.Windows.Forms.TabPage()
        Me.Label1296 = New System.Windows.Forms.Label()
        Me.Label1297 = New System.Windows.Forms.Label()
        Me.tbAVC6_vavCfg3SashPositionAlarmEnable = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3RelayInverted = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3SashPositionAlarmUpperLimit = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3SashPositionAlarmLowerLimit = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3SashPositionAlarmOutDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3SashPositionAlarmInDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3CfmDevAlarmEnable = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3FvAlarmInDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3FvAlarmOutDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3FvAlarmLowerLimit = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3FvAlarmUpperLimit = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3FvAlarmEnable = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3FvDevAlarmInDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3FvDevAlarmOutDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3FvDevAlarmEnable = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3FvDevAlarmLowerLimit = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3FvDevAlarmUpperLimit = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3CfmDevAlarmUpperLimit = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3CfmMaxVol = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3Setpoint = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3CfmMinVol = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3CfmAlarmInDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3CfmAlarmOutDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3CfmAlarmLowerLimit = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3CfmAlarmUpperLimit = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3CfmAlarmEnable = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3CfmDevAlarmInDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3CfmDevAlarmOutDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_vavCfg3CfmDevAlarmLowerLimit = New System.Windows.Forms.TextBox()
        Me.Label1298 = New System.Windows.Forms.Label()
        Me.Label1299 = New System.Windows.Forms.Label()
        Me.Label1300 = New System.Windows.Forms.Label()
        Me.Label1301 = New System.Windows.Forms.Label()
        Me.Label1302 = New System.Windows.Forms.Label()
        Me.Label1303 = New System.Windows.Forms.Label()
        Me.Label1304 = New System.Windows.Forms.Label()
        Me.Label1305 = New System.Windows.Forms.Label()
        Me.Label1306 = New System.Windows.Forms.Label()
        Me.Label1307 = New System.Windows.Forms.Label()
        Me.Label1308 = New System.Windows.Forms.Label()
        Me.Label1309 = New System.Windows.Forms.Label()
        Me.Label1310 = New System.Windows.Forms.Label()
        Me.Label1311 = New System.Windows.Forms.Label()
        Me.Label1312 = New System.Windows.Forms.Label()
        Me.Label1313 = New System.Windows.Forms.Label()
        Me.Label1314 = New System.Windows.Forms.Label()
        Me.Label1315 = New System.Windows.Forms.Label()
        Me.Label1316 = New System.Windows.Forms.Label()
        Me.Label1317 = New System.Windows.Forms.Label()
        Me.Label1318 = New System.Windows.Forms.Label()
        Me.Label1319 = New System.Windows.Forms.Label()
        Me.Label1320 = New System.Windows.Forms.Label()
        Me.Label1321 = New System.Windows.Forms.Label()
        Me.Label1322 = New System.Windows.Forms.Label()
        Me.Label1323 = New System.Windows.Forms.Label()
        Me.Label1324 = New System.Windows.Forms.Label()
        Me.Label1325 = New System.Windows.Forms.Label()
        Me.Label1326 = New System.Windows.Forms.Label()
        Me.Label1327 = New System.Windows.Forms.Label()
        Me.Label1328 = New System.Windows.Forms.Label()
        Me.Label1329 = New System.Windows.Forms.Label()
        Me.Label1330 = New System.Windows.Forms.Label()
        Me.Label1331 = New System.Windows.Forms.Label()
        Me.Label1332 = New System.Windows.Forms.Label()
        Me.Label1333 = New System.Windows.Forms.Label()
        Me.Label1334 = New System.Windows.Forms.Label()
        Me.Label1335 = New System.Windows.Forms.Label()
        Me.Label1336 = New System.Windows.Forms.Label()
        Me.Label1337 = New System.Windows.Forms.Label()
        Me.Label1338 = New System.Windows.Forms.Label()
        Me.Label1339 = New System.Windows.Forms.Label()
        Me.Label1340 = New System.Windows.Forms.Label()
        Me.Label1341 = New System.Windows.Forms.Label()
        Me.Label1342 = New System.Windows.Forms.Label()
        Me.Label1343 = New System.Windows.Forms.Label()
        Me.Label1344 = New System.Windows.Forms.Label()
        Me.Label1345 = New System.Windows.Forms.Label()
        Me.Label1346 = New System.Windows.Forms.Label()
        Me.Label1347 = New System.Windows.Forms.Label()
        Me.Label1348 = New System.Windows.Forms.Label()
        Me.Label1349 = New System.Windows.Forms.Label()
        Me.Label1350 = New System.Windows.Forms.Label()
        Me.Label1351 = New System.Windows.Forms.Label()
        Me.Label1352 = New System.Windows.Forms.Label()
        Me.Label1353 = New System.Windows.Forms.Label()
        Me.Label1354 = New System.Windows.Forms.Label()
        Me.tpAVC6_EnrgConsAlrm = New System.Windows.Forms.TabPage()
        Me.tbAVC6_EnrgConsAlrmOutDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_EnrgConsAlrmInDelay = New System.Windows.Forms.TextBox()
        Me.tbAVC6_EnrgConsAlrmSashMaxOpenTrigger = New System.Windows.Forms.TextBox()
        Me.tbAVC6_EnrgConsAlrmPresenceDetectedState = New System.Windows.Forms.TextBox()
        Me.tbAVC6_EnrgConsAlrmSensorDigitalInput = New System.Windows.Forms.TextBox()
        Me.tbAVC6_EnrgConsAlrmEnabled = New System.Windows.Forms.TextBox()
        Me.tbAVC6_EnrgConsAlrmState = New System.Windows.Forms.TextBox()
        Me.Label1383 = New System.Windows.Forms.Label()
        Me.Label1384 = New System.Windows.Forms.Label()
        Me.Label1385 = New System.Windows.Forms.Label()
        Me.Label1386 = New System.Windows.Forms.Label()
        Me.Label1387 = New System.Windows.Forms.Label()
        Me.Label1388 = New System.Windows.Forms.Label()
        Me.Label1389 = New System.Windows.Forms.Label()
        Me.Label1390 = New System.Windows.Forms.Label()
        Me.Label1391 = New System.Windows.Forms.Label()
        Me.Label1392 = New System.Windows.Forms.Label()
        Me.Label1393 = New System.Windows.Forms.Label()
        Me.Label1394 = New System.Windows.Forms.Label()
        Me.Label1395 = New System.Windows.Forms.Label()
        Me.Label1396 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainMenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrentPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllPagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectPagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigurationSummaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConvertNewFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewHelpInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnCreateOutputFile = New System.Windows.Forms.Button()
        Me.cbEncryptOutputFile = New System.Windows.Forms.CheckBox()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.gbAVC6Config.SuspendLayout
        Me.tcAVC6.SuspendLayout
        Me.tpAVC6_ID.SuspendLayout
        Me.tpAVC6_AI.SuspendLayout
        Me.tcAVC6_aiScale.SuspendLayout
        Me.tpAVC6_aiScale1.SuspendLayout
        Me.tpAVC6_aiScale2.SuspendLayout
        Me.tpAVC6_aiScale3.SuspendLayout
        Me.tpAVC6_aiScale4.SuspendLayout
        Me.tpAVC6_AO.SuspendLayout
        Me.tcAVC6_AnalogOut.SuspendLayout
        Me.tpAVC6_aoScale1.SuspendLayout
        Me.tpAVC6_aoScale2.SuspendLayout
        Me.tpAVC6_aoScale3.SuspendLayout
        Me.tpAVC6_aoScale4.SuspendLayout
        Me.tpAVC6_aoCfg1.SuspendLayout
        Me.tpAVC6_aoCfg2.SuspendLayout
        Me.tpAVC6_aoCfg3.SuspendLayout
        Me.tpAVC6_aoCfg4.SuspendLayout
        Me.tpAVC6_DI.SuspendLayout
        Me.tpAVC6_Alarms.SuspendLayout
        Me.tcAVC6_Alarms.SuspendLayout
        Me.tpAVC6_cfmAlrm.SuspendLayout
        Me.tpAVC6_devAlrm.SuspendLayout
        Me.tpAVC6_LFEC.SuspendLayout
        Me.tpAVC6_Actuator.SuspendLayout
        Me.tpAVC6_CFM.SuspendLayout
        Me.tcAVC6_CFM.SuspendLayout
        Me.tpAVC6_CFMCh1.SuspendLayout
        Me.tpAVC6_CFMCh2.SuspendLayout
        Me.tpAVC6_DisplayUnits.SuspendLayout
        Me.tpAVC6_BACnet.SuspendLayout
        Me.tpAVC6_ControlSettings.SuspendLayout
        Me.tpAVC6_EPI.SuspendLayout
        Me.tpAVC6_FHPurge.SuspendLayout
        Me.tpAVC6_sashDef.SuspendLayout
        Me.TabPage1.SuspendLayout
        Me.tcAVC6_HoodStateTable.SuspendLayout
        Me.tpAVC6_RelayOutput.SuspendLayout
        Me.tpAVC6_vavCfg0.SuspendLayout
        Me.tpAVC6_vavCfg1.SuspendLayout
        Me.tpAVC6_vavCfg2.SuspendLayout
        Me.tpAVC6_vavCfg3.SuspendLayout
        Me.tpAVC6_EnrgConsAlrm.SuspendLayout
        Me.MenuStrip1.SuspendLayout
        Me.SuspendLayout
        '
        'gbAVC6Config
        '
        Me.gbAVC6Config.Controls.Add(Me.tcAVC6)
        Me.gbAVC6Config.Location = New System.Drawing.Point(12, 27)
        Me.gbAVC6Config.Name = "gbAVC6Config"
        Me.gbAVC6Config.Size = New System.Drawing.Size(529, 704)
        Me.gbAVC6Config.TabIndex = 2
        Me.gbAVC6Config.TabStop = false
        Me.gbAVC6Config.Text = "AVC6000 Configuration"
        '
        'tcAVC6
        '
        Me.tcAVC6.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.tcAVC6.Controls.Add(Me.tpAVC6_ID)
        Me.tcAVC6.Controls.Add(Me.tpAVC6_AI)
        Me.tcAVC6.Controls.Add(Me.tpAVC6_AO)
        Me.tcAVC6.Controls.Add(Me.tpAVC6_DI)
        Me.tcAVC6.Controls.Add(Me.tpAVC6_Alarms)
        Me.tcAVC6.Controls.Add(Me.tpAVC6_LFEC)
        Me.tcAVC6.Controls.Add(Me.tpAVC6_Actuator)
        Me.tcAVC6.Controls.Add(Me.tpAVC6_CFM)
        Me.tcAVC6.Controls.Add(Me.tpAVC6_DisplayUnits)
        Me.tcAVC6.Controls.Add(Me.tpAVC6_BACnet)
        Me.tcAVC6.Controls.Add(Me.tpAVC6_ControlSettings)
        Me.tcAVC6.Controls.Add(Me.tpAVC6_EPI)
        Me.tcAVC6.Controls.Add(Me.tpAVC6_FHPurge)
        Me.tcAVC6.Controls.Add(Me.tpAVC6_sashDef)
        Me.tcAVC6.Controls.Add(Me.TabPage1)
        Me.tcAVC6.Location = New System.Drawing.Point(6, 14)
        Me.tcAVC6.Multiline = true
        Me.tcAVC6.Name = "tcAVC6"
        Me.tcAVC6.SelectedIndex = 0
        Me.tcAVC6.ShowToolTips = true
        Me.tcAVC6.Size = New System.Drawing.Size(517, 690)
        Me.tcAVC6.TabIndex = 1
        '
        'tpAVC6_ID
        '
        Me.tpAVC6_ID.BackColor = System.Drawing.Color.Cornsilk
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_DevModelString)
        Me.tpAVC6_ID.Controls.Add(Me.Label21)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_ModelOptions)
        Me.tpAVC6_ID.Controls.Add(Me.Label25)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_BTTagNumber)
        Me.tpAVC6_ID.Controls.Add(Me.Label826)
        Me.tpAVC6_ID.Controls.Add(Me.cbAVC6_actuatorType)
        Me.tpAVC6_ID.Controls.Add(Me.Label26)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_bleEnabled)
        Me.tpAVC6_ID.Controls.Add(Me.Label27)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_ActiveChannels)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_bleConfigured)
        Me.tpAVC6_ID.Controls.Add(Me.Label28)
        Me.tpAVC6_ID.Controls.Add(Me.Label29)
        Me.tpAVC6_ID.Controls.Add(Me.Label22)
        Me.tpAVC6_ID.Controls.Add(Me.Label30)
        Me.tpAVC6_ID.Controls.Add(Me.Label24)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_bleRequestsTimeout)
        Me.tpAVC6_ID.Controls.Add(Me.Label31)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_resetBluetoothTimeout)
        Me.tpAVC6_ID.Controls.Add(Me.Label32)
        Me.tpAVC6_ID.Controls.Add(Me.Label830)
        Me.tpAVC6_ID.Controls.Add(Me.Label48)
        Me.tpAVC6_ID.Controls.Add(Me.Label69)
        Me.tpAVC6_ID.Controls.Add(Me.Label62)
        Me.tpAVC6_ID.Controls.Add(Me.Label67)
        Me.tpAVC6_ID.Controls.Add(Me.Label63)
        Me.tpAVC6_ID.Controls.Add(Me.Label70)
        Me.tpAVC6_ID.Controls.Add(Me.Label65)
        Me.tpAVC6_ID.Controls.Add(Me.Label72)
        Me.tpAVC6_ID.Controls.Add(Me.Label66)
        Me.tpAVC6_ID.Controls.Add(Me.Label23)
        Me.tpAVC6_ID.Controls.Add(Me.Label68)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_AccuNetId)
        Me.tpAVC6_ID.Controls.Add(Me.Label684)
        Me.tpAVC6_ID.Controls.Add(Me.Label71)
        Me.tpAVC6_ID.Controls.Add(Me.Label685)
        Me.tpAVC6_ID.Controls.Add(Me.Label824)
        Me.tpAVC6_ID.Controls.Add(Me.Label759)
        Me.tpAVC6_ID.Controls.Add(Me.Label762)
        Me.tpAVC6_ID.Controls.Add(Me.Label814)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_ElecSerialNumber)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_BACnetDeviceId)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_DevMfrDate)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_DevTagString)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_cavSetName4)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_cavSetName3)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_cavSetName2)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_cavSetName1)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_macAddress)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_CpuType)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_CpuIdNumber)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_DisplayVersion)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_CompileDate)
        Me.tpAVC6_ID.Controls.Add(Me.tbAVC6_TransmitterVersion)
        Me.tpAVC6_ID.Controls.Add(Me.Label815)
        Me.tpAVC6_ID.Controls.Add(Me.Label816)
        Me.tpAVC6_ID.Controls.Add(Me.Label817)
        Me.tpAVC6_ID.Controls.Add(Me.Label818)
        Me.tpAVC6_ID.Controls.Add(Me.Label819)
        Me.tpAVC6_ID.Controls.Add(Me.Label820)
        Me.tpAVC6_ID.Controls.Add(Me.Label821)
        Me.tpAVC6_ID.Controls.Add(Me.Label822)
        Me.tpAVC6_ID.Controls.Add(Me.Label823)
        Me.tpAVC6_ID.Controls.Add(Me.Label825)
        Me.tpAVC6_ID.Controls.Add(Me.Label827)
        Me.tpAVC6_ID.Controls.Add(Me.Label828)
        Me.tpAVC6_ID.Controls.Add(Me.Label829)
        Me.tpAVC6_ID.Controls.Add(Me.Label1580)
        Me.tpAVC6_ID.Controls.Add(Me.Label1581)
        Me.tpAVC6_ID.Location = New System.Drawing.Point(4, 73)
        Me.tpAVC6_ID.Name = "tpAVC6_ID"
        Me.tpAVC6_ID.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAVC6_ID.Size = New System.Drawing.Size(509, 613)
        Me.tpAVC6_ID.TabIndex = 0
        Me.tpAVC6_ID.Text = "Device Identification"
        '
        'tbAVC6_DevModelString
        '
        Me.tbAVC6_DevModelString.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_DevModelString.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.tbAVC6_DevModelString.Location = New System.Drawing.Point(169, 327)
        Me.tbAVC6_DevModelString.Name = "tbAVC6_DevModelString"
        Me.tbAVC6_DevModelString.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_DevModelString.TabIndex = 31
        Me.tbAVC6_DevModelString.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = true
        Me.Label21.Location = New System.Drawing.Point(75, 565)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(89, 13)
        Me.Label21.TabIndex = 65
        Me.Label21.Text = "BT Auto-Refresh:"
        '
        'tbAVC6_ModelOptions
        '
        Me.tbAVC6_ModelOptions.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_ModelOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.tbAVC6_ModelOptions.Location = New System.Drawing.Point(280, 327)
        Me.tbAVC6_ModelOptions.Name = "tbAVC6_ModelOptions"
        Me.tbAVC6_ModelOptions.Size = New System.Drawing.Size(54, 20)
        Me.tbAVC6_ModelOptions.TabIndex = 64
        Me.tbAVC6_ModelOptions.Visible = false
        '
        'Label25
        '
        Me.Label25.AutoSize = true
        Me.Label25.Location = New System.Drawing.Point(82, 96)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(82, 13)
        Me.Label25.TabIndex = 61
        Me.Label25.Text = "Display Version:"
        '
        'tbAVC6_BTTagNumber
        '
        Me.tbAVC6_BTTagNumber.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_BTTagNumber.Location = New System.Drawing.Point(169, 458)
        Me.tbAVC6_BTTagNumber.Name = "tbAVC6_BTTagNumber"
        Me.tbAVC6_BTTagNumber.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_BTTagNumber.TabIndex = 20
        Me.tbAVC6_BTTagNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label826
        '
        Me.Label826.AutoSize = true
        Me.Label826.Location = New System.Drawing.Point(87, 461)
        Me.Label826.Name = "Label826"
        Me.Label826.Size = New System.Drawing.Size(77, 13)
        Me.Label826.TabIndex = 3
        Me.Label826.Text = "BT Tag Name:"
        '
        'cbAVC6_actuatorType
        '
        Me.cbAVC6_actuatorType.BackColor = System.Drawing.SystemColors.Window
        Me.cbAVC6_actuatorType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cbAVC6_actuatorType.FormattingEnabled = true
        Me.cbAVC6_actuatorType.Items.AddRange(New Object() {"03", "05", "07"})
        Me.cbAVC6_actuatorType.Location = New System.Drawing.Point(230, 327)
        Me.cbAVC6_actuatorType.Name = "cbAVC6_actuatorType"
        Me.cbAVC6_actuatorType.Size = New System.Drawing.Size(42, 21)
        Me.cbAVC6_actuatorType.TabIndex = 63
        Me.cbAVC6_actuatorType.Visible = false
        '
        'Label26
        '
        Me.Label26.AutoSize = true
        Me.Label26.Location = New System.Drawing.Point(86, 70)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(78, 13)
        Me.Label26.TabIndex = 60
        Me.Label26.Text = "Firmware Date:"
        '
        'tbAVC6_bleEnabled
        '
        Me.tbAVC6_bleEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_bleEnabled.Location = New System.Drawing.Point(169, 484)
        Me.tbAVC6_bleEnabled.Name = "tbAVC6_bleEnabled"
        Me.tbAVC6_bleEnabled.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_bleEnabled.TabIndex = 21
        Me.tbAVC6_bleEnabled.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = true
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label27.Location = New System.Drawing.Point(340, 432)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(142, 13)
        Me.Label27.TabIndex = 59
        Me.Label27.Text = "(Number of Active Channels)"
        '
        'tbAVC6_ActiveChannels
        '
        Me.tbAVC6_ActiveChannels.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_ActiveChannels.Location = New System.Drawing.Point(169, 432)
        Me.tbAVC6_ActiveChannels.Name = "tbAVC6_ActiveChannels"
        Me.tbAVC6_ActiveChannels.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_ActiveChannels.TabIndex = 58
        Me.tbAVC6_ActiveChannels.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_bleConfigured
        '
        Me.tbAVC6_bleConfigured.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_bleConfigured.Location = New System.Drawing.Point(169, 510)
        Me.tbAVC6_bleConfigured.Name = "tbAVC6_bleConfigured"
        Me.tbAVC6_bleConfigured.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_bleConfigured.TabIndex = 22
        Me.tbAVC6_bleConfigured.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.AutoSize = true
        Me.Label28.Location = New System.Drawing.Point(77, 435)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(87, 13)
        Me.Label28.TabIndex = 57
        Me.Label28.Text = "Active Channels:"
        '
        'Label29
        '
        Me.Label29.AutoSize = true
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label29.Location = New System.Drawing.Point(340, 406)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(116, 13)
        Me.Label29.TabIndex = 56
        Me.Label29.Text = "(Device Serial Number)"
        '
        'Label22
        '
        Me.Label22.AutoSize = true
        Me.Label22.Location = New System.Drawing.Point(56, 539)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(108, 13)
        Me.Label22.TabIndex = 64
        Me.Label22.Text = "BT Request Timeout:"
        '
        'Label30
        '
        Me.Label30.AutoSize = true
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label30.Location = New System.Drawing.Point(340, 380)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(100, 13)
        Me.Label30.TabIndex = 55
        Me.Label30.Text = "(BACnet Device ID)"
        '
        'Label24
        '
        Me.Label24.AutoSize = true
        Me.Label24.Location = New System.Drawing.Point(98, 487)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(66, 13)
        Me.Label24.TabIndex = 62
        Me.Label24.Text = "BT Enabled:"
        '
        'tbAVC6_bleRequestsTimeout
        '
        Me.tbAVC6_bleRequestsTimeout.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_bleRequestsTimeout.Location = New System.Drawing.Point(169, 536)
        Me.tbAVC6_bleRequestsTimeout.Name = "tbAVC6_bleRequestsTimeout"
        Me.tbAVC6_bleRequestsTimeout.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_bleRequestsTimeout.TabIndex = 23
        Me.tbAVC6_bleRequestsTimeout.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.AutoSize = true
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label31.Location = New System.Drawing.Point(340, 354)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(133, 13)
        Me.Label31.TabIndex = 54
        Me.Label31.Text = "(Date of Mfr [since epoch])"
        '
        'tbAVC6_resetBluetoothTimeout
        '
        Me.tbAVC6_resetBluetoothTimeout.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_resetBluetoothTimeout.Location = New System.Drawing.Point(169, 562)
        Me.tbAVC6_resetBluetoothTimeout.Name = "tbAVC6_resetBluetoothTimeout"
        Me.tbAVC6_resetBluetoothTimeout.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_resetBluetoothTimeout.TabIndex = 44
        Me.tbAVC6_resetBluetoothTimeout.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.AutoSize = true
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label32.Location = New System.Drawing.Point(340, 330)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(82, 13)
        Me.Label32.TabIndex = 53
        Me.Label32.Text = "(Model Number)"
        '
        'Label830
        '
        Me.Label830.AutoSize = true
        Me.Label830.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label830.Location = New System.Drawing.Point(341, 562)
        Me.Label830.Name = "Label830"
        Me.Label830.Size = New System.Drawing.Size(132, 13)
        Me.Label830.TabIndex = 45
        Me.Label830.Text = "(BT Auto Refresh Time [s])"
        '
        'Label48
        '
        Me.Label48.AutoSize = true
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label48.Location = New System.Drawing.Point(341, 301)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(120, 13)
        Me.Label48.TabIndex = 52
        Me.Label48.Text = "(User Configured Name)"
        '
        'Label69
        '
        Me.Label69.AutoSize = true
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label69.Location = New System.Drawing.Point(341, 536)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(130, 13)
        Me.Label69.TabIndex = 43
        Me.Label69.Text = "(BT Requests Timeout [s])"
        '
        'Label62
        '
        Me.Label62.AutoSize = true
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label62.Location = New System.Drawing.Point(341, 275)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(74, 13)
        Me.Label62.TabIndex = 51
        Me.Label62.Text = "(CAV 3 Name)"
        '
        'Label67
        '
        Me.Label67.AutoSize = true
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label67.Location = New System.Drawing.Point(341, 588)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(69, 13)
        Me.Label67.TabIndex = 47
        Me.Label67.Text = "(AccuNet ID)"
        '
        'Label63
        '
        Me.Label63.AutoSize = true
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label63.Location = New System.Drawing.Point(341, 249)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(74, 13)
        Me.Label63.TabIndex = 50
        Me.Label63.Text = "(CAV 2 Name)"
        '
        'Label70
        '
        Me.Label70.AutoSize = true
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label70.Location = New System.Drawing.Point(341, 510)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(104, 13)
        Me.Label70.TabIndex = 42
        Me.Label70.Text = "(BT Configured Flag)"
        '
        'Label65
        '
        Me.Label65.AutoSize = true
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label65.Location = New System.Drawing.Point(341, 223)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(74, 13)
        Me.Label65.TabIndex = 49
        Me.Label65.Text = "(CAV 1 Name)"
        '
        'Label72
        '
        Me.Label72.AutoSize = true
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label72.Location = New System.Drawing.Point(341, 458)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(80, 13)
        Me.Label72.TabIndex = 40
        Me.Label72.Text = "(BT Tag Name)"
        '
        'Label66
        '
        Me.Label66.AutoSize = true
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label66.Location = New System.Drawing.Point(340, 197)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(74, 13)
        Me.Label66.TabIndex = 48
        Me.Label66.Text = "(CAV 0 Name)"
        '
        'Label23
        '
        Me.Label23.AutoSize = true
        Me.Label23.Location = New System.Drawing.Point(86, 513)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(78, 13)
        Me.Label23.TabIndex = 63
        Me.Label23.Text = "BT Configured:"
        '
        'Label68
        '
        Me.Label68.AutoSize = true
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label68.Location = New System.Drawing.Point(340, 171)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(113, 13)
        Me.Label68.TabIndex = 46
        Me.Label68.Text = "(MAC Address [1-127])"
        '
        'tbAVC6_AccuNetId
        '
        Me.tbAVC6_AccuNetId.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_AccuNetId.Location = New System.Drawing.Point(169, 588)
        Me.tbAVC6_AccuNetId.Name = "tbAVC6_AccuNetId"
        Me.tbAVC6_AccuNetId.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_AccuNetId.TabIndex = 25
        Me.tbAVC6_AccuNetId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label684
        '
        Me.Label684.AutoSize = true
        Me.Label684.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label684.Location = New System.Drawing.Point(341, 145)
        Me.Label684.Name = "Label684"
        Me.Label684.Size = New System.Drawing.Size(62, 13)
        Me.Label684.TabIndex = 39
        Me.Label684.Text = "(CPU Type)"
        '
        'Label71
        '
        Me.Label71.AutoSize = true
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label71.Location = New System.Drawing.Point(340, 484)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(92, 13)
        Me.Label71.TabIndex = 41
        Me.Label71.Text = "(BT Enabled Flag)"
        '
        'Label685
        '
        Me.Label685.AutoSize = true
        Me.Label685.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label685.Location = New System.Drawing.Point(341, 119)
        Me.Label685.Name = "Label685"
        Me.Label685.Size = New System.Drawing.Size(49, 13)
        Me.Label685.TabIndex = 38
        Me.Label685.Text = "(CPU ID)"
        '
        'Label824
        '
        Me.Label824.AutoSize = true
        Me.Label824.Location = New System.Drawing.Point(88, 591)
        Me.Label824.Name = "Label824"
        Me.Label824.Size = New System.Drawing.Size(76, 13)
        Me.Label824.TabIndex = 5
        Me.Label824.Text = "AimAccunetId:"
        '
        'Label759
        '
        Me.Label759.AutoSize = true
        Me.Label759.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label759.Location = New System.Drawing.Point(341, 93)
        Me.Label759.Name = "Label759"
        Me.Label759.Size = New System.Drawing.Size(85, 13)
        Me.Label759.TabIndex = 37
        Me.Label759.Text = "(Display Version)"
        '
        'Label762
        '
        Me.Label762.AutoSize = true
        Me.Label762.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label762.Location = New System.Drawing.Point(341, 67)
        Me.Label762.Name = "Label762"
        Me.Label762.Size = New System.Drawing.Size(119, 13)
        Me.Label762.TabIndex = 36
        Me.Label762.Text = "(Firmware Version Time)"
        '
        'Label814
        '
        Me.Label814.AutoSize = true
        Me.Label814.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label814.Location = New System.Drawing.Point(340, 41)
        Me.Label814.Name = "Label814"
        Me.Label814.Size = New System.Drawing.Size(140, 13)
        Me.Label814.TabIndex = 35
        Me.Label814.Text = "(Firmware Version and Date)"
        '
        'tbAVC6_ElecSerialNumber
        '
        Me.tbAVC6_ElecSerialNumber.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_ElecSerialNumber.Location = New System.Drawing.Point(169, 406)
        Me.tbAVC6_ElecSerialNumber.Name = "tbAVC6_ElecSerialNumber"
        Me.tbAVC6_ElecSerialNumber.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_ElecSerialNumber.TabIndex = 34
        Me.tbAVC6_ElecSerialNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_BACnetDeviceId
        '
        Me.tbAVC6_BACnetDeviceId.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_BACnetDeviceId.Location = New System.Drawing.Point(169, 380)
        Me.tbAVC6_BACnetDeviceId.Name = "tbAVC6_BACnetDeviceId"
        Me.tbAVC6_BACnetDeviceId.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_BACnetDeviceId.TabIndex = 33
        Me.tbAVC6_BACnetDeviceId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_DevMfrDate
        '
        Me.tbAVC6_DevMfrDate.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_DevMfrDate.Location = New System.Drawing.Point(169, 354)
        Me.tbAVC6_DevMfrDate.Name = "tbAVC6_DevMfrDate"
        Me.tbAVC6_DevMfrDate.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_DevMfrDate.TabIndex = 32
        Me.tbAVC6_DevMfrDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_DevTagString
        '
        Me.tbAVC6_DevTagString.Location = New System.Drawing.Point(169, 301)
        Me.tbAVC6_DevTagString.Name = "tbAVC6_DevTagString"
        Me.tbAVC6_DevTagString.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_DevTagString.TabIndex = 30
        Me.tbAVC6_DevTagString.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_cavSetName4
        '
        Me.tbAVC6_cavSetName4.Location = New System.Drawing.Point(169, 275)
        Me.tbAVC6_cavSetName4.Name = "tbAVC6_cavSetName4"
        Me.tbAVC6_cavSetName4.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_cavSetName4.TabIndex = 29
        Me.tbAVC6_cavSetName4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_cavSetName3
        '
        Me.tbAVC6_cavSetName3.Location = New System.Drawing.Point(169, 249)
        Me.tbAVC6_cavSetName3.Name = "tbAVC6_cavSetName3"
        Me.tbAVC6_cavSetName3.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_cavSetName3.TabIndex = 28
        Me.tbAVC6_cavSetName3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_cavSetName2
        '
        Me.tbAVC6_cavSetName2.Location = New System.Drawing.Point(169, 223)
        Me.tbAVC6_cavSetName2.Name = "tbAVC6_cavSetName2"
        Me.tbAVC6_cavSetName2.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_cavSetName2.TabIndex = 27
        Me.tbAVC6_cavSetName2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_cavSetName1
        '
        Me.tbAVC6_cavSetName1.Location = New System.Drawing.Point(169, 197)
        Me.tbAVC6_cavSetName1.Name = "tbAVC6_cavSetName1"
        Me.tbAVC6_cavSetName1.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_cavSetName1.TabIndex = 26
        Me.tbAVC6_cavSetName1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_macAddress
        '
        Me.tbAVC6_macAddress.Location = New System.Drawing.Point(169, 171)
        Me.tbAVC6_macAddress.Name = "tbAVC6_macAddress"
        Me.tbAVC6_macAddress.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_macAddress.TabIndex = 24
        Me.tbAVC6_macAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_CpuType
        '
        Me.tbAVC6_CpuType.Location = New System.Drawing.Point(169, 145)
        Me.tbAVC6_CpuType.Name = "tbAVC6_CpuType"
        Me.tbAVC6_CpuType.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_CpuType.TabIndex = 19
        Me.tbAVC6_CpuType.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_CpuIdNumber
        '
        Me.tbAVC6_CpuIdNumber.Location = New System.Drawing.Point(169, 119)
        Me.tbAVC6_CpuIdNumber.Name = "tbAVC6_CpuIdNumber"
        Me.tbAVC6_CpuIdNumber.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_CpuIdNumber.TabIndex = 18
        Me.tbAVC6_CpuIdNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_DisplayVersion
        '
        Me.tbAVC6_DisplayVersion.BackColor = System.Drawing.Color.Gainsboro
        Me.tbAVC6_DisplayVersion.Location = New System.Drawing.Point(169, 93)
        Me.tbAVC6_DisplayVersion.Name = "tbAVC6_DisplayVersion"
        Me.tbAVC6_DisplayVersion.ReadOnly = true
        Me.tbAVC6_DisplayVersion.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_DisplayVersion.TabIndex = 17
        Me.tbAVC6_DisplayVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_CompileDate
        '
        Me.tbAVC6_CompileDate.BackColor = System.Drawing.Color.Gainsboro
        Me.tbAVC6_CompileDate.Location = New System.Drawing.Point(169, 67)
        Me.tbAVC6_CompileDate.Name = "tbAVC6_CompileDate"
        Me.tbAVC6_CompileDate.ReadOnly = true
        Me.tbAVC6_CompileDate.Size = New System.Drawing.Size(165, 20)
        Me.tbAVC6_CompileDate.TabIndex = 16
        Me.tbAVC6_CompileDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_TransmitterVersion
        '
        Me.tbAVC6_TransmitterVersion.BackColor = System.Drawing.Color.Gainsboro
        Me.tbAVC6_TransmitterVersion.Location = New System.Drawing.Point(169, 41)
    End Sub

End Class
