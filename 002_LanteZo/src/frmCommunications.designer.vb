Partial Class frmCommunications
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCommunications))
		Me.Label2 = New System.Windows.Forms.Label()
		Me.gbCommandButtons = New System.Windows.Forms.GroupBox()
		Me.TabControl1 = New System.Windows.Forms.TabControl()
		Me.ValveCommands = New System.Windows.Forms.TabPage()
		Me.gbGARVIDEXCommands = New System.Windows.Forms.GroupBox()
		Me.btnGARVIDEX_bleConfig1 = New System.Windows.Forms.Button()
		Me.cmsCommandButtons = New System.Windows.Forms.ContextMenuStrip(Me.components)
		Me.SetAsSoftKey1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.SetAsSoftKey2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.SetAsSoftKey3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.SetAsSoftKey4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.btnDemoMode = New System.Windows.Forms.Button()
		Me.btn_actCh = New System.Windows.Forms.Button()
		Me.btn_bacDevId = New System.Windows.Forms.Button()
		Me.btn_filtc = New System.Windows.Forms.Button()
		Me.btn_bacBaud = New System.Windows.Forms.Button()
		Me.btn_flUnits = New System.Windows.Forms.Button()
		Me.btn_mfrDate = New System.Windows.Forms.Button()
		Me.btn_modelString = New System.Windows.Forms.Button()
		Me.btn_ftune = New System.Windows.Forms.Button()
		Me.btn_tagString = New System.Windows.Forms.Button()
		Me.btn_lfecOn = New System.Windows.Forms.Button()
		Me.btn_eSn = New System.Windows.Forms.Button()
		Me.btn_lfecOff = New System.Windows.Forms.Button()
		Me.btn_cpuType = New System.Windows.Forms.Button()
		Me.btn_lfecCut = New System.Windows.Forms.Button()
		Me.btn_flshCnt = New System.Windows.Forms.Button()
		Me.btn_fCut = New System.Windows.Forms.Button()
		Me.btn_flowStatus = New System.Windows.Forms.Button()
		Me.btn_MaxCfm = New System.Windows.Forms.Button()
		Me.btn_usbStatus = New System.Windows.Forms.Button()
		Me.btn_cfmCal_1 = New System.Windows.Forms.Button()
		Me.btn_flDirty = New System.Windows.Forms.Button()
		Me.btn_adjCfm = New System.Windows.Forms.Button()
		Me.btn_macAddr = New System.Windows.Forms.Button()
		Me.btn_cfmCal_0 = New System.Windows.Forms.Button()
		Me.btn_bacStatus = New System.Windows.Forms.Button()
		Me.btnGetAllCalls = New System.Windows.Forms.Button()
		Me.btn_aoScale = New System.Windows.Forms.Button()
		Me.btn_fArea = New System.Windows.Forms.Button()
		Me.btn_aoCfg = New System.Windows.Forms.Button()
		Me.btn_cpuPass = New System.Windows.Forms.Button()
		Me.btn_aoPoll = New System.Windows.Forms.Button()
		Me.btn_cpuId = New System.Windows.Forms.Button()
		Me.btn_sysInfo1 = New System.Windows.Forms.Button()
		Me.btn_rawHz = New System.Windows.Forms.Button()
		Me.btn_version = New System.Windows.Forms.Button()
		Me.gbGARVIDEXCalls = New System.Windows.Forms.GroupBox()
		Me.btnGARVIDEX_restBluetooth = New System.Windows.Forms.Button()
		Me.btn_flshRest = New System.Windows.Forms.Button()
		Me.btn_mark = New System.Windows.Forms.Button()
		Me.btn_flshWrite = New System.Windows.Forms.Button()
		Me.btn_sysReset = New System.Windows.Forms.Button()
		Me.btn_dataDump = New System.Windows.Forms.Button()
		Me.btn_flshDflt = New System.Windows.Forms.Button()
		Me.btn_bslReq = New System.Windows.Forms.Button()
		Me.AimCommands = New System.Windows.Forms.TabPage()
		Me.gbAIMCalls = New System.Windows.Forms.GroupBox()
		Me.btnAimFlshRest = New System.Windows.Forms.Button()
		Me.Button38 = New System.Windows.Forms.Button()
		Me.btnAimFlshWrite = New System.Windows.Forms.Button()
		Me.Button40 = New System.Windows.Forms.Button()
		Me.Button41 = New System.Windows.Forms.Button()
		Me.btnAimFlshDflt = New System.Windows.Forms.Button()
		Me.Button43 = New System.Windows.Forms.Button()
		Me.gbAIMCommands = New System.Windows.Forms.GroupBox()
		Me.Button2 = New System.Windows.Forms.Button()
		Me.btnAimTotalizerList = New System.Windows.Forms.Button()
		Me.btnAimSum = New System.Windows.Forms.Button()
		Me.btnAimTotalizer = New System.Windows.Forms.Button()
		Me.Button4 = New System.Windows.Forms.Button()
		Me.btnAimNodeMap = New System.Windows.Forms.Button()
		Me.btnAimVarOut = New System.Windows.Forms.Button()
		Me.btnAimAccunetId = New System.Windows.Forms.Button()
		Me.Button6 = New System.Windows.Forms.Button()
		Me.Button7 = New System.Windows.Forms.Button()
		Me.Button8 = New System.Windows.Forms.Button()
		Me.Button9 = New System.Windows.Forms.Button()
		Me.Button10 = New System.Windows.Forms.Button()
		Me.Button11 = New System.Windows.Forms.Button()
		Me.btnAimProbe = New System.Windows.Forms.Button()
		Me.Button13 = New System.Windows.Forms.Button()
		Me.btnAimName = New System.Windows.Forms.Button()
		Me.Button15 = New System.Windows.Forms.Button()
		Me.Button16 = New System.Windows.Forms.Button()
		Me.Button17 = New System.Windows.Forms.Button()
		Me.Button18 = New System.Windows.Forms.Button()
		Me.Button19 = New System.Windows.Forms.Button()
		Me.Button20 = New System.Windows.Forms.Button()
		Me.btnAimCpuType = New System.Windows.Forms.Button()
		Me.Button22 = New System.Windows.Forms.Button()
		Me.Button24 = New System.Windows.Forms.Button()
		Me.btnAimFlshCnt = New System.Windows.Forms.Button()
		Me.btnAimFlDirty = New System.Windows.Forms.Button()
		Me.btnAimRequestAll = New System.Windows.Forms.Button()
		Me.Button29 = New System.Windows.Forms.Button()
		Me.btnAimCpuId = New System.Windows.Forms.Button()
		Me.btnAimHostEsn = New System.Windows.Forms.Button()
		Me.btnAimVersion = New System.Windows.Forms.Button()
		Me.btnAimEsn = New System.Windows.Forms.Button()
		Me.Button34 = New System.Windows.Forms.Button()
		Me.Button35 = New System.Windows.Forms.Button()
		Me.Button36 = New System.Windows.Forms.Button()
		Me.AVC6000Commands = New System.Windows.Forms.TabPage()
		Me.gbAVC6Commands = New System.Windows.Forms.GroupBox()
		Me.btnAVC5_sysInfo1 = New System.Windows.Forms.Button()
		Me.Button1 = New System.Windows.Forms.Button()
		Me.btnAVC5_diCfg = New System.Windows.Forms.Button()
		Me.btnAVC5_BACnetFHSetpoint = New System.Windows.Forms.Button()
		Me.btnAVC5_EnrgConsAlrm = New System.Windows.Forms.Button()
		Me.btnAVC5_bleConfig1 = New System.Windows.Forms.Button()
		Me.btnAVC5_vavCfg = New System.Windows.Forms.Button()
		Me.btnAVC5_setClk = New System.Windows.Forms.Button()
		Me.btnAVC5_purgeCfg = New System.Windows.Forms.Button()
		Me.btnAVC5_sashDef = New System.Windows.Forms.Button()
		Me.btnAVC5_KpCal = New System.Windows.Forms.Button()
		Me.btnAVC5_KiCal = New System.Windows.Forms.Button()
		Me.btnAVC5_cavSetName = New System.Windows.Forms.Button()
		Me.btnAVC5_vlvId = New System.Windows.Forms.Button()
		Me.btnAVC5_aiScale = New System.Windows.Forms.Button()
		Me.btnAVC5_cfmBiasSet = New System.Windows.Forms.Button()
		Me.btnAVC5_devAlrm = New System.Windows.Forms.Button()
		Me.btnAVC5_cfmAlrm = New System.Windows.Forms.Button()
		Me.btnAVC5_actOvr = New System.Windows.Forms.Button()
		Me.btnAVC5_actLimit = New System.Windows.Forms.Button()
		Me.btnAVC5_cavSet = New System.Windows.Forms.Button()
		Me.btnAVC5_flPid = New System.Windows.Forms.Button()
		Me.btnACV5_macAddr = New System.Windows.Forms.Button()
		Me.btnAVC5_pidFlow = New System.Windows.Forms.Button()
		Me.btnAVC5_doSet = New System.Windows.Forms.Button()
		Me.btnAVC5_diPoll = New System.Windows.Forms.Button()
		Me.btnAVC5aiPoll = New System.Windows.Forms.Button()
		Me.btnAVC5_avSet = New System.Windows.Forms.Button()
		Me.btn_AVC5actCh = New System.Windows.Forms.Button()
		Me.btnAVC5_bacDevId = New System.Windows.Forms.Button()
		Me.btnAVC5_filtc = New System.Windows.Forms.Button()
		Me.btnAVC5_bacBaud = New System.Windows.Forms.Button()
		Me.btnAVC5_flUnits = New System.Windows.Forms.Button()
		Me.btnAVC5_mfrDate = New System.Windows.Forms.Button()
		Me.btnAVC5_modelString = New System.Windows.Forms.Button()
		Me.btnAVC5_ftune = New System.Windows.Forms.Button()
		Me.btnAVC5_tagString = New System.Windows.Forms.Button()
		Me.btnAVC5_lfecOn = New System.Windows.Forms.Button()
		Me.btnAVC5_eSn = New System.Windows.Forms.Button()
		Me.btnAVC5_lfecOff = New System.Windows.Forms.Button()
		Me.btnAVC5_cpuType = New System.Windows.Forms.Button()
		Me.btnAVC5_lfecCut = New System.Windows.Forms.Button()
		Me.btnAVC5_flshCnt = New System.Windows.Forms.Button()
		Me.btnAVC5_fCut = New System.Windows.Forms.Button()
		Me.btnAVC5_flow = New System.Windows.Forms.Button()
		Me.btnAVC5_MaxCfm = New System.Windows.Forms.Button()
		Me.btnAVC5_usbStatus = New System.Windows.Forms.Button()
		Me.btnAVC5_cfmCal_1 = New System.Windows.Forms.Button()
		Me.btnAVC5_flDirty = New System.Windows.Forms.Button()
		Me.btn_AVC5adjCfm = New System.Windows.Forms.Button()
		Me.btnAVC5_flFact = New System.Windows.Forms.Button()
		Me.btnAVC5_cfmCal_0 = New System.Windows.Forms.Button()
		Me.btnAVC5_bacStatus = New System.Windows.Forms.Button()
		Me.btnAVC5_aoScale = New System.Windows.Forms.Button()
		Me.btnAVC5_fArea = New System.Windows.Forms.Button()
		Me.btnAVC5_AoCfg = New System.Windows.Forms.Button()
		Me.btnAVC5_cpuPass = New System.Windows.Forms.Button()
		Me.btnAVC5aoPoll = New System.Windows.Forms.Button()
		Me.btnAVC5_cpuId = New System.Windows.Forms.Button()
		Me.btnAVC5_flSafeSet = New System.Windows.Forms.Button()
		Me.btnAVC5RawHz = New System.Windows.Forms.Button()
		Me.btnAVC5_version = New System.Windows.Forms.Button()
		Me.gbAVC6Calls = New System.Windows.Forms.GroupBox()
		Me.btnAVC5_resetBluetooth = New System.Windows.Forms.Button()
		Me.btnTestFunction = New System.Windows.Forms.Button()
		Me.btnAVC5_flshRest = New System.Windows.Forms.Button()
		Me.btnAVC5_Mark = New System.Windows.Forms.Button()
		Me.btnAVC5_flshWrite = New System.Windows.Forms.Button()
		Me.btnAVC5_sysReset = New System.Windows.Forms.Button()
		Me.btnAVC5_dataDump = New System.Windows.Forms.Button()
		Me.btnAVC5_flshDflt = New System.Windows.Forms.Button()
		Me.btnAVC5_bslReq = New System.Windows.Forms.Button()
		Me.btnSend = New System.Windows.Forms.Button()
		Me.txtReceived = New System.Windows.Forms.TextBox()
		Me.txtSend = New System.Windows.Forms.TextBox()
		Me.lblReceivedError = New System.Windows.Forms.Label()
		Me.btnBTConnect = New System.Windows.Forms.Button()
		Me.btnAVC5_demoMode = New System.Windows.Forms.Button()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.txtTmrPullInt = New System.Windows.Forms.TextBox()
		Me.chkPull = New System.Windows.Forms.CheckBox()
		Me.btnSoftKey1 = New System.Windows.Forms.Button()
		Me.btnSoftKey5 = New System.Windows.Forms.Button()
		Me.btnSoftKey2 = New System.Windows.Forms.Button()
		Me.btnSoftkey3 = New System.Windows.Forms.Button()
		Me.btnSoftKey4 = New System.Windows.Forms.Button()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.chkRemoveFileEncryption = New System.Windows.Forms.CheckBox()
		Me.chkFactoryMode = New System.Windows.Forms.CheckBox()
		Me.chkShowAllComm = New System.Windows.Forms.CheckBox()
		Me.chkDebugMode = New System.Windows.Forms.CheckBox()
		Me.cmboComPort = New System.Windows.Forms.ComboBox()
		Me.chkCalibrationMode = New System.Windows.Forms.CheckBox()
		Me.chkDebugModeV = New System.Windows.Forms.CheckBox()
		Me.txtMainPollTimerInterval = New System.Windows.Forms.TextBox()
		Me.lbBTDevices = New System.Windows.Forms.ListBox()
		Me.chkWaveformCounters = New System.Windows.Forms.CheckBox()
		Me.btnSetUserLevel = New System.Windows.Forms.Button()
		Me.btnConnect = New System.Windows.Forms.Button()
		Me.cmboComBaud = New System.Windows.Forms.ComboBox()
		Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
		Me.btnDisconnect = New System.Windows.Forms.Button()
		Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
		Me.HELPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.QuickHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.VIEWToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.AllParametersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.MainDisplayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.AccuNetListingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.FILECONVERTERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.tmrPush = New System.Windows.Forms.Timer(Me.components)
		Me.gbSoftKeys = New System.Windows.Forms.GroupBox()
		Me.cb5 = New System.Windows.Forms.CheckBox()
		Me.cb4 = New System.Windows.Forms.CheckBox()
		Me.cb3 = New System.Windows.Forms.CheckBox()
		Me.cb2 = New System.Windows.Forms.CheckBox()
		Me.cb1 = New System.Windows.Forms.CheckBox()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.txtPassword = New System.Windows.Forms.TextBox()
		Me.lblShowPassword = New System.Windows.Forms.Label()
		Me.chkLogTxRequests = New System.Windows.Forms.CheckBox()
		Me.chkLogRxErrors = New System.Windows.Forms.CheckBox()
		Me.tmr500a = New System.Windows.Forms.Timer(Me.components)
		Me.Label5 = New System.Windows.Forms.Label()
		Me.chkLogRx = New System.Windows.Forms.CheckBox()
		Me.btnLocateDevice = New System.Windows.Forms.Button()
		Me.pbAVCConnect = New System.Windows.Forms.ProgressBar()
		Me.btnStartScanningForDevices = New System.Windows.Forms.Button()
		Me.cmboComBT = New System.Windows.Forms.ComboBox()
		Me.lblNumberOfUnitsFound = New System.Windows.Forms.Label()
		Me.txtMinRssi = New System.Windows.Forms.TextBox()
		Me.RbSigStrengthUltraLow = New System.Windows.Forms.RadioButton()
		Me.RbSigStrengthUltraHigh = New System.Windows.Forms.RadioButton()
		Me.RbSigStrengthHigh = New System.Windows.Forms.RadioButton()
		Me.RbSigStrengthMid = New System.Windows.Forms.RadioButton()
		Me.RbSigStrengthLow = New System.Windows.Forms.RadioButton()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.tmrBluetoothConnectionTimer = New System.Windows.Forms.Timer(Me.components)
		Me.btnBluetoothDisconnect = New System.Windows.Forms.Button()
		Me.pbBluetoothScanProgress = New System.Windows.Forms.ProgressBar()
		Me.tmrBluetoothScanTimer = New System.Windows.Forms.Timer(Me.components)
		Me.txtConnectProgress = New System.Windows.Forms.Label()
		Me.gbUSBConnection = New System.Windows.Forms.GroupBox()
		Me.lbUSBDevices = New System.Windows.Forms.ListBox()
		Me.lblNumberOfUSBDevicesFound = New System.Windows.Forms.Label()
		Me.gbBTConnection = New System.Windows.Forms.GroupBox()
		Me.btnScanForBTDevicesLevel0 = New System.Windows.Forms.Button()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.lblShowBTPassword = New System.Windows.Forms.Label()
		Me.txtBTPassword = New System.Windows.Forms.TextBox()
		Me.pnlRSSISelect = New System.Windows.Forms.Panel()
		Me.PnlSignalStrength = New System.Windows.Forms.Panel()
		Me.pnlCommForm = New System.Windows.Forms.Panel()
		Me.gbBLESignalStrength = New System.Windows.Forms.GroupBox()
		Me.ComboBox1 = New System.Windows.Forms.ComboBox()
		Me.lblBLESignalStrength = New System.Windows.Forms.Label()
		Me.lblRSSI = New System.Windows.Forms.Label()
		Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
		Me.Panel1 = New System.Windows.Forms.Panel()
		Me.tmrUpdateCommPorts = New System.Windows.Forms.Timer(Me.components)
		Me.ss1 = New System.Windows.Forms.StatusStrip()
		Me.ss1PgmRevLevel = New System.Windows.Forms.ToolStripStatusLabel()
		Me.gbCommandButtons.SuspendLayout()
		Me.TabControl1.SuspendLayout()
		Me.ValveCommands.SuspendLayout()
		Me.gbGARVIDEXCommands.SuspendLayout()
		Me.cmsCommandButtons.SuspendLayout()
		Me.gbGARVIDEXCalls.SuspendLayout()
		Me.AimCommands.SuspendLayout()
		Me.gbAIMCalls.SuspendLayout()
		Me.gbAIMCommands.SuspendLayout()
		Me.AVC6000Commands.SuspendLayout()
		Me.gbAVC6Commands.SuspendLayout()
		Me.gbAVC6Calls.SuspendLayout()
		Me.MenuStrip1.SuspendLayout()
		Me.gbSoftKeys.SuspendLayout()
		Me.gbUSBConnection.SuspendLayout()
		Me.gbBTConnection.SuspendLayout()
		Me.pnlRSSISelect.SuspendLayout()
		Me.pnlCommForm.SuspendLayout()
		Me.gbBLESignalStrength.SuspendLayout()
		CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Panel1.SuspendLayout()
		Me.ss1.SuspendLayout()
		Me.SuspendLayout()
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.Location = New System.Drawing.Point(857, 56)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(126, 13)
		Me.Label2.TabIndex = 59
		Me.Label2.Text = "Select Comm Baud Rate:"
		Me.Label2.Visible = False
		'
		'gbCommandButtons
		'
		Me.gbCommandButtons.Controls.Add(Me.TabControl1)
		Me.gbCommandButtons.Controls.Add(Me.btnSend)
		Me.gbCommandButtons.Controls.Add(Me.txtReceived)
		Me.gbCommandButtons.Controls.Add(Me.txtSend)
		Me.gbCommandButtons.Controls.Add(Me.lblReceivedError)
		Me.gbCommandButtons.Enabled = False
		Me.gbCommandButtons.Location = New System.Drawing.Point(6, 213)
		Me.gbCommandButtons.Name = "gbCommandButtons"
		Me.gbCommandButtons.Size = New System.Drawing.Size(804, 381)
		Me.gbCommandButtons.TabIndex = 57
		Me.gbCommandButtons.TabStop = False
		'
		'TabControl1
		'
		Me.TabControl1.Controls.Add(Me.ValveCommands)
		Me.TabControl1.Controls.Add(Me.AimCommands)
		Me.TabControl1.Controls.Add(Me.AVC6000Commands)
		Me.TabControl1.Location = New System.Drawing.Point(11, 71)
		Me.TabControl1.Name = "TabControl1"
		Me.TabControl1.SelectedIndex = 0
		Me.TabControl1.Size = New System.Drawing.Size(787, 307)
		Me.TabControl1.TabIndex = 68
		'
		'ValveCommands
		'
		Me.ValveCommands.BackColor = System.Drawing.Color.OldLace
		Me.ValveCommands.Controls.Add(Me.gbGARVIDEXCommands)
		Me.ValveCommands.Controls.Add(Me.gbGARVIDEXCalls)
		Me.ValveCommands.Location = New System.Drawing.Point(4, 22)
		Me.ValveCommands.Name = "ValveCommands"
		Me.ValveCommands.Padding = New System.Windows.Forms.Padding(3)
		Me.ValveCommands.Size = New System.Drawing.Size(779, 281)
		Me.ValveCommands.TabIndex = 0
		Me.ValveCommands.Text = "GARVIDEX Commands"
		'
		'gbGARVIDEXCommands
		'
		Me.gbGARVIDEXCommands.Controls.Add(Me.btnGARVIDEX_bleConfig1)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btnDemoMode)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_actCh)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_bacDevId)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_filtc)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_bacBaud)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_flUnits)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_mfrDate)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_modelString)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_ftune)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_tagString)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_lfecOn)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_eSn)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_lfecOff)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_cpuType)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_lfecCut)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_flshCnt)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_fCut)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_flowStatus)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_MaxCfm)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_usbStatus)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_cfmCal_1)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_flDirty)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_adjCfm)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_macAddr)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_cfmCal_0)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_bacStatus)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btnGetAllCalls)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_aoScale)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_fArea)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_aoCfg)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_cpuPass)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_aoPoll)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_cpuId)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_sysInfo1)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_rawHz)
		Me.gbGARVIDEXCommands.Controls.Add(Me.btn_version)
		Me.gbGARVIDEXCommands.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.gbGARVIDEXCommands.Location = New System.Drawing.Point(6, 4)
		Me.gbGARVIDEXCommands.Name = "gbGARVIDEXCommands"
		Me.gbGARVIDEXCommands.Size = New System.Drawing.Size(611, 271)
		Me.gbGARVIDEXCommands.TabIndex = 65
		Me.gbGARVIDEXCommands.TabStop = False
		Me.gbGARVIDEXCommands.Text = "GARVIDEX Commands"
		'
		'btnGARVIDEX_bleConfig1
		'
		Me.btnGARVIDEX_bleConfig1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.btnGARVIDEX_bleConfig1.ContextMenuStrip = Me.cmsCommandButtons
		Me.btnGARVIDEX_bleConfig1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnGARVIDEX_bleConfig1.ForeColor = System.Drawing.Color.Green
		Me.btnGARVIDEX_bleConfig1.Location = New System.Drawing.Point(125, 19)
		Me.btnGARVIDEX_bleConfig1.Name = "btnGARVIDEX_bleConfig1"
		Me.btnGARVIDEX_bleConfig1.Size = New System.Drawing.Size(114, 23)
		Me.btnGARVIDEX_bleConfig1.TabIndex = 72
		Me.btnGARVIDEX_bleConfig1.TabStop = False
		Me.btnGARVIDEX_bleConfig1.Text = "bleConfig1"
		Me.ToolTip1.SetToolTip(Me.btnGARVIDEX_bleConfig1, "Returns the configuration data for the Bluetooth module")
		Me.btnGARVIDEX_bleConfig1.UseVisualStyleBackColor = False
		'
		'cmsCommandButtons
		'
		Me.cmsCommandButtons.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetAsSoftKey1ToolStripMenuItem, Me.SetAsSoftKey2ToolStripMenuItem, Me.SetAsSoftKey3ToolStripMenuItem, Me.SetAsSoftKey4ToolStripMenuItem})
		Me.cmsCommandButtons.Name = "cmsCommandButtons"
		Me.cmsCommandButtons.Size = New System.Drawing.Size(162, 92)
		'
		'SetAsSoftKey1ToolStripMenuItem
		'
		Me.SetAsSoftKey1ToolStripMenuItem.Name = "SetAsSoftKey1ToolStripMenuItem"
		Me.SetAsSoftKey1ToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
		Me.SetAsSoftKey1ToolStripMenuItem.Text = "Set As Soft Key 1"
		'
		'SetAsSoftKey2ToolStripMenuItem
		'
		Me.SetAsSoftKey2ToolStripMenuItem.Name = "SetAsSoftKey2ToolStripMenuItem"
		Me.SetAsSoftKey2ToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
		Me.SetAsSoftKey2ToolStripMenuItem.Text = "Set As Soft Key 2"
		'
		'SetAsSoftKey3ToolStripMenuItem
		'
		Me.SetAsSoftKey3ToolStripMenuItem.Name = "SetAsSoftKey3ToolStripMenuItem"
		Me.SetAsSoftKey3ToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
		Me.SetAsSoftKey3ToolStripMenuItem.Text = "Set As Soft Key 3"
		'
		'SetAsSoftKey4ToolStripMenuItem
		'
		Me.SetAsSoftKey4ToolStripMenuItem.Name = "SetAsSoftKey4ToolStripMenuItem"
		Me.SetAsSoftKey4ToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
		Me.SetAsSoftKey4ToolStripMenuItem.Text = "Set As Soft Key 4"
		'
		'btnDemoMode
		'
		Me.btnDemoMode.BackColor = System.Drawing.Color.OldLace
		Me.btnDemoMode.ContextMenuStrip = Me.cmsCommandButtons
		Me.btnDemoMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnDemoMode.ForeColor = System.Drawing.Color.Green
		Me.btnDemoMode.Location = New System.Drawing.Point(485, 106)
		Me.btnDemoMode.Name = "btnDemoMode"
		Me.btnDemoMode.Size = New System.Drawing.Size(114, 23)
		Me.btnDemoMode.TabIndex = 65
		Me.btnDemoMode.TabStop = False
		Me.btnDemoMode.Text = "demoMode"
		Me.ToolTip1.SetToolTip(Me.btnDemoMode, "Toggle random flow generator (0=off)")
		Me.btnDemoMode.UseVisualStyleBackColor = False
		'
		'btn_actCh
		'
		Me.btn_actCh.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_actCh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_actCh.ForeColor = System.Drawing.Color.Green
		Me.btn_actCh.Location = New System.Drawing.Point(5, 19)
		Me.btn_actCh.Name = "btn_actCh"
		Me.btn_actCh.Size = New System.Drawing.Size(114, 23)
		Me.btn_actCh.TabIndex = 33
		Me.btn_actCh.TabStop = False
		Me.btn_actCh.Text = "actCh"
		Me.ToolTip1.SetToolTip(Me.btn_actCh, "Set number of active Mic input channels <0 - 4>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
		Me.btn_actCh.UseVisualStyleBackColor = True
		'
		'btn_bacDevId
		'
		Me.btn_bacDevId.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_bacDevId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_bacDevId.ForeColor = System.Drawing.Color.Green
		Me.btn_bacDevId.Location = New System.Drawing.Point(3, 193)
		Me.btn_bacDevId.Name = "btn_bacDevId"
		Me.btn_bacDevId.Size = New System.Drawing.Size(114, 23)
		Me.btn_bacDevId.TabIndex = 28
		Me.btn_bacDevId.TabStop = False
		Me.btn_bacDevId.Text = "bacDevId"
		Me.ToolTip1.SetToolTip(Me.btn_bacDevId, resources.GetString("btn_bacDevId.ToolTip"))
		Me.btn_bacDevId.UseVisualStyleBackColor = True
		'
		'btn_filtc
		'
		Me.btn_filtc.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_filtc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_filtc.ForeColor = System.Drawing.Color.Green
		Me.btn_filtc.Location = New System.Drawing.Point(246, 48)
		Me.btn_filtc.Name = "btn_filtc"
		Me.btn_filtc.Size = New System.Drawing.Size(114, 23)
		Me.btn_filtc.TabIndex = 29
		Me.btn_filtc.TabStop = False
		Me.btn_filtc.Text = "filtc"
		Me.ToolTip1.SetToolTip(Me.btn_filtc, resources.GetString("btn_filtc.ToolTip"))
		Me.btn_filtc.UseVisualStyleBackColor = True
		'
		'btn_bacBaud
		'
		Me.btn_bacBaud.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_bacBaud.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_bacBaud.ForeColor = System.Drawing.Color.Green
		Me.btn_bacBaud.Location = New System.Drawing.Point(3, 164)
		Me.btn_bacBaud.Name = "btn_bacBaud"
		Me.btn_bacBaud.Size = New System.Drawing.Size(114, 23)
		Me.btn_bacBaud.TabIndex = 27
		Me.btn_bacBaud.TabStop = False
		Me.btn_bacBaud.Text = "bacBaud"
		Me.ToolTip1.SetToolTip(Me.btn_bacBaud, resources.GetString("btn_bacBaud.ToolTip"))
		Me.btn_bacBaud.UseVisualStyleBackColor = True
		'
		'btn_flUnits
		'
		Me.btn_flUnits.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_flUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_flUnits.ForeColor = System.Drawing.Color.Green
		Me.btn_flUnits.Location = New System.Drawing.Point(246, 164)
		Me.btn_flUnits.Name = "btn_flUnits"
		Me.btn_flUnits.Size = New System.Drawing.Size(114, 23)
		Me.btn_flUnits.TabIndex = 30
		Me.btn_flUnits.TabStop = False
		Me.btn_flUnits.Text = "flUnits"
		Me.ToolTip1.SetToolTip(Me.btn_flUnits, resources.GetString("btn_flUnits.ToolTip"))
		Me.btn_flUnits.UseVisualStyleBackColor = True
		'
		'btn_mfrDate
		'
		Me.btn_mfrDate.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_mfrDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_mfrDate.ForeColor = System.Drawing.Color.Green
		Me.btn_mfrDate.Location = New System.Drawing.Point(366, 135)
		Me.btn_mfrDate.Name = "btn_mfrDate"
		Me.btn_mfrDate.Size = New System.Drawing.Size(114, 23)
		Me.btn_mfrDate.TabIndex = 26
		Me.btn_mfrDate.TabStop = False
		Me.btn_mfrDate.Text = "mfrDate"
		Me.ToolTip1.SetToolTip(Me.btn_mfrDate, "Read/define Manufacture date for this device" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
		Me.btn_mfrDate.UseVisualStyleBackColor = True
		'
		'btn_modelString
		'
		Me.btn_modelString.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_modelString.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_modelString.ForeColor = System.Drawing.Color.Green
		Me.btn_modelString.Location = New System.Drawing.Point(366, 163)
		Me.btn_modelString.Name = "btn_modelString"
		Me.btn_modelString.Size = New System.Drawing.Size(114, 23)
		Me.btn_modelString.TabIndex = 25
		Me.btn_modelString.TabStop = False
		Me.btn_modelString.Text = "modelString"
		Me.ToolTip1.SetToolTip(Me.btn_modelString, "Read/define model string for this device" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
		Me.btn_modelString.UseVisualStyleBackColor = True
		'
		'btn_ftune
		'
		Me.btn_ftune.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_ftune.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_ftune.ForeColor = System.Drawing.Color.Green
		Me.btn_ftune.Location = New System.Drawing.Point(246, 192)
		Me.btn_ftune.Name = "btn_ftune"
		Me.btn_ftune.Size = New System.Drawing.Size(114, 23)
		Me.btn_ftune.TabIndex = 32
		Me.btn_ftune.TabStop = False
		Me.btn_ftune.Text = "ftune"
		Me.ToolTip1.SetToolTip(Me.btn_ftune, resources.GetString("btn_ftune.ToolTip"))
		Me.btn_ftune.UseVisualStyleBackColor = True
		'
		'btn_tagString
		'
		Me.btn_tagString.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_tagString.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_tagString.ForeColor = System.Drawing.Color.Green
		Me.btn_tagString.Location = New System.Drawing.Point(485, 19)
		Me.btn_tagString.Name = "btn_tagString"
		Me.btn_tagString.Size = New System.Drawing.Size(114, 23)
		Me.btn_tagString.TabIndex = 24
		Me.btn_tagString.TabStop = False
		Me.btn_tagString.Text = "tagString"
		Me.ToolTip1.SetToolTip(Me.btn_tagString, "Read/define tag string for this device" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
		Me.btn_tagString.UseVisualStyleBackColor = True
		'
		'btn_lfecOn
		'
		Me.btn_lfecOn.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_lfecOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_lfecOn.ForeColor = System.Drawing.Color.Green
		Me.btn_lfecOn.Location = New System.Drawing.Point(366, 77)
		Me.btn_lfecOn.Name = "btn_lfecOn"
		Me.btn_lfecOn.Size = New System.Drawing.Size(114, 23)
		Me.btn_lfecOn.TabIndex = 54
		Me.btn_lfecOn.TabStop = False
		Me.btn_lfecOn.Text = "lfecOn"
		Me.ToolTip1.SetToolTip(Me.btn_lfecOn, "Set the valid input frequency threshold for the 4 mic channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Parameters are" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<S1 Min Hz>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<S2 Min Hz" &
        ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<S3 Min Hz>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<S4 Min Hz>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
		Me.btn_lfecOn.UseVisualStyleBackColor = True
		'
		'btn_eSn
		'
		Me.btn_eSn.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_eSn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_eSn.ForeColor = System.Drawing.Color.Green
		Me.btn_eSn.Location = New System.Drawing.Point(125, 193)
		Me.btn_eSn.Name = "btn_eSn"
		Me.btn_eSn.Size = New System.Drawing.Size(114, 23)
		Me.btn_eSn.TabIndex = 22
		Me.btn_eSn.TabStop = False
		Me.btn_eSn.Text = "eSn"
		Me.ToolTip1.SetToolTip(Me.btn_eSn, "Maximum of 16 chars.")
		Me.btn_eSn.UseVisualStyleBackColor = True
		'
		'btn_lfecOff
		'
		Me.btn_lfecOff.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_lfecOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_lfecOff.ForeColor = System.Drawing.Color.Green
		Me.btn_lfecOff.Location = New System.Drawing.Point(366, 48)
		Me.btn_lfecOff.Name = "btn_lfecOff"
		Me.btn_lfecOff.Size = New System.Drawing.Size(114, 23)
		Me.btn_lfecOff.TabIndex = 53
		Me.btn_lfecOff.TabStop = False
		Me.btn_lfecOff.Text = "lfecOff"
		Me.ToolTip1.SetToolTip(Me.btn_lfecOff, "Set the LFEC frequency lower threshold for the 4 mic channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Parameters are" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<S1 Min Hz>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<S2 Min H" &
        "z>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<S3 Min Hz>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<S4 Min Hz>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
		Me.btn_lfecOff.UseVisualStyleBackColor = True
		'
		'btn_cpuType
		'
		Me.btn_cpuType.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_cpuType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_cpuType.ForeColor = System.Drawing.Color.Blue
		Me.btn_cpuType.Location = New System.Drawing.Point(125, 164)
		Me.btn_cpuType.Name = "btn_cpuType"
		Me.btn_cpuType.Size = New System.Drawing.Size(114, 23)
		Me.btn_cpuType.TabIndex = 21
		Me.btn_cpuType.TabStop = False
		Me.btn_cpuType.Text = "cpuType"
		Me.ToolTip1.SetToolTip(Me.btn_cpuType, "Read the CPU Type code")
		Me.btn_cpuType.UseVisualStyleBackColor = True
		'
		'btn_lfecCut
		'
		Me.btn_lfecCut.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_lfecCut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_lfecCut.ForeColor = System.Drawing.Color.Green
		Me.btn_lfecCut.Location = New System.Drawing.Point(366, 19)
		Me.btn_lfecCut.Name = "btn_lfecCut"
		Me.btn_lfecCut.Size = New System.Drawing.Size(114, 23)
		Me.btn_lfecCut.TabIndex = 55
		Me.btn_lfecCut.TabStop = False
		Me.btn_lfecCut.Text = "lfecCut"
		Me.ToolTip1.SetToolTip(Me.btn_lfecCut, resources.GetString("btn_lfecCut.ToolTip"))
		Me.btn_lfecCut.UseVisualStyleBackColor = True
		'
		'btn_flshCnt
		'
		Me.btn_flshCnt.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_flshCnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_flshCnt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.btn_flshCnt.Location = New System.Drawing.Point(246, 135)
		Me.btn_flshCnt.Name = "btn_flshCnt"
		Me.btn_flshCnt.Size = New System.Drawing.Size(114, 23)
		Me.btn_flshCnt.TabIndex = 19
		Me.btn_flshCnt.TabStop = False
		Me.btn_flshCnt.Text = "flshCnt"
		Me.ToolTip1.SetToolTip(Me.btn_flshCnt, "Set the total number of flash writes written")
		Me.btn_flshCnt.UseVisualStyleBackColor = True
		'
		'btn_fCut
		'
		Me.btn_fCut.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_fCut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_fCut.ForeColor = System.Drawing.Color.Green
		Me.btn_fCut.Location = New System.Drawing.Point(246, 19)
		Me.btn_fCut.Name = "btn_fCut"
		Me.btn_fCut.Size = New System.Drawing.Size(114, 23)
		Me.btn_fCut.TabIndex = 53
		Me.btn_fCut.TabStop = False
		Me.btn_fCut.Text = "fCut"
		Me.ToolTip1.SetToolTip(Me.btn_fCut, "Set hi/lo cutoff ratio for 1st,2nd channel pairs." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This command takes two float arguments which define the cutoff " &
        "ratios" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the 1/2 and 3/4 mic input pairs." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
		Me.btn_fCut.UseVisualStyleBackColor = True
		'
		'btn_flowStatus
		'
		Me.btn_flowStatus.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_flowStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_flowStatus.ForeColor = System.Drawing.Color.Blue
		Me.btn_flowStatus.Location = New System.Drawing.Point(246, 106)
		Me.btn_flowStatus.Name = "btn_flowStatus"
		Me.btn_flowStatus.Size = New System.Drawing.Size(114, 23)
		Me.btn_flowStatus.TabIndex = 18
		Me.btn_flowStatus.TabStop = False
		Me.btn_flowStatus.Text = "flowStatus"
		Me.ToolTip1.SetToolTip(Me.btn_flowStatus, "Report the current CFM value" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
		Me.btn_flowStatus.UseVisualStyleBackColor = True
		'
		'btn_MaxCfm
		'
		Me.btn_MaxCfm.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_MaxCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_MaxCfm.ForeColor = System.Drawing.Color.Green
		Me.btn_MaxCfm.Location = New System.Drawing.Point(366, 106)
		Me.btn_MaxCfm.Name = "btn_MaxCfm"
		Me.btn_MaxCfm.Size = New System.Drawing.Size(114, 23)
		Me.btn_MaxCfm.TabIndex = 53
		Me.btn_MaxCfm.TabStop = False
		Me.btn_MaxCfm.Text = "maxCfm"
		Me.ToolTip1.SetToolTip(Me.btn_MaxCfm, "Set full scale flow (CFM) for each mic input pair." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<max1>    - Maximum f" &
        "low values for the 1/2 pairs." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<max2>    - Maximum flow values for the 3/4 pairs" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
		Me.btn_MaxCfm.UseVisualStyleBackColor = True
		'
		'btn_usbStatus
		'
		Me.btn_usbStatus.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_usbStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_usbStatus.ForeColor = System.Drawing.Color.Blue
		Me.btn_usbStatus.Location = New System.Drawing.Point(485, 48)
		Me.btn_usbStatus.Name = "btn_usbStatus"
		Me.btn_usbStatus.Size = New System.Drawing.Size(114, 23)
		Me.btn_usbStatus.TabIndex = 17
		Me.btn_usbStatus.TabStop = False
		Me.btn_usbStatus.Text = "usbStatus"
		Me.ToolTip1.SetToolTip(Me.btn_usbStatus, "Retrieve USB UI interface performance status" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<field 1> - Valid frames" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<field 2> - Invalid frames" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
		Me.btn_usbStatus.UseVisualStyleBackColor = True
		'
		'btn_cfmCal_1
		'
		Me.btn_cfmCal_1.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_cfmCal_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_cfmCal_1.ForeColor = System.Drawing.Color.Green
		Me.btn_cfmCal_1.Location = New System.Drawing.Point(125, 77)
		Me.btn_cfmCal_1.Name = "btn_cfmCal_1"
		Me.btn_cfmCal_1.Size = New System.Drawing.Size(114, 23)
		Me.btn_cfmCal_1.TabIndex = 55
		Me.btn_cfmCal_1.TabStop = False
		Me.btn_cfmCal_1.Text = "cfmCal=1"
		Me.ToolTip1.SetToolTip(Me.btn_cfmCal_1, resources.GetString("btn_cfmCal_1.ToolTip"))
		Me.btn_cfmCal_1.UseVisualStyleBackColor = True
		'
		'btn_flDirty
		'
		Me.btn_flDirty.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_flDirty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_flDirty.ForeColor = System.Drawing.Color.Green
		Me.btn_flDirty.Location = New System.Drawing.Point(246, 77)
		Me.btn_flDirty.Name = "btn_flDirty"
		Me.btn_flDirty.Size = New System.Drawing.Size(114, 23)
		Me.btn_flDirty.TabIndex = 16
		Me.btn_flDirty.TabStop = False
		Me.btn_flDirty.Text = "flDirty"
		Me.ToolTip1.SetToolTip(Me.btn_flDirty, "See if flash config data == ram config." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = ram == flash" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = ram != flash, update/copy required" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
		Me.btn_flDirty.UseVisualStyleBackColor = True
		'
		'btn_adjCfm
		'
		Me.btn_adjCfm.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_adjCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_adjCfm.ForeColor = System.Drawing.Color.Green
		Me.btn_adjCfm.Location = New System.Drawing.Point(5, 48)
		Me.btn_adjCfm.Name = "btn_adjCfm"
		Me.btn_adjCfm.Size = New System.Drawing.Size(114, 23)
		Me.btn_adjCfm.TabIndex = 56
		Me.btn_adjCfm.TabStop = False
		Me.btn_adjCfm.Text = "adjCfm"
		Me.ToolTip1.SetToolTip(Me.btn_adjCfm, "Set/Report the user adjustments for each channel pair.   We allow +/- 20%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "adjustment range." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
		Me.btn_adjCfm.UseVisualStyleBackColor = True
		'
		'btn_macAddr
		'
		Me.btn_macAddr.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_macAddr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_macAddr.ForeColor = System.Drawing.Color.Green
		Me.btn_macAddr.Location = New System.Drawing.Point(245, 221)
		Me.btn_macAddr.Name = "btn_macAddr"
		Me.btn_macAddr.Size = New System.Drawing.Size(114, 23)
		Me.btn_macAddr.TabIndex = 41
		Me.btn_macAddr.TabStop = False
		Me.btn_macAddr.Text = "macAddr"
		Me.ToolTip1.SetToolTip(Me.btn_macAddr, "Set Mac Address over Insight." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
		Me.btn_macAddr.UseVisualStyleBackColor = True
		'
		'btn_cfmCal_0
		'
		Me.btn_cfmCal_0.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_cfmCal_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_cfmCal_0.ForeColor = System.Drawing.Color.Green
		Me.btn_cfmCal_0.Location = New System.Drawing.Point(125, 48)
		Me.btn_cfmCal_0.Name = "btn_cfmCal_0"
		Me.btn_cfmCal_0.Size = New System.Drawing.Size(114, 23)
		Me.btn_cfmCal_0.TabIndex = 54
		Me.btn_cfmCal_0.TabStop = False
		Me.btn_cfmCal_0.Text = "cfmCal=0"
		Me.ToolTip1.SetToolTip(Me.btn_cfmCal_0, resources.GetString("btn_cfmCal_0.ToolTip"))
		Me.btn_cfmCal_0.UseVisualStyleBackColor = True
		'
		'btn_bacStatus
		'
		Me.btn_bacStatus.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_bacStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_bacStatus.ForeColor = System.Drawing.Color.Blue
		Me.btn_bacStatus.Location = New System.Drawing.Point(3, 221)
		Me.btn_bacStatus.Name = "btn_bacStatus"
		Me.btn_bacStatus.Size = New System.Drawing.Size(114, 23)
		Me.btn_bacStatus.TabIndex = 15
		Me.btn_bacStatus.TabStop = False
		Me.btn_bacStatus.Text = "bacStatus"
		Me.ToolTip1.SetToolTip(Me.btn_bacStatus, resources.GetString("btn_bacStatus.ToolTip"))
		Me.btn_bacStatus.UseVisualStyleBackColor = True
		'
		'btnGetAllCalls
		'
		Me.btnGetAllCalls.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.btnGetAllCalls.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnGetAllCalls.ForeColor = System.Drawing.Color.Black
		Me.btnGetAllCalls.Location = New System.Drawing.Point(485, 222)
		Me.btnGetAllCalls.Name = "btnGetAllCalls"
		Me.btnGetAllCalls.Size = New System.Drawing.Size(114, 22)
		Me.btnGetAllCalls.TabIndex = 53
		Me.btnGetAllCalls.Text = "Request All"
		Me.ToolTip1.SetToolTip(Me.btnGetAllCalls, "Request All Commands")
		Me.btnGetAllCalls.UseVisualStyleBackColor = False
		'
		'btn_aoScale
		'
		Me.btn_aoScale.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_aoScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_aoScale.ForeColor = System.Drawing.Color.Green
		Me.btn_aoScale.Location = New System.Drawing.Point(5, 135)
		Me.btn_aoScale.Name = "btn_aoScale"
		Me.btn_aoScale.Size = New System.Drawing.Size(114, 23)
		Me.btn_aoScale.TabIndex = 14
		Me.btn_aoScale.TabStop = False
		Me.btn_aoScale.Text = "aoScale"
		Me.ToolTip1.SetToolTip(Me.btn_aoScale, resources.GetString("btn_aoScale.ToolTip"))
		Me.btn_aoScale.UseVisualStyleBackColor = True
		'
		'btn_fArea
		'
		Me.btn_fArea.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_fArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_fArea.ForeColor = System.Drawing.Color.Green
		Me.btn_fArea.Location = New System.Drawing.Point(125, 221)
		Me.btn_fArea.Name = "btn_fArea"
		Me.btn_fArea.Size = New System.Drawing.Size(114, 23)
		Me.btn_fArea.TabIndex = 43
		Me.btn_fArea.TabStop = False
		Me.btn_fArea.Text = "fArea"
		Me.ToolTip1.SetToolTip(Me.btn_fArea, "Set Duct Area in prevailing engineering units" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
		Me.btn_fArea.UseVisualStyleBackColor = True
		'
		'btn_aoCfg
		'
		Me.btn_aoCfg.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_aoCfg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_aoCfg.ForeColor = System.Drawing.Color.Green
		Me.btn_aoCfg.Location = New System.Drawing.Point(5, 77)
		Me.btn_aoCfg.Name = "btn_aoCfg"
		Me.btn_aoCfg.Size = New System.Drawing.Size(114, 23)
		Me.btn_aoCfg.TabIndex = 13
		Me.btn_aoCfg.TabStop = False
		Me.btn_aoCfg.Text = "aoCfg"
		Me.ToolTip1.SetToolTip(Me.btn_aoCfg, resources.GetString("btn_aoCfg.ToolTip"))
		Me.btn_aoCfg.UseVisualStyleBackColor = True
		'
		'btn_cpuPass
		'
		Me.btn_cpuPass.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_cpuPass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_cpuPass.ForeColor = System.Drawing.Color.Blue
		Me.btn_cpuPass.Location = New System.Drawing.Point(125, 135)
		Me.btn_cpuPass.Name = "btn_cpuPass"
		Me.btn_cpuPass.Size = New System.Drawing.Size(114, 23)
		Me.btn_cpuPass.TabIndex = 49
		Me.btn_cpuPass.TabStop = False
		Me.btn_cpuPass.Text = "cpuPass"
		Me.ToolTip1.SetToolTip(Me.btn_cpuPass, "Read the CPU generated password")
		Me.btn_cpuPass.UseVisualStyleBackColor = True
		'
		'btn_aoPoll
		'
		Me.btn_aoPoll.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_aoPoll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_aoPoll.ForeColor = System.Drawing.Color.Blue
		Me.btn_aoPoll.Location = New System.Drawing.Point(5, 106)
		Me.btn_aoPoll.Name = "btn_aoPoll"
		Me.btn_aoPoll.Size = New System.Drawing.Size(114, 23)
		Me.btn_aoPoll.TabIndex = 12
		Me.btn_aoPoll.TabStop = False
		Me.btn_aoPoll.Text = "aoPoll"
		Me.ToolTip1.SetToolTip(Me.btn_aoPoll, resources.GetString("btn_aoPoll.ToolTip"))
		Me.btn_aoPoll.UseVisualStyleBackColor = True
		'
		'btn_cpuId
		'
		Me.btn_cpuId.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_cpuId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_cpuId.ForeColor = System.Drawing.Color.Green
		Me.btn_cpuId.Location = New System.Drawing.Point(125, 106)
		Me.btn_cpuId.Name = "btn_cpuId"
		Me.btn_cpuId.Size = New System.Drawing.Size(114, 23)
		Me.btn_cpuId.TabIndex = 7
		Me.btn_cpuId.TabStop = False
		Me.btn_cpuId.Text = "cpuId"
		Me.ToolTip1.SetToolTip(Me.btn_cpuId, "Read the ID code")
		Me.btn_cpuId.UseVisualStyleBackColor = True
		'
		'btn_sysInfo1
		'
		Me.btn_sysInfo1.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_sysInfo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_sysInfo1.ForeColor = System.Drawing.Color.Blue
		Me.btn_sysInfo1.Location = New System.Drawing.Point(366, 222)
		Me.btn_sysInfo1.Name = "btn_sysInfo1"
		Me.btn_sysInfo1.Size = New System.Drawing.Size(114, 23)
		Me.btn_sysInfo1.TabIndex = 45
		Me.btn_sysInfo1.TabStop = False
		Me.btn_sysInfo1.Text = "sysInfo1"
		Me.ToolTip1.SetToolTip(Me.btn_sysInfo1, "Print status of system - is BAnet board attached, are we on USB Power," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is Accunet Board attached, is AC Power attached?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
		Me.btn_sysInfo1.UseVisualStyleBackColor = True
		'
		'btn_rawHz
		'
		Me.btn_rawHz.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_rawHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_rawHz.ForeColor = System.Drawing.Color.Blue
		Me.btn_rawHz.Location = New System.Drawing.Point(366, 193)
		Me.btn_rawHz.Name = "btn_rawHz"
		Me.btn_rawHz.Size = New System.Drawing.Size(114, 23)
		Me.btn_rawHz.TabIndex = 8
		Me.btn_rawHz.TabStop = False
		Me.btn_rawHz.Text = "rawHz"
		Me.ToolTip1.SetToolTip(Me.btn_rawHz, "Report data for the raw (but smoothed) hz measurements for all channels." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "These values are reported BEFOR" &
        "E application of the LFEC thresholds." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
		Me.btn_rawHz.UseVisualStyleBackColor = True
		'
		'btn_version
		'
		Me.btn_version.ContextMenuStrip = Me.cmsCommandButtons
		Me.btn_version.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btn_version.ForeColor = System.Drawing.Color.Green
		Me.InitializeComponentPart2()
		Me.InitializeComponentPart3()
		Me.InitializeComponentPart4()
		Me.InitializeComponentPart5()
	End Sub

End Class
