Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.lblRfe = New System.Windows.Forms.Label()
        Me.lblGauge1VolDisplayUnits = New System.Windows.Forms.Label()
        Me.lblVTG3InsightMode = New System.Windows.Forms.Label()
        Me.lblShowAllComm = New System.Windows.Forms.Label()
        Me.lblFactoryMode = New System.Windows.Forms.Label()
        Me.lblDebugMode = New System.Windows.Forms.Label()
        Me.lblUpdateFlash = New System.Windows.Forms.Label()
        Me.lblAnalogOutputSignal = New System.Windows.Forms.Label()
        Me.lblGauge1VolDisplay = New System.Windows.Forms.Label()
        Me.Meter1 = New NationalInstruments.UI.WindowsForms.Meter()
        Me.tmrPollForActiveData = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip()
        Me.FILEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FromControllerFlashMemoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FromComputerDiskFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloneFromComputerDiskFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.RestoreFactoryDefaultsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToControllerFlashMemoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToComputerDiskFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RetrieveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllParametersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BalancerReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EXITToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOLSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdjustmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AirflowAdjustToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FiltersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalibrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AirflowMeasurementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AirflowUnitsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnalogOutputToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BACnetConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseWindowAfterUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisplayCommDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HexDecBinCalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VIEWToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllParametersToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommunicationsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SystemInfoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransmitterIdentificationToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ACCUNETToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListDeviceConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExistingNetworkConfigurationFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GenerateNewNetworkConfigurationFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetDeviceConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HELPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckForInsightUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.DownloadCurrentVTG3FirmwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblDebugModeV = New System.Windows.Forms.Label()
        Me.Timer500 = New System.Windows.Forms.Timer(Me.components)
        Me.gbSystemStatus = New System.Windows.Forms.GroupBox()
        Me.lblBluetoothConnected = New System.Windows.Forms.Label()
        Me.ledBluetoothConnectedBlack = New System.Windows.Forms.PictureBox()
        Me.ledBluetoothConnectedGreen = New System.Windows.Forms.PictureBox()
        Me.ledBluetoothConnectedRed = New System.Windows.Forms.PictureBox()
        Me.lblDisplayConnected = New System.Windows.Forms.Label()
        Me.ledAcPowerAttachedBlack = New System.Windows.Forms.PictureBox()
        Me.ledAcPowerAttachedGreen = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ledAcPowerAttachedRed = New System.Windows.Forms.PictureBox()
        Me.lblAccuNetBoardInstalled = New System.Windows.Forms.Label()
        Me.pnlledUSBPowerSelected = New System.Windows.Forms.Panel()
        Me.ledUSBPowerSelectedBlack = New System.Windows.Forms.PictureBox()
        Me.ledUSBPowerSelectedRed = New System.Windows.Forms.PictureBox()
        Me.ledUSBPowerSelectedGreen = New System.Windows.Forms.PictureBox()
        Me.ledAccuNetBoardInstalledBlack = New System.Windows.Forms.PictureBox()
        Me.ledDisplayConnectedBlack = New System.Windows.Forms.PictureBox()
        Me.ledBACnetBoardAttachedBlack = New System.Windows.Forms.PictureBox()
        Me.lblUsbPowerSelected = New System.Windows.Forms.Label()
        Me.ledAccuNetBoardInstalledGreen = New System.Windows.Forms.PictureBox()
        Me.ledAccuNetBoardInstalledRed = New System.Windows.Forms.PictureBox()
        Me.ledBACnetBoardAttachedGreen = New System.Windows.Forms.PictureBox()
        Me.ledDisplayConnectedGreen = New System.Windows.Forms.PictureBox()
        Me.ledDisplayConnectedRed = New System.Windows.Forms.PictureBox()
        Me.ledBACnetBoardAttachedRed = New System.Windows.Forms.PictureBox()
        Me.lblModelNumber = New System.Windows.Forms.Label()
        Me.tmrCommFlash = New System.Windows.Forms.Timer(Me.components)
        Me.pnlAnalogOutputConfiguration = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblDeviceFullScale = New System.Windows.Forms.Label()
        Me.lblAnalogOutputSignalType = New System.Windows.Forms.Label()
        Me.lblAnalogOutputSignalSource = New System.Windows.Forms.Label()
        Me.lblAnalogOutputValue = New System.Windows.Forms.Label()
        Me.gaugeOutputAccuNetAirflow = New NationalInstruments.UI.WindowsForms.Gauge()
        Me.gaugeOutputValveAirflow = New NationalInstruments.UI.WindowsForms.Gauge()
        Me.lblValveAirflow = New System.Windows.Forms.Label()
        Me.lblAccuNetAirflow = New System.Windows.Forms.Label()
        Me.tmrUpdateDisplayData = New System.Windows.Forms.Timer(Me.components)
        Me.tmrMicAmpAssyTest = New System.Windows.Forms.Timer(Me.components)
        Me.lblValveTag = New System.Windows.Forms.Label()
        Me.lblAccuNetTag = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.pnlValveAirflowArrow = New System.Windows.Forms.Panel()
        Me.pnlAccuNetAirflowArrow = New System.Windows.Forms.Panel()
        Me.pnlGARVIDEX2 = New System.Windows.Forms.Panel()
        Me.lblValve2DriverHz = New System.Windows.Forms.Label()
        Me.lblValve2FollowerHz = New System.Windows.Forms.Label()
        Me.pnlGARVIDEX1 = New System.Windows.Forms.Panel()
        Me.lblValve1FollowerHz = New System.Windows.Forms.Label()
        Me.lblValve1DriverHz = New System.Windows.Forms.Label()
        Me.pnlValdarelLogo = New System.Windows.Forms.Panel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.tssl1CommStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ttsl1ScanRate = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tssCommTxCounter = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tssCommRxCounter = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tssCommErrorCounter = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tssCommTimeoutErrorConter = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tssl1Sn = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tssl1TagName = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TSSLAccuNetId = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tssl1MacAddress = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tssl1UsbPowerSelected = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tssVTG3InsightUpdateAvailable = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.Meter1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip2.SuspendLayout()
        Me.gbSystemStatus.SuspendLayout()
        CType(Me.ledBluetoothConnectedBlack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledBluetoothConnectedGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledBluetoothConnectedRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledAcPowerAttachedBlack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledAcPowerAttachedGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledAcPowerAttachedRed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlledUSBPowerSelected.SuspendLayout()
        CType(Me.ledUSBPowerSelectedBlack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledUSBPowerSelectedRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledUSBPowerSelectedGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledAccuNetBoardInstalledBlack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledDisplayConnectedBlack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledBACnetBoardAttachedBlack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledAccuNetBoardInstalledGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledAccuNetBoardInstalledRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledBACnetBoardAttachedGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledDisplayConnectedGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledDisplayConnectedRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledBACnetBoardAttachedRed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAnalogOutputConfiguration.SuspendLayout()
        CType(Me.gaugeOutputAccuNetAirflow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gaugeOutputValveAirflow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlGARVIDEX2.SuspendLayout()
        Me.pnlGARVIDEX1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblRfe
        '
        Me.lblRfe.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblRfe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRfe.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRfe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRfe.ForeColor = System.Drawing.Color.Red
        Me.lblRfe.Location = New System.Drawing.Point(184, 57)
        Me.lblRfe.Name = "lblRfe"
        Me.lblRfe.Size = New System.Drawing.Size(33, 15)
        Me.lblRfe.TabIndex = 99
        Me.lblRfe.Text = "RFE"
        Me.lblRfe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblRfe, "Remove File Encryption")
        Me.lblRfe.Visible = False
        '
        'lblGauge1VolDisplayUnits
        '
        Me.lblGauge1VolDisplayUnits.BackColor = System.Drawing.Color.Gray
        Me.lblGauge1VolDisplayUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGauge1VolDisplayUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGauge1VolDisplayUnits.ForeColor = System.Drawing.Color.SpringGreen
        Me.lblGauge1VolDisplayUnits.Location = New System.Drawing.Point(237, 280)
        Me.lblGauge1VolDisplayUnits.Name = "lblGauge1VolDisplayUnits"
        Me.lblGauge1VolDisplayUnits.Size = New System.Drawing.Size(124, 21)
        Me.lblGauge1VolDisplayUnits.TabIndex = 97
        Me.lblGauge1VolDisplayUnits.Text = vbCrLf & "CFM"
        Me.lblGauge1VolDisplayUnits.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVTG3InsightMode
        '
        Me.lblVTG3InsightMode.BackColor = System.Drawing.Color.Black
        Me.lblVTG3InsightMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVTG3InsightMode.ForeColor = System.Drawing.Color.Crimson
        Me.lblVTG3InsightMode.Location = New System.Drawing.Point(225, 217)
        Me.lblVTG3InsightMode.Name = "lblVTG3InsightMode"
        Me.lblVTG3InsightMode.Size = New System.Drawing.Size(153, 13)
        Me.lblVTG3InsightMode.TabIndex = 98
        Me.lblVTG3InsightMode.Text = "Off Line"
        Me.lblVTG3InsightMode.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblVTG3InsightMode.Visible = False
        '
        'lblShowAllComm
        '
        Me.lblShowAllComm.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblShowAllComm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblShowAllComm.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblShowAllComm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShowAllComm.ForeColor = System.Drawing.Color.Red
        Me.lblShowAllComm.Location = New System.Drawing.Point(61, 57)
        Me.lblShowAllComm.Name = "lblShowAllComm"
        Me.lblShowAllComm.Size = New System.Drawing.Size(33, 15)
        Me.lblShowAllComm.TabIndex = 96
        Me.lblShowAllComm.Text = "SAC"
        Me.lblShowAllComm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblShowAllComm, "ShowAllComm Active")
        Me.lblShowAllComm.Visible = False
        '
        'lblFactoryMode
        '
        Me.lblFactoryMode.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblFactoryMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFactoryMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFactoryMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFactoryMode.ForeColor = System.Drawing.Color.Red
        Me.lblFactoryMode.Location = New System.Drawing.Point(22, 57)
        Me.lblFactoryMode.Name = "lblFactoryMode"
        Me.lblFactoryMode.Size = New System.Drawing.Size(33, 15)
        Me.lblFactoryMode.TabIndex = 95
        Me.lblFactoryMode.Text = "FM"
        Me.lblFactoryMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblFactoryMode, "Factory Mode Active")
        Me.lblFactoryMode.Visible = False
        '
        'lblDebugMode
        '
        Me.lblDebugMode.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblDebugMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDebugMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDebugMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDebugMode.ForeColor = System.Drawing.Color.Red
        Me.lblDebugMode.Location = New System.Drawing.Point(100, 57)
        Me.lblDebugMode.Name = "lblDebugMode"
        Me.lblDebugMode.Size = New System.Drawing.Size(33, 15)
        Me.lblDebugMode.TabIndex = 94
        Me.lblDebugMode.Text = "DM"
        Me.lblDebugMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblDebugMode, "Debug Mode Active")
        Me.lblDebugMode.Visible = False
        '
        'lblUpdateFlash
        '
        Me.lblUpdateFlash.AutoSize = True
        Me.lblUpdateFlash.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblUpdateFlash.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUpdateFlash.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblUpdateFlash.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpdateFlash.ForeColor = System.Drawing.Color.Red
        Me.lblUpdateFlash.Location = New System.Drawing.Point(487, 278)
        Me.lblUpdateFlash.Name = "lblUpdateFlash"
        Me.lblUpdateFlash.Size = New System.Drawing.Size(94, 19)
        Me.lblUpdateFlash.TabIndex = 89
        Me.lblUpdateFlash.Text = "Update Flash"
        Me.lblUpdateFlash.Visible = False
        '
        'lblAnalogOutputSignal
        '
        Me.lblAnalogOutputSignal.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblAnalogOutputSignal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAnalogOutputSignal.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAnalogOutputSignal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalogOutputSignal.ForeColor = System.Drawing.Color.Black
        Me.lblAnalogOutputSignal.Location = New System.Drawing.Point(105, 131)
        Me.lblAnalogOutputSignal.Name = "lblAnalogOutputSignal"
        Me.lblAnalogOutputSignal.Size = New System.Drawing.Size(94, 25)
        Me.lblAnalogOutputSignal.TabIndex = 35
        Me.lblAnalogOutputSignal.Text = "4 - 20 mA"
        Me.lblAnalogOutputSignal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGauge1VolDisplay
        '
        Me.lblGauge1VolDisplay.BackColor = System.Drawing.Color.Gray
        Me.lblGauge1VolDisplay.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGauge1VolDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGauge1VolDisplay.ForeColor = System.Drawing.Color.SpringGreen
        Me.lblGauge1VolDisplay.Location = New System.Drawing.Point(257, 260)
        Me.lblGauge1VolDisplay.Name = "lblGauge1VolDisplay"
        Me.lblGauge1VolDisplay.Size = New System.Drawing.Size(87, 21)
        Me.lblGauge1VolDisplay.TabIndex = 86
        Me.lblGauge1VolDisplay.Text = "2500" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblGauge1VolDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Meter1
        '
        Me.Meter1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Meter1.Border = NationalInstruments.UI.Border.Sunken
        Me.Meter1.Caption = "VOLUME"
        Me.Meter1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Meter1.DialColor = System.Drawing.Color.Black
        Me.Meter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Meter1.Location = New System.Drawing.Point(12, 48)
        Me.Meter1.Name = "Meter1"
        Me.Meter1.PointerColor = System.Drawing.Color.SpringGreen
        Me.Meter1.PointerLengthMode = NationalInstruments.UI.PointerLengthMode.Long
        Me.Meter1.Range = New NationalInstruments.UI.Range(0.0R, 8000.0R)
        Me.Meter1.Size = New System.Drawing.Size(576, 260)
        Me.Meter1.SpindleColor = System.Drawing.Color.Gray
        Me.Meter1.TabIndex = 85
        '
        'tmrPollForActiveData
        '
        Me.tmrPollForActiveData.Interval = 500
        '
        'MenuStrip2
        '
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FILEToolStripMenuItem, Me.TOOLSToolStripMenuItem, Me.VIEWToolStripMenuItem, Me.ACCUNETToolStripMenuItem, Me.HELPToolStripMenuItem})
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(1041, 24)
        Me.MenuStrip2.TabIndex = 100
        Me.MenuStrip2.Text = "MenuStrip2"
        '
        'FILEToolStripMenuItem
        '
        Me.FILEToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadConfigurationToolStripMenuItem, Me.SaveConfigurationToolStripMenuItem, Me.RetrieveToolStripMenuItem, Me.ToolStripSeparator2, Me.PrintConfigurationToolStripMenuItem, Me.ToolStripSeparator3, Me.PrintToolStripMenuItem, Me.EXITToolStripMenuItem})
        Me.FILEToolStripMenuItem.Name = "FILEToolStripMenuItem"
        Me.FILEToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.FILEToolStripMenuItem.Text = "SYSTEM"
        '
        'LoadConfigurationToolStripMenuItem
        '
        Me.LoadConfigurationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FromControllerFlashMemoryToolStripMenuItem, Me.FromComputerDiskFileToolStripMenuItem, Me.CloneFromComputerDiskFileToolStripMenuItem, Me.ToolStripSeparator6, Me.RestoreFactoryDefaultsToolStripMenuItem1})
        Me.LoadConfigurationToolStripMenuItem.Name = "LoadConfigurationToolStripMenuItem"
        Me.LoadConfigurationToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.LoadConfigurationToolStripMenuItem.Text = "Load"
        '
        'FromControllerFlashMemoryToolStripMenuItem
        '
        Me.FromControllerFlashMemoryToolStripMenuItem.Name = "FromControllerFlashMemoryToolStripMenuItem"
        Me.FromControllerFlashMemoryToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.FromControllerFlashMemoryToolStripMenuItem.Text = "From Transmitter Flash Memory"
        Me.FromControllerFlashMemoryToolStripMenuItem.ToolTipText = resources.GetString("FromControllerFlashMemoryToolStripMenuItem.ToolTipText")
        '
        'FromComputerDiskFileToolStripMenuItem
        '
        Me.FromComputerDiskFileToolStripMenuItem.Name = "FromComputerDiskFileToolStripMenuItem"
        Me.FromComputerDiskFileToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.FromComputerDiskFileToolStripMenuItem.Text = "From File"
        '
        'CloneFromComputerDiskFileToolStripMenuItem
        '
        Me.CloneFromComputerDiskFileToolStripMenuItem.Enabled = False
        Me.CloneFromComputerDiskFileToolStripMenuItem.Name = "CloneFromComputerDiskFileToolStripMenuItem"
        Me.CloneFromComputerDiskFileToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.CloneFromComputerDiskFileToolStripMenuItem.Text = "Clone From File"
        Me.CloneFromComputerDiskFileToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(239, 6)
        '
        'RestoreFactoryDefaultsToolStripMenuItem1
        '
        Me.RestoreFactoryDefaultsToolStripMenuItem1.Name = "RestoreFactoryDefaultsToolStripMenuItem1"
        Me.RestoreFactoryDefaultsToolStripMenuItem1.Size = New System.Drawing.Size(242, 22)
        Me.RestoreFactoryDefaultsToolStripMenuItem1.Text = "Restore Factory Defaults"
        '
        'SaveConfigurationToolStripMenuItem
        '
        Me.SaveConfigurationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToControllerFlashMemoryToolStripMenuItem, Me.ToComputerDiskFileToolStripMenuItem})
        Me.SaveConfigurationToolStripMenuItem.Name = "SaveConfigurationToolStripMenuItem"
        Me.SaveConfigurationToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.SaveConfigurationToolStripMenuItem.Text = "Save"
        '
        'ToControllerFlashMemoryToolStripMenuItem
        '
        Me.ToControllerFlashMemoryToolStripMenuItem.Name = "ToControllerFlashMemoryToolStripMenuItem"
        Me.ToControllerFlashMemoryToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.ToControllerFlashMemoryToolStripMenuItem.Text = "To Transmitter Flash Memory"
        Me.ToControllerFlashMemoryToolStripMenuItem.ToolTipText = resources.GetString("ToControllerFlashMemoryToolStripMenuItem.ToolTipText")
        '
        'ToComputerDiskFileToolStripMenuItem
        '
        Me.ToComputerDiskFileToolStripMenuItem.Name = "ToComputerDiskFileToolStripMenuItem"
        Me.ToComputerDiskFileToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.ToComputerDiskFileToolStripMenuItem.Text = "To File"
        '
        'RetrieveToolStripMenuItem
        '
        Me.RetrieveToolStripMenuItem.Name = "RetrieveToolStripMenuItem"
        Me.RetrieveToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.RetrieveToolStripMenuItem.Text = "Retrieve Generic Configuration Files"
        Me.RetrieveToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(259, 6)
        '
        'PrintConfigurationToolStripMenuItem
        '
        Me.PrintConfigurationToolStripMenuItem.Enabled = False
        Me.PrintConfigurationToolStripMenuItem.Name = "PrintConfigurationToolStripMenuItem"
        Me.PrintConfigurationToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.PrintConfigurationToolStripMenuItem.Text = "Print Configuration"
        Me.PrintConfigurationToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(259, 6)
        Me.ToolStripSeparator3.Visible = False
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllParametersToolStripMenuItem, Me.BalancerReportToolStripMenuItem})
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'AllParametersToolStripMenuItem
        '
        Me.AllParametersToolStripMenuItem.Name = "AllParametersToolStripMenuItem"
        Me.AllParametersToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.AllParametersToolStripMenuItem.Text = "Parameters Report"
        '
        'BalancerReportToolStripMenuItem
        '
        Me.BalancerReportToolStripMenuItem.Name = "BalancerReportToolStripMenuItem"
        Me.BalancerReportToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.BalancerReportToolStripMenuItem.Text = "Balancer Report"
        '
        'EXITToolStripMenuItem
        '
        Me.EXITToolStripMenuItem.Name = "EXITToolStripMenuItem"
        Me.EXITToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.EXITToolStripMenuItem.Text = "Exit"
        '
        'TOOLSToolStripMenuItem
        '
        Me.TOOLSToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdjustmentToolStripMenuItem, Me.CalibrationToolStripMenuItem, Me.ConfigurationToolStripMenuItem, Me.ToolStripSeparator5, Me.CloseWindowAfterUpdatesToolStripMenuItem, Me.DisplayCommDataToolStripMenuItem, Me.HexDecBinCalculatorToolStripMenuItem})
        Me.TOOLSToolStripMenuItem.Name = "TOOLSToolStripMenuItem"
        Me.TOOLSToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.TOOLSToolStripMenuItem.Text = "TOOLS"
        '
        'AdjustmentToolStripMenuItem
        '
        Me.AdjustmentToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AirflowAdjustToolStripMenuItem, Me.FiltersToolStripMenuItem})
        Me.AdjustmentToolStripMenuItem.Name = "AdjustmentToolStripMenuItem"
        Me.AdjustmentToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.AdjustmentToolStripMenuItem.Text = "Adjustment"
        '
        'AirflowAdjustToolStripMenuItem
        '
        Me.AirflowAdjustToolStripMenuItem.Name = "AirflowAdjustToolStripMenuItem"
        Me.AirflowAdjustToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.AirflowAdjustToolStripMenuItem.Text = "Balancer Offset"
        '
        'FiltersToolStripMenuItem
        '
        Me.FiltersToolStripMenuItem.Name = "FiltersToolStripMenuItem"
        Me.FiltersToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.FiltersToolStripMenuItem.Text = "Filters"
        '
        'CalibrationToolStripMenuItem
        '
        Me.CalibrationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AirflowMeasurementToolStripMenuItem})
        Me.CalibrationToolStripMenuItem.Name = "CalibrationToolStripMenuItem"
        Me.CalibrationToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.CalibrationToolStripMenuItem.Text = "Measurement"
        '
        'AirflowMeasurementToolStripMenuItem
        '
        Me.AirflowMeasurementToolStripMenuItem.Name = "AirflowMeasurementToolStripMenuItem"
        Me.AirflowMeasurementToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.AirflowMeasurementToolStripMenuItem.Text = "Airflow Measurement"
        '
        'ConfigurationToolStripMenuItem
        '
        Me.ConfigurationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AirflowUnitsToolStripMenuItem, Me.AnalogOutputToolStripMenuItem, Me.BACnetConfigurationToolStripMenuItem})
        Me.ConfigurationToolStripMenuItem.Name = "ConfigurationToolStripMenuItem"
        Me.ConfigurationToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.ConfigurationToolStripMenuItem.Text = "Configuration"
        '
        'AirflowUnitsToolStripMenuItem
        '
        Me.AirflowUnitsToolStripMenuItem.Name = "AirflowUnitsToolStripMenuItem"
        Me.AirflowUnitsToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.AirflowUnitsToolStripMenuItem.Text = "Airflow Units"
        '
        'AnalogOutputToolStripMenuItem
        '
        Me.AnalogOutputToolStripMenuItem.Name = "AnalogOutputToolStripMenuItem"
        Me.AnalogOutputToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.AnalogOutputToolStripMenuItem.Text = "Analog Output"
        '
        'BACnetConfigurationToolStripMenuItem
        '
        Me.BACnetConfigurationToolStripMenuItem.Name = "BACnetConfigurationToolStripMenuItem"
        Me.BACnetConfigurationToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.BACnetConfigurationToolStripMenuItem.Text = "BACnet Configuration"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(253, 6)
        '
        'CloseWindowAfterUpdatesToolStripMenuItem
        '
        Me.CloseWindowAfterUpdatesToolStripMenuItem.CheckOnClick = True
        Me.CloseWindowAfterUpdatesToolStripMenuItem.Name = "CloseWindowAfterUpdatesToolStripMenuItem"
        Me.CloseWindowAfterUpdatesToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.CloseWindowAfterUpdatesToolStripMenuItem.Text = "Close Active Window After Update"
        '
        'DisplayCommDataToolStripMenuItem
        '
        Me.DisplayCommDataToolStripMenuItem.CheckOnClick = True
        Me.DisplayCommDataToolStripMenuItem.Name = "DisplayCommDataToolStripMenuItem"
        Me.DisplayCommDataToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.DisplayCommDataToolStripMenuItem.Text = "Display Comm Data"
        '
        'HexDecBinCalculatorToolStripMenuItem
        '
        Me.HexDecBinCalculatorToolStripMenuItem.Name = "HexDecBinCalculatorToolStripMenuItem"
        Me.HexDecBinCalculatorToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.HexDecBinCalculatorToolStripMenuItem.Text = "Hex, Dec, Bin Calculator"
        Me.HexDecBinCalculatorToolStripMenuItem.Visible = False
        '
        'VIEWToolStripMenuItem
        '
        Me.VIEWToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllParametersToolStripMenuItem2, Me.CommunicationsToolStripMenuItem1, Me.SystemInfoToolStripMenuItem1, Me.TransmitterIdentificationToolStripMenuItem1})
        Me.VIEWToolStripMenuItem.Name = "VIEWToolStripMenuItem"
        Me.VIEWToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.VIEWToolStripMenuItem.Text = "VIEW"
        '
        'AllParametersToolStripMenuItem2
        '
        Me.AllParametersToolStripMenuItem2.Name = "AllParametersToolStripMenuItem2"
        Me.AllParametersToolStripMenuItem2.Size = New System.Drawing.Size(206, 22)
        Me.AllParametersToolStripMenuItem2.Text = "All Parameters"
        Me.AllParametersToolStripMenuItem2.Visible = False
        '
        'CommunicationsToolStripMenuItem1
        '
        Me.CommunicationsToolStripMenuItem1.Name = "CommunicationsToolStripMenuItem1"
        Me.CommunicationsToolStripMenuItem1.Size = New System.Drawing.Size(206, 22)
        Me.CommunicationsToolStripMenuItem1.Text = "Communications"
        Me.CommunicationsToolStripMenuItem1.Visible = False
        '
        'SystemInfoToolStripMenuItem1
        '
        Me.SystemInfoToolStripMenuItem1.Name = "SystemInfoToolStripMenuItem1"
        Me.SystemInfoToolStripMenuItem1.Size = New System.Drawing.Size(206, 22)
        Me.SystemInfoToolStripMenuItem1.Text = "System Info"
        '
        'TransmitterIdentificationToolStripMenuItem1
        '
        Me.TransmitterIdentificationToolStripMenuItem1.Name = "TransmitterIdentificationToolStripMenuItem1"
        Me.TransmitterIdentificationToolStripMenuItem1.Size = New System.Drawing.Size(206, 22)
        Me.TransmitterIdentificationToolStripMenuItem1.Text = "Transmitter Identification"
        '
        'ACCUNETToolStripMenuItem
        '
        Me.ACCUNETToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ListDeviceConfigurationToolStripMenuItem, Me.ExistingNetworkConfigurationFileToolStripMenuItem, Me.GenerateNewNetworkConfigurationFileToolStripMenuItem, Me.ResetDeviceConfigurationToolStripMenuItem})
        Me.ACCUNETToolStripMenuItem.Name = "ACCUNETToolStripMenuItem"
        Me.ACCUNETToolStripMenuItem.Size = New System.Drawing.Size(72, 20)
        Me.ACCUNETToolStripMenuItem.Text = "ACCUNET"
        '
        'ListDeviceConfigurationToolStripMenuItem
        '
        Me.ListDeviceConfigurationToolStripMenuItem.Name = "ListDeviceConfigurationToolStripMenuItem"
        Me.ListDeviceConfigurationToolStripMenuItem.Size = New System.Drawing.Size(294, 22)
        Me.ListDeviceConfigurationToolStripMenuItem.Text = "Device Configuration"
        '
        'ExistingNetworkConfigurationFileToolStripMenuItem
        '
        Me.ExistingNetworkConfigurationFileToolStripMenuItem.Name = "ExistingNetworkConfigurationFileToolStripMenuItem"
        Me.ExistingNetworkConfigurationFileToolStripMenuItem.Size = New System.Drawing.Size(294, 22)
        Me.ExistingNetworkConfigurationFileToolStripMenuItem.Text = "Existing Network Configuration File"
        '
        'GenerateNewNetworkConfigurationFileToolStripMenuItem
        '
        Me.GenerateNewNetworkConfigurationFileToolStripMenuItem.Name = "GenerateNewNetworkConfigurationFileToolStripMenuItem"
        Me.GenerateNewNetworkConfigurationFileToolStripMenuItem.Size = New System.Drawing.Size(294, 22)
        Me.GenerateNewNetworkConfigurationFileToolStripMenuItem.Text = "Generate New Network Configuration File"
        '
        'ResetDeviceConfigurationToolStripMenuItem
        '
        Me.ResetDeviceConfigurationToolStripMenuItem.Name = "ResetDeviceConfigurationToolStripMenuItem"
        Me.ResetDeviceConfigurationToolStripMenuItem.Size = New System.Drawing.Size(294, 22)
        Me.ResetDeviceConfigurationToolStripMenuItem.Text = "Reset Device Configuration"
        '
        'HELPToolStripMenuItem
        '
        Me.HELPToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.CheckForInsightUpdatesToolStripMenuItem, Me.ToolStripSeparator1, Me.DownloadCurrentVTG3FirmwareToolStripMenuItem})
        Me.HELPToolStripMenuItem.Name = "HELPToolStripMenuItem"
        Me.HELPToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.HELPToolStripMenuItem.Text = "HELP"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'CheckForInsightUpdatesToolStripMenuItem
        '
        Me.CheckForInsightUpdatesToolStripMenuItem.Name = "CheckForInsightUpdatesToolStripMenuItem"
        Me.CheckForInsightUpdatesToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.CheckForInsightUpdatesToolStripMenuItem.Text = "Check For Insight Updates"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(243, 6)
        '
        'DownloadCurrentVTG3FirmwareToolStripMenuItem
        '
        Me.DownloadCurrentVTG3FirmwareToolStripMenuItem.Enabled = False
        Me.DownloadCurrentVTG3FirmwareToolStripMenuItem.Name = "DownloadCurrentVTG3FirmwareToolStripMenuItem"
        Me.DownloadCurrentVTG3FirmwareToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.DownloadCurrentVTG3FirmwareToolStripMenuItem.Text = "Download Current GARVIDEX Firmware"
        Me.DownloadCurrentVTG3FirmwareToolStripMenuItem.Visible = False
        '
        'lblDebugModeV
        '
        Me.lblDebugModeV.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblDebugModeV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDebugModeV.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDebugModeV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDebugModeV.ForeColor = System.Drawing.Color.Red
        Me.lblDebugModeV.Location = New System.Drawing.Point(139, 57)
        Me.lblDebugModeV.Name = "lblDebugModeV"
        Me.lblDebugModeV.Size = New System.Drawing.Size(39, 15)
        Me.lblDebugModeV.TabIndex = 126
        Me.lblDebugModeV.Text = "DMV"
        Me.lblDebugModeV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblDebugModeV, "Debug Mode V Active")
        Me.lblDebugModeV.Visible = False
        '
        'Timer500
        '
        Me.Timer500.Interval = 750
        '
        'gbSystemStatus
        '
        Me.gbSystemStatus.BackColor = System.Drawing.Color.Transparent
        Me.gbSystemStatus.Controls.Add(Me.lblBluetoothConnected)
        Me.gbSystemStatus.Controls.Add(Me.ledBluetoothConnectedBlack)
        Me.gbSystemStatus.Controls.Add(Me.ledBluetoothConnectedGreen)
        Me.gbSystemStatus.Controls.Add(Me.ledBluetoothConnectedRed)
        Me.gbSystemStatus.Controls.Add(Me.lblDisplayConnected)
        Me.gbSystemStatus.Controls.Add(Me.ledAcPowerAttachedBlack)
        Me.gbSystemStatus.Controls.Add(Me.ledAcPowerAttachedGreen)
        Me.gbSystemStatus.Controls.Add(Me.Label2)
        Me.gbSystemStatus.Controls.Add(Me.Label1)
        Me.gbSystemStatus.Controls.Add(Me.ledAcPowerAttachedRed)
        Me.gbSystemStatus.Controls.Add(Me.lblAccuNetBoardInstalled)
        Me.gbSystemStatus.Controls.Add(Me.pnlledUSBPowerSelected)
        Me.gbSystemStatus.Controls.Add(Me.ledAccuNetBoardInstalledBlack)
        Me.gbSystemStatus.Controls.Add(Me.ledDisplayConnectedBlack)
        Me.gbSystemStatus.Controls.Add(Me.ledBACnetBoardAttachedBlack)
        Me.gbSystemStatus.Controls.Add(Me.lblUsbPowerSelected)
        Me.gbSystemStatus.Controls.Add(Me.ledAccuNetBoardInstalledGreen)
        Me.gbSystemStatus.Controls.Add(Me.ledAccuNetBoardInstalledRed)
        Me.gbSystemStatus.Controls.Add(Me.ledBACnetBoardAttachedGreen)
        Me.gbSystemStatus.Controls.Add(Me.ledDisplayConnectedGreen)
        Me.gbSystemStatus.Controls.Add(Me.ledDisplayConnectedRed)
        Me.gbSystemStatus.Controls.Add(Me.ledBACnetBoardAttachedRed)
        Me.gbSystemStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbSystemStatus.Location = New System.Drawing.Point(12, 374)
        Me.gbSystemStatus.Name = "gbSystemStatus"
        Me.gbSystemStatus.Size = New System.Drawing.Size(148, 117)
        Me.gbSystemStatus.TabIndex = 109
        Me.gbSystemStatus.TabStop = False
        '
        'lblBluetoothConnected
        '
        Me.lblBluetoothConnected.AutoSize = True
        Me.lblBluetoothConnected.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBluetoothConnected.Location = New System.Drawing.Point(24, 115)
        Me.lblBluetoothConnected.Name = "lblBluetoothConnected"
        Me.lblBluetoothConnected.Size = New System.Drawing.Size(94, 13)
        Me.lblBluetoothConnected.TabIndex = 76
        Me.lblBluetoothConnected.Text = "Bluetooth Installed"
        Me.lblBluetoothConnected.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ledBluetoothConnectedBlack
        '
        Me.ledBluetoothConnectedBlack.Image = My.Resources.Resources.LEDblack
        Me.ledBluetoothConnectedBlack.Location = New System.Drawing.Point(5, 115)
        Me.ledBluetoothConnectedBlack.Name = "ledBluetoothConnectedBlack"
        Me.ledBluetoothConnectedBlack.Size = New System.Drawing.Size(16, 16)
        Me.ledBluetoothConnectedBlack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ledBluetoothConnectedBlack.TabIndex = 79
        Me.ledBluetoothConnectedBlack.TabStop = False
        '
        'ledBluetoothConnectedGreen
        '
        Me.ledBluetoothConnectedGreen.Image = My.Resources.Resources.LEDgreen
        Me.ledBluetoothConnectedGreen.Location = New System.Drawing.Point(5, 115)
        Me.ledBluetoothConnectedGreen.Name = "ledBluetoothConnectedGreen"
        Me.ledBluetoothConnectedGreen.Size = New System.Drawing.Size(16, 16)
        Me.ledBluetoothConnectedGreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ledBluetoothConnectedGreen.TabIndex = 78
        Me.ledBluetoothConnectedGreen.TabStop = False
        '
        'ledBluetoothConnectedRed
        '
        Me.ledBluetoothConnectedRed.Image = My.Resources.Resources.LEDred
        Me.ledBluetoothConnectedRed.Location = New System.Drawing.Point(5, 115)
        Me.ledBluetoothConnectedRed.Name = "ledBluetoothConnectedRed"
        Me.ledBluetoothConnectedRed.Size = New System.Drawing.Size(16, 16)
        Me.ledBluetoothConnectedRed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ledBluetoothConnectedRed.TabIndex = 77
        Me.ledBluetoothConnectedRed.TabStop = False
        '
        'lblDisplayConnected
        '
        Me.lblDisplayConnected.AutoSize = True
        Me.lblDisplayConnected.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDisplayConnected.Location = New System.Drawing.Point(24, 96)
        Me.lblDisplayConnected.Name = "lblDisplayConnected"
        Me.lblDisplayConnected.Size = New System.Drawing.Size(96, 13)
        Me.lblDisplayConnected.TabIndex = 62
        Me.lblDisplayConnected.Text = "Display Connected"
        Me.lblDisplayConnected.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ledAcPowerAttachedBlack
        '
        Me.ledAcPowerAttachedBlack.Image = My.Resources.Resources.LEDblack
        Me.ledAcPowerAttachedBlack.Location = New System.Drawing.Point(5, 15)
        Me.ledAcPowerAttachedBlack.Name = "ledAcPowerAttachedBlack"
        Me.ledAcPowerAttachedBlack.Size = New System.Drawing.Size(16, 16)
        Me.ledAcPowerAttachedBlack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ledAcPowerAttachedBlack.TabIndex = 65
        Me.ledAcPowerAttachedBlack.TabStop = False
        '
        'ledAcPowerAttachedGreen
        '
        Me.ledAcPowerAttachedGreen.Image = My.Resources.Resources.LEDgreen
        Me.ledAcPowerAttachedGreen.Location = New System.Drawing.Point(5, 15)
        Me.ledAcPowerAttachedGreen.Name = "ledAcPowerAttachedGreen"
        Me.ledAcPowerAttachedGreen.Size = New System.Drawing.Size(16, 16)
        Me.ledAcPowerAttachedGreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ledAcPowerAttachedGreen.TabIndex = 64
        Me.ledAcPowerAttachedGreen.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 13)
        Me.Label2.TabIndex = 58
        Me.Label2.Text = "BACnet Board Installed"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 13)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "24V Power Connected"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ledAcPowerAttachedRed
        '
        Me.ledAcPowerAttachedRed.Image = My.Resources.Resources.LEDred
        Me.ledAcPowerAttachedRed.Location = New System.Drawing.Point(5, 15)
        Me.ledAcPowerAttachedRed.Name = "ledAcPowerAttachedRed"
        Me.ledAcPowerAttachedRed.Size = New System.Drawing.Size(16, 16)
        Me.ledAcPowerAttachedRed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ledAcPowerAttachedRed.TabIndex = 63
        Me.ledAcPowerAttachedRed.TabStop = False
        '
        'lblAccuNetBoardInstalled
        '
        Me.lblAccuNetBoardInstalled.AutoSize = True
        Me.lblAccuNetBoardInstalled.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccuNetBoardInstalled.Location = New System.Drawing.Point(24, 56)
        Me.lblAccuNetBoardInstalled.Name = "lblAccuNetBoardInstalled"
        Me.lblAccuNetBoardInstalled.Size = New System.Drawing.Size(122, 13)
        Me.lblAccuNetBoardInstalled.TabIndex = 60
        Me.lblAccuNetBoardInstalled.Text = "AccuNet Board Installed"
        Me.lblAccuNetBoardInstalled.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlledUSBPowerSelected
        '
        Me.pnlledUSBPowerSelected.BackColor = System.Drawing.Color.Transparent
        Me.pnlledUSBPowerSelected.Controls.Add(Me.ledUSBPowerSelectedBlack)
        Me.pnlledUSBPowerSelected.Controls.Add(Me.ledUSBPowerSelectedRed)
        Me.pnlledUSBPowerSelected.Controls.Add(Me.ledUSBPowerSelectedGreen)
        Me.pnlledUSBPowerSelected.Location = New System.Drawing.Point(3, 32)
        Me.pnlledUSBPowerSelected.Name = "pnlledUSBPowerSelected"
        Me.pnlledUSBPowerSelected.Size = New System.Drawing.Size(21, 21)
        Me.pnlledUSBPowerSelected.TabIndex = 72
        '
        'ledUSBPowerSelectedBlack
        '
        Me.ledUSBPowerSelectedBlack.Image = My.Resources.Resources.LEDblack
        Me.ledUSBPowerSelectedBlack.Location = New System.Drawing.Point(2, 3)
        Me.ledUSBPowerSelectedBlack.Name = "ledUSBPowerSelectedBlack"
        Me.ledUSBPowerSelectedBlack.Size = New System.Drawing.Size(16, 16)
        Me.ledUSBPowerSelectedBlack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ledUSBPowerSelectedBlack.TabIndex = 21
        Me.ledUSBPowerSelectedBlack.TabStop = False
        '
        'ledUSBPowerSelectedRed
        '
        Me.ledUSBPowerSelectedRed.Image = My.Resources.Resources.LEDred
        Me.ledUSBPowerSelectedRed.Location = New System.Drawing.Point(2, 3)
        Me.ledUSBPowerSelectedRed.Name = "ledUSBPowerSelectedRed"
        Me.ledUSBPowerSelectedRed.Size = New System.Drawing.Size(16, 16)
        Me.ledUSBPowerSelectedRed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ledUSBPowerSelectedRed.TabIndex = 19
        Me.ledUSBPowerSelectedRed.TabStop = False
        '
        'ledUSBPowerSelectedGreen
        '
        Me.ledUSBPowerSelectedGreen.Image = My.Resources.Resources.LEDgreen
        Me.ledUSBPowerSelectedGreen.Location = New System.Drawing.Point(2, 3)
        Me.ledUSBPowerSelectedGreen.Name = "ledUSBPowerSelectedGreen"
        Me.ledUSBPowerSelectedGreen.Size = New System.Drawing.Size(16, 16)
        Me.ledUSBPowerSelectedGreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ledUSBPowerSelectedGreen.TabIndex = 20
        Me.ledUSBPowerSelectedGreen.TabStop = False
        '
        'ledAccuNetBoardInstalledBlack
        '
        Me.ledAccuNetBoardInstalledBlack.Image = My.Resources.Resources.LEDblack
        Me.ledAccuNetBoardInstalledBlack.Location = New System.Drawing.Point(5, 56)
        Me.ledAccuNetBoardInstalledBlack.Name = "ledAccuNetBoardInstalledBlack"
        Me.ledAccuNetBoardInstalledBlack.Size = New System.Drawing.Size(16, 16)
        Me.ledAccuNetBoardInstalledBlack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ledAccuNetBoardInstalledBlack.TabIndex = 73
        Me.ledAccuNetBoardInstalledBlack.TabStop = False
        '
        'ledDisplayConnectedBlack
        '
        Me.ledDisplayConnectedBlack.Image = My.Resources.Resources.LEDblack
        Me.ledDisplayConnectedBlack.Location = New System.Drawing.Point(5, 96)
        Me.ledDisplayConnectedBlack.Name = "ledDisplayConnectedBlack"
        Me.ledDisplayConnectedBlack.Size = New System.Drawing.Size(16, 16)
        Me.ledDisplayConnectedBlack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ledDisplayConnectedBlack.TabIndex = 71
        Me.ledDisplayConnectedBlack.TabStop = False
        '
        'ledBACnetBoardAttachedBlack
        '
        Me.ledBACnetBoardAttachedBlack.Image = My.Resources.Resources.LEDblack
        Me.ledBACnetBoardAttachedBlack.Location = New System.Drawing.Point(5, 76)
        Me.ledBACnetBoardAttachedBlack.Name = "ledBACnetBoardAttachedBlack"
        Me.ledBACnetBoardAttachedBlack.Size = New System.Drawing.Size(16, 16)
        Me.ledBACnetBoardAttachedBlack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ledBACnetBoardAttachedBlack.TabIndex = 68
        Me.ledBACnetBoardAttachedBlack.TabStop = False
        '
        'lblUsbPowerSelected
        '
        Me.lblUsbPowerSelected.AutoSize = True
        Me.lblUsbPowerSelected.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsbPowerSelected.Location = New System.Drawing.Point(24, 37)
        Me.lblUsbPowerSelected.Name = "lblUsbPowerSelected"
        Me.lblUsbPowerSelected.Size = New System.Drawing.Size(107, 13)
        Me.lblUsbPowerSelected.TabIndex = 59
        Me.lblUsbPowerSelected.Text = "USB Power Selected"
        Me.lblUsbPowerSelected.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ledAccuNetBoardInstalledGreen
        '
        Me.ledAccuNetBoardInstalledGreen.Image = My.Resources.Resources.LEDgreen
        Me.ledAccuNetBoardInstalledGreen.Location = New System.Drawing.Point(5, 56)
        Me.ledAccuNetBoardInstalledGreen.Name = "ledAccuNetBoardInstalledGreen"
        Me.ledAccuNetBoardInstalledGreen.Size = New System.Drawing.Size(16, 16)
        Me.ledAccuNetBoardInstalledGreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ledAccuNetBoardInstalledGreen.TabIndex = 74
        Me.ledAccuNetBoardInstalledGreen.TabStop = False
        '
        'ledAccuNetBoardInstalledRed
        '
        Me.ledAccuNetBoardInstalledRed.Image = My.Resources.Resources.LEDred
        Me.ledAccuNetBoardInstalledRed.Location = New System.Drawing.Point(5, 56)
        Me.ledAccuNetBoardInstalledRed.Name = "ledAccuNetBoardInstalledRed"
        Me.ledAccuNetBoardInstalledRed.Size = New System.Drawing.Size(16, 16)
        Me.ledAccuNetBoardInstalledRed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ledAccuNetBoardInstalledRed.TabIndex = 75
        Me.ledAccuNetBoardInstalledRed.TabStop = False
        '
        'ledBACnetBoardAttachedGreen
        '
        Me.ledBACnetBoardAttachedGreen.Image = My.Resources.Resources.LEDgreen
        Me.ledBACnetBoardAttachedGreen.Location = New System.Drawing.Point(5, 76)
        Me.ledBACnetBoardAttachedGreen.Name = "ledBACnetBoardAttachedGreen"
        Me.ledBACnetBoardAttachedGreen.Size = New System.Drawing.Size(16, 16)
        Me.ledBACnetBoardAttachedGreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ledBACnetBoardAttachedGreen.TabIndex = 67
        Me.ledBACnetBoardAttachedGreen.TabStop = False
        '
        'ledDisplayConnectedGreen
        '
        Me.ledDisplayConnectedGreen.Image = My.Resources.Resources.LEDgreen
        Me.ledDisplayConnectedGreen.Location = New System.Drawing.Point(5, 96)
        Me.ledDisplayConnectedGreen.Name = "ledDisplayConnectedGreen"
        Me.ledDisplayConnectedGreen.Size = New System.Drawing.Size(16, 16)
        Me.ledDisplayConnectedGreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ledDisplayConnectedGreen.TabIndex = 70
        Me.ledDisplayConnectedGreen.TabStop = False
        '
        'ledDisplayConnectedRed
        '
        Me.ledDisplayConnectedRed.Image = My.Resources.Resources.LEDred
        Me.ledDisplayConnectedRed.Location = New System.Drawing.Point(5, 96)
        Me.ledDisplayConnectedRed.Name = "ledDisplayConnectedRed"
        Me.ledDisplayConnectedRed.Size = New System.Drawing.Size(16, 16)
        Me.ledDisplayConnectedRed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ledDisplayConnectedRed.TabIndex = 69
        Me.ledDisplayConnectedRed.TabStop = False
        '
        'ledBACnetBoardAttachedRed
        '
        Me.ledBACnetBoardAttachedRed.Image = My.Resources.Resources.LEDred
        Me.ledBACnetBoardAttachedRed.Location = New System.Drawing.Point(5, 76)
        Me.ledBACnetBoardAttachedRed.Name = "ledBACnetBoardAttachedRed"
        Me.ledBACnetBoardAttachedRed.Size = New System.Drawing.Size(16, 16)
        Me.ledBACnetBoardAttachedRed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ledBACnetBoardAttachedRed.TabIndex = 66
        Me.ledBACnetBoardAttachedRed.TabStop = False
        '
        'lblModelNumber
        '
        Me.lblModelNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModelNumber.Location = New System.Drawing.Point(105, 310)
        Me.lblModelNumber.Name = "lblModelNumber"
        Me.lblModelNumber.Size = New System.Drawing.Size(391, 17)
        Me.lblModelNumber.TabIndex = 110
        Me.lblModelNumber.Text = "GARVIDEX Model"
        Me.lblModelNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tmrCommFlash
        '
        Me.tmrCommFlash.Enabled = True
        Me.tmrCommFlash.Interval = 500
        '
        'pnlAnalogOutputConfiguration
        '
        Me.pnlAnalogOutputConfiguration.BackColor = System.Drawing.Color.LightSteelBlue
        Me.pnlAnalogOutputConfiguration.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlAnalogOutputConfiguration.Controls.Add(Me.Label11)
        Me.pnlAnalogOutputConfiguration.Controls.Add(Me.Label10)
        Me.pnlAnalogOutputConfiguration.Controls.Add(Me.Label9)
        Me.pnlAnalogOutputConfiguration.Controls.Add(Me.Label8)
        Me.pnlAnalogOutputConfiguration.Controls.Add(Me.Label6)
        Me.pnlAnalogOutputConfiguration.Controls.Add(Me.Label7)
        Me.pnlAnalogOutputConfiguration.Controls.Add(Me.lblDeviceFullScale)
        Me.pnlAnalogOutputConfiguration.Controls.Add(Me.lblAnalogOutputSignalType)
        Me.pnlAnalogOutputConfiguration.Controls.Add(Me.lblAnalogOutputSignalSource)
        Me.pnlAnalogOutputConfiguration.Controls.Add(Me.lblAnalogOutputSignal)
        Me.pnlAnalogOutputConfiguration.Controls.Add(Me.lblAnalogOutputValue)
        Me.pnlAnalogOutputConfiguration.Location = New System.Drawing.Point(617, 305)
        Me.pnlAnalogOutputConfiguration.Name = "pnlAnalogOutputConfiguration"
        Me.pnlAnalogOutputConfiguration.Size = New System.Drawing.Size(206, 168)
        Me.pnlAnalogOutputConfiguration.TabIndex = 114
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(3, 79)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(102, 25)
        Me.Label11.TabIndex = 126
        Me.Label11.Text = "Full Scale:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(3, 53)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(102, 25)
        Me.Label10.TabIndex = 125
        Me.Label10.Text = "Signal Type:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(3, 27)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(102, 25)
        Me.Label9.TabIndex = 124
        Me.Label9.Text = "Signal Source:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(2, 131)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 25)
        Me.Label8.TabIndex = 123
        Me.Label8.Text = "Active Output:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(-2, 1)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(206, 18)
        Me.Label6.TabIndex = 119
        Me.Label6.Text = "Analog Output"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(3, 105)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(102, 25)
        Me.Label7.TabIndex = 122
        Me.Label7.Text = "AccuNet Airflow:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDeviceFullScale
        '
        Me.lblDeviceFullScale.BackColor = System.Drawing.Color.White
        Me.lblDeviceFullScale.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDeviceFullScale.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDeviceFullScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeviceFullScale.ForeColor = System.Drawing.Color.Black
        Me.lblDeviceFullScale.Location = New System.Drawing.Point(105, 79)
        Me.lblDeviceFullScale.Name = "lblDeviceFullScale"
        Me.lblDeviceFullScale.Size = New System.Drawing.Size(94, 25)
        Me.lblDeviceFullScale.TabIndex = 121
        Me.lblDeviceFullScale.Text = "4 - 20 mA"
        Me.lblDeviceFullScale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalogOutputSignalType
        '
        Me.lblAnalogOutputSignalType.BackColor = System.Drawing.Color.White
        Me.lblAnalogOutputSignalType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAnalogOutputSignalType.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblAnalogOutputSignalType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalogOutputSignalType.ForeColor = System.Drawing.Color.Black
        Me.lblAnalogOutputSignalType.Location = New System.Drawing.Point(105, 53)
        Me.lblAnalogOutputSignalType.Name = "lblAnalogOutputSignalType"
        Me.lblAnalogOutputSignalType.Size = New System.Drawing.Size(94, 25)
        Me.lblAnalogOutputSignalType.TabIndex = 120
        Me.lblAnalogOutputSignalType.Text = "4 - 20 mA"
        Me.lblAnalogOutputSignalType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalogOutputSignalSource
        '
        Me.lblAnalogOutputSignalSource.BackColor = System.Drawing.Color.White
        Me.lblAnalogOutputSignalSource.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAnalogOutputSignalSource.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblAnalogOutputSignalSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalogOutputSignalSource.ForeColor = System.Drawing.Color.Black
        Me.lblAnalogOutputSignalSource.Location = New System.Drawing.Point(105, 27)
        Me.lblAnalogOutputSignalSource.Name = "lblAnalogOutputSignalSource"
        Me.lblAnalogOutputSignalSource.Size = New System.Drawing.Size(94, 25)
        Me.lblAnalogOutputSignalSource.TabIndex = 114
        Me.lblAnalogOutputSignalSource.Text = "AccuNet Airflow"
        Me.lblAnalogOutputSignalSource.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalogOutputValue
        '
        Me.lblAnalogOutputValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAnalogOutputValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalogOutputValue.ForeColor = System.Drawing.Color.Black
        Me.lblAnalogOutputValue.Location = New System.Drawing.Point(105, 105)
        Me.lblAnalogOutputValue.Name = "lblAnalogOutputValue"
        Me.lblAnalogOutputValue.Size = New System.Drawing.Size(94, 25)
        Me.lblAnalogOutputValue.TabIndex = 117
        Me.lblAnalogOutputValue.Text = "999999"
        Me.lblAnalogOutputValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gaugeOutputAccuNetAirflow
        '
        Me.gaugeOutputAccuNetAirflow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.gaugeOutputAccuNetAirflow.Caption = "AccuNet Airflow"
        Me.gaugeOutputAccuNetAirflow.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gaugeOutputAccuNetAirflow.CaptionPosition = NationalInstruments.UI.CaptionPosition.Bottom
        Me.gaugeOutputAccuNetAirflow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gaugeOutputAccuNetAirflow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gaugeOutputAccuNetAirflow.GaugeStyle = NationalInstruments.UI.GaugeStyle.SunkenWithThickNeedle
        Me.gaugeOutputAccuNetAirflow.Location = New System.Drawing.Point(823, 48)
        Me.gaugeOutputAccuNetAirflow.Name = "gaugeOutputAccuNetAirflow"
        Me.gaugeOutputAccuNetAirflow.Range = New NationalInstruments.UI.Range(0.0R, 1000.0R)
        Me.gaugeOutputAccuNetAirflow.ScaleArc = New NationalInstruments.UI.Arc(217.0!, -251.0!)
        Me.gaugeOutputAccuNetAirflow.Size = New System.Drawing.Size(206, 204)
        Me.gaugeOutputAccuNetAirflow.TabIndex = 120
        Me.gaugeOutputAccuNetAirflow.Visible = False
        '
        'gaugeOutputValveAirflow
        '
        Me.gaugeOutputValveAirflow.BackColor = System.Drawing.Color.LightSteelBlue
        Me.gaugeOutputValveAirflow.Border = NationalInstruments.UI.Border.Solid
        Me.gaugeOutputValveAirflow.Caption = "Valve Airflow"
        Me.gaugeOutputValveAirflow.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gaugeOutputValveAirflow.CaptionPosition = NationalInstruments.UI.CaptionPosition.Bottom
        Me.gaugeOutputValveAirflow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gaugeOutputValveAirflow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gaugeOutputValveAirflow.GaugeStyle = NationalInstruments.UI.GaugeStyle.SunkenWithThickNeedle
        Me.gaugeOutputValveAirflow.Location = New System.Drawing.Point(616, 48)
        Me.gaugeOutputValveAirflow.Name = "gaugeOutputValveAirflow"
        Me.gaugeOutputValveAirflow.Range = New NationalInstruments.UI.Range(0.0R, 1000.0R)
        Me.gaugeOutputValveAirflow.ScaleArc = New NationalInstruments.UI.Arc(217.0!, -251.0!)
        Me.gaugeOutputValveAirflow.Size = New System.Drawing.Size(206, 204)
        Me.gaugeOutputValveAirflow.TabIndex = 119
        '
        'lblValveAirflow
        '
        Me.lblValveAirflow.BackColor = System.Drawing.Color.White
        Me.lblValveAirflow.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblValveAirflow.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValveAirflow.Location = New System.Drawing.Point(684, 184)
        Me.lblValveAirflow.Name = "lblValveAirflow"
        Me.lblValveAirflow.Size = New System.Drawing.Size(75, 19)
        Me.lblValveAirflow.TabIndex = 124
        Me.lblValveAirflow.Text = "9999"
        Me.lblValveAirflow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAccuNetAirflow
        '
        Me.lblAccuNetAirflow.BackColor = System.Drawing.Color.White
        Me.lblAccuNetAirflow.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAccuNetAirflow.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccuNetAirflow.Location = New System.Drawing.Point(889, 184)
        Me.lblAccuNetAirflow.Name = "lblAccuNetAirflow"
        Me.lblAccuNetAirflow.Size = New System.Drawing.Size(75, 19)
        Me.lblAccuNetAirflow.TabIndex = 125
        Me.lblAccuNetAirflow.Text = "9999999"
        Me.lblAccuNetAirflow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAccuNetAirflow.Visible = False
        '
        'tmrUpdateDisplayData
        '
        Me.tmrUpdateDisplayData.Interval = 500
        '
        'tmrMicAmpAssyTest
        '
        Me.tmrMicAmpAssyTest.Interval = 1000
        '
        'lblValveTag
        '
        Me.lblValveTag.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblValveTag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValveTag.Location = New System.Drawing.Point(616, 251)
        Me.lblValveTag.Name = "lblValveTag"
        Me.lblValveTag.Size = New System.Drawing.Size(206, 23)
        Me.lblValveTag.TabIndex = 130
        Me.lblValveTag.Text = "- - - - -"
        Me.lblValveTag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAccuNetTag
        '
        Me.lblAccuNetTag.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblAccuNetTag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccuNetTag.Location = New System.Drawing.Point(823, 251)
        Me.lblAccuNetTag.Name = "lblAccuNetTag"
        Me.lblAccuNetTag.Size = New System.Drawing.Size(206, 23)
        Me.lblAccuNetTag.TabIndex = 131
        Me.lblAccuNetTag.Text = "Totalizer"
        Me.lblAccuNetTag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAccuNetTag.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.Right1
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Location = New System.Drawing.Point(586, 226)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(30, 19)
        Me.Panel2.TabIndex = 123
        '
        'pnlValveAirflowArrow
        '
        Me.pnlValveAirflowArrow.BackColor = System.Drawing.Color.Transparent
        Me.pnlValveAirflowArrow.BackgroundImage = My.Resources.Resources.Down1
        Me.pnlValveAirflowArrow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlValveAirflowArrow.Location = New System.Drawing.Point(710, 275)
        Me.pnlValveAirflowArrow.Name = "pnlValveAirflowArrow"
        Me.pnlValveAirflowArrow.Size = New System.Drawing.Size(18, 30)
        Me.pnlValveAirflowArrow.TabIndex = 122
        '
        'pnlAccuNetAirflowArrow
        '
        Me.pnlAccuNetAirflowArrow.BackColor = System.Drawing.Color.Transparent
        Me.pnlAccuNetAirflowArrow.BackgroundImage = My.Resources.Resources.Down1
        Me.pnlAccuNetAirflowArrow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlAccuNetAirflowArrow.Location = New System.Drawing.Point(912, 275)
        Me.pnlAccuNetAirflowArrow.Name = "pnlAccuNetAirflowArrow"
        Me.pnlAccuNetAirflowArrow.Size = New System.Drawing.Size(18, 30)
        Me.pnlAccuNetAirflowArrow.TabIndex = 121
        Me.pnlAccuNetAirflowArrow.Visible = False
        '
        'pnlGARVIDEX2
        '
        Me.pnlGARVIDEX2.BackgroundImage = My.Resources.Resources.SingleGARVIDEXValve
        Me.pnlGARVIDEX2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pnlGARVIDEX2.Controls.Add(Me.lblValve2DriverHz)
        Me.pnlGARVIDEX2.Controls.Add(Me.lblValve2FollowerHz)
        Me.pnlGARVIDEX2.Location = New System.Drawing.Point(173, 436)
        Me.pnlGARVIDEX2.Name = "pnlGARVIDEX2"
        Me.pnlGARVIDEX2.Size = New System.Drawing.Size(261, 104)
        Me.pnlGARVIDEX2.TabIndex = 112
        '
        'lblValve2DriverHz
        '
        Me.lblValve2DriverHz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblValve2DriverHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValve2DriverHz.ForeColor = System.Drawing.Color.Black
        Me.lblValve2DriverHz.Location = New System.Drawing.Point(138, 72)
        Me.lblValve2DriverHz.Name = "lblValve2DriverHz"
        Me.lblValve2DriverHz.Size = New System.Drawing.Size(20, 10)
        Me.lblValve2DriverHz.TabIndex = 104
        '
        'lblValve2FollowerHz
        '
        Me.lblValve2FollowerHz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblValve2FollowerHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValve2FollowerHz.ForeColor = System.Drawing.Color.Black
        Me.lblValve2FollowerHz.Location = New System.Drawing.Point(138, 22)
        Me.lblValve2FollowerHz.Name = "lblValve2FollowerHz"
        Me.lblValve2FollowerHz.Size = New System.Drawing.Size(20, 10)
        Me.lblValve2FollowerHz.TabIndex = 104
        '
        'pnlGARVIDEX1
        '
        Me.pnlGARVIDEX1.BackgroundImage = My.Resources.Resources.SingleGARVIDEXValve
        Me.pnlGARVIDEX1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pnlGARVIDEX1.Controls.Add(Me.lblValve1FollowerHz)
        Me.pnlGARVIDEX1.Controls.Add(Me.lblValve1DriverHz)
        Me.pnlGARVIDEX1.Location = New System.Drawing.Point(173, 332)
        Me.pnlGARVIDEX1.Name = "pnlGARVIDEX1"
        Me.pnlGARVIDEX1.Size = New System.Drawing.Size(261, 104)
        Me.pnlGARVIDEX1.TabIndex = 111
        '
        'lblValve1FollowerHz
        '
        Me.lblValve1FollowerHz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblValve1FollowerHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValve1FollowerHz.ForeColor = System.Drawing.Color.Black
        Me.lblValve1FollowerHz.Location = New System.Drawing.Point(138, 22)
        Me.lblValve1FollowerHz.Name = "lblValve1FollowerHz"
        Me.lblValve1FollowerHz.Size = New System.Drawing.Size(20, 10)
        Me.lblValve1FollowerHz.TabIndex = 106
        '
        'lblValve1DriverHz
        '
        Me.lblValve1DriverHz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblValve1DriverHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValve1DriverHz.ForeColor = System.Drawing.Color.Black
        Me.lblValve1DriverHz.Location = New System.Drawing.Point(138, 72)
        Me.lblValve1DriverHz.Name = "lblValve1DriverHz"
        Me.lblValve1DriverHz.Size = New System.Drawing.Size(20, 10)
        Me.lblValve1DriverHz.TabIndex = 107
        '
        'pnlValdarelLogo
        '
        Me.pnlValdarelLogo.BackgroundImage = My.Resources.Resources.Valdarel_color_Logo_BGa
        Me.pnlValdarelLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlValdarelLogo.Location = New System.Drawing.Point(499, 314)
        Me.pnlValdarelLogo.Name = "pnlValdarelLogo"
        Me.pnlValdarelLogo.Size = New System.Drawing.Size(89, 33)
        Me.pnlValdarelLogo.TabIndex = 102
        '
        'StatusStrip1
        '
        Me.StatusStrip1.AutoSize = False
        Me.StatusStrip1.BackgroundImage = My.Resources.Resources.StatusBarBackgroundHack
        Me.StatusStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StatusStrip1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssl1CommStatus, Me.ttsl1ScanRate, Me.tssCommTxCounter, Me.tssCommRxCounter, Me.tssCommErrorCounter, Me.tssCommTimeoutErrorConter, Me.tssl1Sn, Me.tssl1TagName, Me.TSSLAccuNetId, Me.tssl1MacAddress, Me.tssl1UsbPowerSelected, Me.tssVTG3InsightUpdateAvailable})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 24)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StatusStrip1.ShowItemToolTips = True
        Me.StatusStrip1.Size = New System.Drawing.Size(1041, 24)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.Stretch = False
        Me.StatusStrip1.TabIndex = 101
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tssl1CommStatus
        '
        Me.tssl1CommStatus.BackColor = System.Drawing.Color.Green
        Me.tssl1CommStatus.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tssl1CommStatus.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.tssl1CommStatus.Name = "tssl1CommStatus"
        Me.tssl1CommStatus.Size = New System.Drawing.Size(44, 19)
        Me.tssl1CommStatus.Text = "Comm"
        '
        'ttsl1ScanRate
        '
        Me.ttsl1ScanRate.AutoToolTip = True
        Me.ttsl1ScanRate.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.ttsl1ScanRate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ttsl1ScanRate.DoubleClickEnabled = True
        Me.ttsl1ScanRate.Name = "ttsl1ScanRate"
        Me.ttsl1ScanRate.Size = New System.Drawing.Size(58, 19)
        Me.ttsl1ScanRate.Text = "Rate: 000"
        Me.ttsl1ScanRate.ToolTipText = "Double Click to Reset Rate."
        '
        'tssCommTxCounter
        '
        Me.tssCommTxCounter.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.tssCommTxCounter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tssCommTxCounter.DoubleClickEnabled = True
        Me.tssCommTxCounter.ForeColor = System.Drawing.Color.Green
        Me.tssCommTxCounter.Name = "tssCommTxCounter"
        Me.tssCommTxCounter.Size = New System.Drawing.Size(24, 19)
        Me.tssCommTxCounter.Text = "TX"
        Me.tssCommTxCounter.ToolTipText = "TX Counter"
        Me.tssCommTxCounter.Visible = False
        '
        'tssCommRxCounter
        '
        Me.tssCommRxCounter.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.tssCommRxCounter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tssCommRxCounter.DoubleClickEnabled = True
        Me.tssCommRxCounter.ForeColor = System.Drawing.Color.Green
        Me.tssCommRxCounter.Name = "tssCommRxCounter"
        Me.tssCommRxCounter.Size = New System.Drawing.Size(25, 19)
        Me.tssCommRxCounter.Text = "RX"
        Me.tssCommRxCounter.ToolTipText = "RX Counter"
        Me.tssCommRxCounter.Visible = False
        '
        'tssCommErrorCounter
        '
        Me.tssCommErrorCounter.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.tssCommErrorCounter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tssCommErrorCounter.DoubleClickEnabled = True
        Me.tssCommErrorCounter.ForeColor = System.Drawing.Color.Green
        Me.tssCommErrorCounter.Name = "tssCommErrorCounter"
        Me.tssCommErrorCounter.Size = New System.Drawing.Size(17, 19)
        Me.tssCommErrorCounter.Text = "0"
        Me.tssCommErrorCounter.ToolTipText = "Timeout"
        Me.tssCommErrorCounter.Visible = False
        '
        'tssCommTimeoutErrorConter
        '
        Me.tssCommTimeoutErrorConter.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.tssCommTimeoutErrorConter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tssCommTimeoutErrorConter.DoubleClickEnabled = True
        Me.tssCommTimeoutErrorConter.ForeColor = System.Drawing.Color.Green
        Me.tssCommTimeoutErrorConter.Name = "tssCommTimeoutErrorConter"
        Me.tssCommTimeoutErrorConter.Size = New System.Drawing.Size(17, 19)
        Me.tssCommTimeoutErrorConter.Text = "0"
        Me.tssCommTimeoutErrorConter.Visible = False
        '
        'tssl1Sn
        '
        Me.tssl1Sn.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.tssl1Sn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tssl1Sn.DoubleClickEnabled = True
        Me.tssl1Sn.Name = "tssl1Sn"
        Me.tssl1Sn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tssl1Sn.Size = New System.Drawing.Size(61, 19)
        Me.tssl1Sn.Text = "S/N: 1234"
        '
        'tssl1TagName
        '
        Me.tssl1TagName.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.tssl1TagName.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tssl1TagName.DoubleClickEnabled = True
        Me.tssl1TagName.Name = "tssl1TagName"
        Me.tssl1TagName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tssl1TagName.Size = New System.Drawing.Size(32, 19)
        Me.tssl1TagName.Text = "Tag:"
        '
        'TSSLAccuNetId
        '
        Me.TSSLAccuNetId.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.TSSLAccuNetId.DoubleClickEnabled = True
        Me.TSSLAccuNetId.Name = "TSSLAccuNetId"
        Me.TSSLAccuNetId.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TSSLAccuNetId.Size = New System.Drawing.Size(150, 19)
        Me.TSSLAccuNetId.Text = "Connected To AccuNet ID:"
        Me.TSSLAccuNetId.ToolTipText = "BLACK: AccuNet Board Installed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "BLUE: AccuNet ID Configured" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GREEN:Device Configured A" &
    "s AccuNet Totalizer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RED: AccuNet Error" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Click To View AccuNet Info)"
        Me.TSSLAccuNetId.Visible = False
        '
        'tssl1MacAddress
        '
        Me.tssl1MacAddress.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.tssl1MacAddress.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tssl1MacAddress.DoubleClickEnabled = True
        Me.tssl1MacAddress.Enabled = False
        Me.tssl1MacAddress.Name = "tssl1MacAddress"
        Me.tssl1MacAddress.Size = New System.Drawing.Size(154, 19)
        Me.tssl1MacAddress.Text = "MAC: (DEC=127, HEX = FF)"
        '
        'tssl1UsbPowerSelected
        '
        Me.tssl1UsbPowerSelected.AutoSize = False
        Me.tssl1UsbPowerSelected.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.tssl1UsbPowerSelected.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tssl1UsbPowerSelected.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.tssl1UsbPowerSelected.ForeColor = System.Drawing.Color.Red
        Me.tssl1UsbPowerSelected.Name = "tssl1UsbPowerSelected"
        Me.tssl1UsbPowerSelected.Size = New System.Drawing.Size(154, 19)
        Me.tssl1UsbPowerSelected.Text = "USB Power Selected"
        Me.tssl1UsbPowerSelected.Visible = False
        '
        'tssVTG3InsightUpdateAvailable
        '
        Me.tssVTG3InsightUpdateAvailable.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.tssVTG3InsightUpdateAvailable.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tssVTG3InsightUpdateAvailable.DoubleClickEnabled = True
        Me.tssVTG3InsightUpdateAvailable.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.tssVTG3InsightUpdateAvailable.ForeColor = System.Drawing.Color.Red
        Me.tssVTG3InsightUpdateAvailable.Name = "tssVTG3InsightUpdateAvailable"
        Me.tssVTG3InsightUpdateAvailable.Size = New System.Drawing.Size(105, 19)
        Me.tssVTG3InsightUpdateAvailable.Text = "Update Available"
        Me.tssVTG3InsightUpdateAvailable.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Image = My.Resources.Resources.GARVIDEX6
        Me.PictureBox1.Location = New System.Drawing.Point(257, 169)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(104, 34)
        Me.PictureBox1.TabIndex = 93
        Me.PictureBox1.TabStop = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.OldLace
        Me.ClientSize = New System.Drawing.Size(1041, 617)
        Me.Controls.Add(Me.lblAccuNetTag)
        Me.Controls.Add(Me.lblValveTag)
        Me.Controls.Add(Me.lblDebugModeV)
        Me.Controls.Add(Me.lblAccuNetAirflow)
        Me.Controls.Add(Me.lblValveAirflow)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.pnlValveAirflowArrow)
        Me.Controls.Add(Me.gaugeOutputAccuNetAirflow)
        Me.Controls.Add(Me.pnlAccuNetAirflowArrow)
        Me.Controls.Add(Me.gaugeOutputValveAirflow)
        Me.Controls.Add(Me.pnlAnalogOutputConfiguration)
        Me.Controls.Add(Me.pnlGARVIDEX2)
        Me.Controls.Add(Me.pnlGARVIDEX1)
        Me.Controls.Add(Me.lblModelNumber)
        Me.Controls.Add(Me.gbSystemStatus)
        Me.Controls.Add(Me.pnlValdarelLogo)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip2)
        Me.Controls.Add(Me.lblRfe)
        Me.Controls.Add(Me.lblGauge1VolDisplayUnits)
        Me.Controls.Add(Me.lblVTG3InsightMode)
        Me.Controls.Add(Me.lblShowAllComm)
        Me.Controls.Add(Me.lblFactoryMode)
        Me.Controls.Add(Me.lblDebugMode)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblUpdateFlash)
        Me.Controls.Add(Me.lblGauge1VolDisplay)
        Me.Controls.Add(Me.Meter1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AccuValve Insight"
        CType(Me.Meter1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        Me.gbSystemStatus.ResumeLayout(False)
        Me.gbSystemStatus.PerformLayout()
        CType(Me.ledBluetoothConnectedBlack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledBluetoothConnectedGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledBluetoothConnectedRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledAcPowerAttachedBlack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledAcPowerAttachedGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledAcPowerAttachedRed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlledUSBPowerSelected.ResumeLayout(False)
        CType(Me.ledUSBPowerSelectedBlack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledUSBPowerSelectedRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledUSBPowerSelectedGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledAccuNetBoardInstalledBlack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledDisplayConnectedBlack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledBACnetBoardAttachedBlack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledAccuNetBoardInstalledGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledAccuNetBoardInstalledRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledBACnetBoardAttachedGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledDisplayConnectedGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledDisplayConnectedRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledBACnetBoardAttachedRed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAnalogOutputConfiguration.ResumeLayout(False)
        CType(Me.gaugeOutputAccuNetAirflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gaugeOutputValveAirflow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlGARVIDEX2.ResumeLayout(False)
        Me.pnlGARVIDEX1.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
