Partial Class frmAVC_SelectSetpointInput
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAVC_SelectSetpointInput))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblAVC4KSetpoint = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.rbFumehoodMode = New System.Windows.Forms.RadioButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.rbCommunicationsBacnet = New System.Windows.Forms.RadioButton()
        Me.rbAnalogInput = New System.Windows.Forms.RadioButton()
        Me.rbDryContactInput = New System.Windows.Forms.RadioButton()
        Me.lblDiskAction = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.chkFumeHoodModeSelect = New System.Windows.Forms.CheckBox()
        Me.chkSetpointModeSelect = New System.Windows.Forms.CheckBox()
        Me.lblSelectMode = New System.Windows.Forms.Label()
        Me.pnlAnalogInput = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblMaxInputUnits = New System.Windows.Forms.Label()
        Me.lblMinInputUnits = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.cmboValveSize = New System.Windows.Forms.ComboBox()
        Me.txtEuHigh = New System.Windows.Forms.TextBox()
        Me.txtEuLow = New System.Windows.Forms.TextBox()
        Me.txtMuHigh = New System.Windows.Forms.TextBox()
        Me.txtMuLow = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblSensitivity = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbResitive = New System.Windows.Forms.RadioButton()
        Me.rbCurrent = New System.Windows.Forms.RadioButton()
        Me.rbVoltage = New System.Windows.Forms.RadioButton()
        Me.lblAnalogStep1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControllerInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmdUpdateScreen = New System.Windows.Forms.Button()
        Me.cmdUpdateControllerAo = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.pnlBACnetInput = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblReinitDevice = New System.Windows.Forms.Label()
        Me.lblBacBaud = New System.Windows.Forms.Label()
        Me.lblBACnetUnits = New System.Windows.Forms.Label()
        Me.lblBACnetDefaultSetpoint = New System.Windows.Forms.Label()
        Me.lblbacDevId = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.CmboUnits = New System.Windows.Forms.ComboBox()
        Me.txtbacDevId = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.txtReinitDevice = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.cmboBacBaud = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtBACnetDefaultSetpoint = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.pnlDigitalInputs = New System.Windows.Forms.Panel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtDi11SetpointDesc = New System.Windows.Forms.TextBox()
        Me.txtDi10SetpointDesc = New System.Windows.Forms.TextBox()
        Me.txtDi01SetpointDesc = New System.Windows.Forms.TextBox()
        Me.txtDi00SetpointDesc = New System.Windows.Forms.TextBox()
        Me.txtDi11Setpoint = New System.Windows.Forms.TextBox()
        Me.txtDi10Setpoint = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtDi01Setpoint = New System.Windows.Forms.TextBox()
        Me.txtDi00Setpoint = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cmsReadWrite = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RefreshScreen = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateController = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlFumeHoodMode = New System.Windows.Forms.Panel()
        Me.gbPurgeConfig = New System.Windows.Forms.GroupBox()
        Me.rbPurgeUsingFSCFM = New System.Windows.Forms.RadioButton()
        Me.rbPurgeDisabled = New System.Windows.Forms.RadioButton()
        Me.rbPurgeUsingCfmOverride = New System.Windows.Forms.RadioButton()
        Me.rbPurgeUsingActuatorOverride = New System.Windows.Forms.RadioButton()
        Me.txtpurgeCfgPurgeCfm = New System.Windows.Forms.TextBox()
        Me.txtpurgeCfgPurgeAct = New System.Windows.Forms.TextBox()
        Me.gbSetpointsAlarms = New System.Windows.Forms.GroupBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.txt_vav3_Cfg_sashpositionalarm_upper_limit = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txt_vav2_Cfg_sashpositionalarm_upper_limit = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txt_vav1_Cfg_sashpositionalarm_upper_limit = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txt_vav0_Cfg_sashpositionalarm_upper_limit = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txt_vav0_Cfg_cfmDevalarm_upper_limit = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txt_vav3_Cfg_cfmDevalarm_lower_limit = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txt_vav2_Cfg_cfmDevalarm_lower_limit = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txt_vav1_Cfg_cfmDevalarm_lower_limit = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txt_vav0_Cfg_cfmDevalarm_lower_limit = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txt_vav3_Cfg_fvdevAlarm_lower_limit = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txt_vav2_Cfg_fvdevAlarm_lower_limit = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txt_vav1_Cfg_fvdevAlarm_lower_limit = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txt_vav0_Cfg_fvdevAlarm_lower_limit = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.txtvav0123_Cfg_sashpositionalarm_enable = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.txtvav0123_Cfg_sashpositionalarm_outdelay = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.txtvav0123_Cfg_sashpositionalarm_indelay = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.txtvav0123_Cfg_cfmDevalarm_enable = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.txtvav0123_Cfg_cfmDevalarm_outdelay = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txtvav0123_Cfg_cfmDevalarm_indelay = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txtvav0123_Cfg_cfmAlarm_enable = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.txtvav0123_Cfg_cfmAlarm_outdelay = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtvav0123_Cfg_cfmAlarm_indelay = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.txtvav0123_Cfg_fvdevAlarm_enable = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txtvav0123_Cfg_fvdevAlarm_outdelay = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txtvav0123_Cfg_fvdevAlarm_indelay = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.txtvav0123_Cfg_fvAlarm_enable = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.txtvav0123_Cfg_fvAlarm_outdelay = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.txtvav0123_Cfg_fvAlarm_indelay = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.txt_vav0_Cfg_fvdevAlarm_upper_limit = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.txt_vav1_Cfg_fvdevAlarm_upper_limit = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.txt_vav2_Cfg_fvdevAlarm_upper_limit = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.txt_vav3_Cfg_fvdevAlarm_upper_limit = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.txt_vav0_Cfg_cfmAlarm_lower_limit = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.txt_vav1_Cfg_cfmAlarm_lower_limit = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.txt_vav2_Cfg_cfmAlarm_lower_limit = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txt_vav3_Cfg_cfmAlarm_lower_limit = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.txt_vav0_Cfg_cfmAlarm_upper_limit = New System.Windows.Forms.TextBox()
        Me.txt_vav3_Cfg_cfmMinVol = New System.Windows.Forms.TextBox()
        Me.txt_vav1_Cfg_cfmAlarm_upper_limit = New System.Windows.Forms.TextBox()
        Me.txt_vav2_Cfg_cfmMinVol = New System.Windows.Forms.TextBox()
        Me.txt_vav2_Cfg_cfmAlarm_upper_limit = New System.Windows.Forms.TextBox()
        Me.txt_vav1_Cfg_cfmMinVol = New System.Windows.Forms.TextBox()
        Me.txt_vav3_Cfg_cfmAlarm_upper_limit = New System.Windows.Forms.TextBox()
        Me.txt_vav0_Cfg_cfmMinVol = New System.Windows.Forms.TextBox()
        Me.txt_vav0_Cfg_cfmMaxVol = New System.Windows.Forms.TextBox()
        Me.txt_vav3_cfg_setpoint = New System.Windows.Forms.TextBox()
        Me.txt_vav1_Cfg_cfmMaxVol = New System.Windows.Forms.TextBox()
        Me.txt_vav2_cfg_setpoint = New System.Windows.Forms.TextBox()
        Me.txt_vav2_Cfg_cfmMaxVol = New System.Windows.Forms.TextBox()
        Me.txt_vav1_cfg_setpoint = New System.Windows.Forms.TextBox()
        Me.txt_vav3_Cfg_cfmMaxVol = New System.Windows.Forms.TextBox()
        Me.txt_vav0_cfg_setpoint = New System.Windows.Forms.TextBox()
        Me.txt_vav0_Cfg_fvAlarm_lower_limit = New System.Windows.Forms.TextBox()
        Me.txt_vav3_Cfg_cfmDevalarm_upper_limit = New System.Windows.Forms.TextBox()
        Me.txt_vav1_Cfg_fvAlarm_lower_limit = New System.Windows.Forms.TextBox()
        Me.txt_vav2_Cfg_cfmDevalarm_upper_limit = New System.Windows.Forms.TextBox()
        Me.txt_vav2_Cfg_fvAlarm_lower_limit = New System.Windows.Forms.TextBox()
        Me.txt_vav1_Cfg_cfmDevalarm_upper_limit = New System.Windows.Forms.TextBox()
        Me.txt_vav3_Cfg_fvAlarm_lower_limit = New System.Windows.Forms.TextBox()
        Me.txt_vav3_Cfg_fvAlarm_upper_limit = New System.Windows.Forms.TextBox()
        Me.txt_vav0_Cfg_fvAlarm_upper_limit = New System.Windows.Forms.TextBox()
        Me.txt_vav2_Cfg_fvAlarm_upper_limit = New System.Windows.Forms.TextBox()
        Me.txt_vav1_Cfg_fvAlarm_upper_limit = New System.Windows.Forms.TextBox()
        Me.gbSashConfiguration = New System.Windows.Forms.GroupBox()
        Me.gbSashDimensions = New System.Windows.Forms.GroupBox()
        Me.gbHorzDim = New System.Windows.Forms.GroupBox()
        Me.lblmhsw = New System.Windows.Forms.Label()
        Me.lblmhsh = New System.Windows.Forms.Label()
        Me.txtMaxHorzSashWidth = New System.Windows.Forms.TextBox()
        Me.txtMaxHorzSashHeight = New System.Windows.Forms.TextBox()
        Me.gbVertDim = New System.Windows.Forms.GroupBox()
        Me.cmdCalVert = New System.Windows.Forms.Button()
        Me.lblmvsw = New System.Windows.Forms.Label()
        Me.lblmvsh = New System.Windows.Forms.Label()
        Me.txtMaxVertSashWidth = New System.Windows.Forms.TextBox()
        Me.txtMaxVertSashHeight = New System.Windows.Forms.TextBox()
        Me.txtBypassSlotHeight = New System.Windows.Forms.TextBox()
        Me.txtAirfoilSlotHeight = New System.Windows.Forms.TextBox()
        Me.lblbsh = New System.Windows.Forms.Label()
        Me.lblash = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.rbNoSashInputs = New System.Windows.Forms.RadioButton()
        Me.rbCombSash = New System.Windows.Forms.RadioButton()
        Me.rbHorzSash = New System.Windows.Forms.RadioButton()
        Me.rbVertSash = New System.Windows.Forms.RadioButton()
        Me.pnlFumehoodCmds = New System.Windows.Forms.Panel()
        Me.pnlButtonSelect = New System.Windows.Forms.Panel()
        Me.lblSashAlarms = New System.Windows.Forms.Label()
        Me.lblVelocityAlarms = New System.Windows.Forms.Label()
        Me.lblVolumeAlarms = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.lblFaceVelocityAdjust = New System.Windows.Forms.Label()
        Me.cmdFaceVelocityAdjust = New System.Windows.Forms.Button()
        Me.cmdShowMasterTable = New System.Windows.Forms.Button()
        Me.cmdConfigureFumeHoodType = New System.Windows.Forms.Button()
        Me.lblConfigurePurgeMode = New System.Windows.Forms.Label()
        Me.lblConfigureDigitalInputs = New System.Windows.Forms.Label()
        Me.cmdCalibrateSash = New System.Windows.Forms.Button()
        Me.lblConfigureFumeHoodType = New System.Windows.Forms.Label()
        Me.cmdConfigureAlarms = New System.Windows.Forms.Button()
        Me.cmdConfigurePurgeMode = New System.Windows.Forms.Button()
        Me.cmdConfigureControlSetpoints = New System.Windows.Forms.Button()
        Me.txtUVLMax = New System.Windows.Forms.TextBox()
        Me.lblUVLMax = New System.Windows.Forms.Label()
        Me.txtUVLMin = New System.Windows.Forms.TextBox()
        Me.lblUVLMin = New System.Windows.Forms.Label()
        Me.cmdConfigBACnet = New System.Windows.Forms.Button()
        Me.pnlVolLimits = New System.Windows.Forms.Panel()
        Me.lblBACnetAV6 = New System.Windows.Forms.Label()
        Me.lblBACnetAV5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.pnlAnalogInput.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.pnlBACnetInput.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.pnlDigitalInputs.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.cmsReadWrite.SuspendLayout()
        Me.pnlFumeHoodMode.SuspendLayout()
        Me.gbPurgeConfig.SuspendLayout()
        Me.gbSetpointsAlarms.SuspendLayout()
        Me.gbSashConfiguration.SuspendLayout()
        Me.gbSashDimensions.SuspendLayout()
        Me.gbHorzDim.SuspendLayout()
        Me.gbVertDim.SuspendLayout()
        Me.pnlFumehoodCmds.SuspendLayout()
        Me.pnlButtonSelect.SuspendLayout()
        Me.pnlVolLimits.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lblAVC4KSetpoint)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.chkFumeHoodModeSelect)
        Me.Panel1.Controls.Add(Me.chkSetpointModeSelect)
        Me.Panel1.Controls.Add(Me.lblSelectMode)
        Me.Panel1.Location = New System.Drawing.Point(104, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(672, 156)
        Me.Panel1.TabIndex = 3
        '
        'lblAVC4KSetpoint
        '
        Me.lblAVC4KSetpoint.AutoSize = True
        Me.lblAVC4KSetpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAVC4KSetpoint.Location = New System.Drawing.Point(150, 46)
        Me.lblAVC4KSetpoint.Name = "lblAVC4KSetpoint"
        Me.lblAVC4KSetpoint.Size = New System.Drawing.Size(179, 24)
        Me.lblAVC4KSetpoint.TabIndex = 10
        Me.lblAVC4KSetpoint.Text = "SETPOINT MODE"
        Me.lblAVC4KSetpoint.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.lblDiskAction)
        Me.Panel2.Controls.Add(Me.ProgressBar1)
        Me.Panel2.Location = New System.Drawing.Point(344, 16)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(280, 132)
        Me.Panel2.TabIndex = 9
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.rbFumehoodMode)
        Me.Panel4.Location = New System.Drawing.Point(0, 107)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(280, 24)
        Me.Panel4.TabIndex = 94
        '
        'rbFumehoodMode
        '
        Me.rbFumehoodMode.BackColor = System.Drawing.Color.LightGray
        Me.rbFumehoodMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbFumehoodMode.Location = New System.Drawing.Point(4, 1)
        Me.rbFumehoodMode.Name = "rbFumehoodMode"
        Me.rbFumehoodMode.Size = New System.Drawing.Size(172, 24)
        Me.rbFumehoodMode.TabIndex = 0
        Me.rbFumehoodMode.Text = "FUME HOOD"
        Me.rbFumehoodMode.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.rbCommunicationsBacnet)
        Me.Panel3.Controls.Add(Me.rbAnalogInput)
        Me.Panel3.Controls.Add(Me.rbDryContactInput)
        Me.Panel3.Location = New System.Drawing.Point(0, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(280, 80)
        Me.Panel3.TabIndex = 13
        '
        'rbCommunicationsBacnet
        '
        Me.rbCommunicationsBacnet.BackColor = System.Drawing.Color.LightGray
        Me.rbCommunicationsBacnet.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCommunicationsBacnet.Location = New System.Drawing.Point(4, 52)
        Me.rbCommunicationsBacnet.Name = "rbCommunicationsBacnet"
        Me.rbCommunicationsBacnet.Size = New System.Drawing.Size(268, 24)
        Me.rbCommunicationsBacnet.TabIndex = 3
        Me.rbCommunicationsBacnet.Text = "COMMUNICATIONS (BACnet)"
        Me.rbCommunicationsBacnet.UseVisualStyleBackColor = False
        '
        'rbAnalogInput
        '
        Me.rbAnalogInput.BackColor = System.Drawing.Color.LightGray
        Me.rbAnalogInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbAnalogInput.Location = New System.Drawing.Point(4, 4)
        Me.rbAnalogInput.Name = "rbAnalogInput"
        Me.rbAnalogInput.Size = New System.Drawing.Size(268, 24)
        Me.rbAnalogInput.TabIndex = 1
        Me.rbAnalogInput.Text = "ANALOG (AI-1)"
        Me.rbAnalogInput.UseVisualStyleBackColor = False
        '
        'rbDryContactInput
        '
        Me.rbDryContactInput.BackColor = System.Drawing.Color.LightGray
        Me.rbDryContactInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbDryContactInput.Location = New System.Drawing.Point(4, 28)
        Me.rbDryContactInput.Name = "rbDryContactInput"
        Me.rbDryContactInput.Size = New System.Drawing.Size(268, 24)
        Me.rbDryContactInput.TabIndex = 2
        Me.rbDryContactInput.Text = "DRY CONTACT (DI-1, DI-2)"
        Me.rbDryContactInput.UseVisualStyleBackColor = False
        '
        'lblDiskAction
        '
        Me.lblDiskAction.AutoSize = True
        Me.lblDiskAction.BackColor = System.Drawing.Color.LightGray
        Me.lblDiskAction.ForeColor = System.Drawing.Color.Red
        Me.lblDiskAction.Location = New System.Drawing.Point(36, 92)
        Me.lblDiskAction.Name = "lblDiskAction"
        Me.lblDiskAction.Size = New System.Drawing.Size(195, 13)
        Me.lblDiskAction.TabIndex = 10
        Me.lblDiskAction.Text = "Loading Configuration File, Please Wait."
        Me.lblDiskAction.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(4, 76)
        Me.ProgressBar1.Maximum = 145
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(272, 32)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 10
        Me.ProgressBar1.Visible = False
        '
        'chkFumeHoodModeSelect
        '
        Me.chkFumeHoodModeSelect.AutoCheck = False
        Me.chkFumeHoodModeSelect.AutoSize = True
        Me.chkFumeHoodModeSelect.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkFumeHoodModeSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFumeHoodModeSelect.Location = New System.Drawing.Point(160, 120)
        Me.chkFumeHoodModeSelect.Name = "chkFumeHoodModeSelect"
        Me.chkFumeHoodModeSelect.Size = New System.Drawing.Size(170, 24)
        Me.chkFumeHoodModeSelect.TabIndex = 8
        Me.chkFumeHoodModeSelect.TabStop = False
        Me.chkFumeHoodModeSelect.Text = "Fume Hood Mode"
        Me.chkFumeHoodModeSelect.UseVisualStyleBackColor = True
        '
        'chkSetpointModeSelect
        '
        Me.chkSetpointModeSelect.AutoCheck = False
        Me.chkSetpointModeSelect.AutoSize = True
        Me.chkSetpointModeSelect.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSetpointModeSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSetpointModeSelect.Location = New System.Drawing.Point(184, 48)
        Me.chkSetpointModeSelect.Name = "chkSetpointModeSelect"
        Me.chkSetpointModeSelect.Size = New System.Drawing.Size(145, 24)
        Me.chkSetpointModeSelect.TabIndex = 7
        Me.chkSetpointModeSelect.TabStop = False
        Me.chkSetpointModeSelect.Text = "Setpoint Mode"
        Me.chkSetpointModeSelect.UseVisualStyleBackColor = True
        '
        'lblSelectMode
        '
        Me.lblSelectMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectMode.Location = New System.Drawing.Point(4, 4)
        Me.lblSelectMode.Name = "lblSelectMode"
        Me.lblSelectMode.Size = New System.Drawing.Size(344, 23)
        Me.lblSelectMode.TabIndex = 3
        Me.lblSelectMode.Text = "SELECT MODE OF OPERATION"
        Me.lblSelectMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlAnalogInput
        '
        Me.pnlAnalogInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlAnalogInput.Controls.Add(Me.GroupBox2)
        Me.pnlAnalogInput.Controls.Add(Me.GroupBox1)
        Me.pnlAnalogInput.Controls.Add(Me.Label2)
        Me.pnlAnalogInput.Location = New System.Drawing.Point(20, 176)
        Me.pnlAnalogInput.Name = "pnlAnalogInput"
        Me.pnlAnalogInput.Size = New System.Drawing.Size(820, 320)
        Me.pnlAnalogInput.TabIndex = 4
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox2.Controls.Add(Me.lblMaxInputUnits)
        Me.GroupBox2.Controls.Add(Me.lblMinInputUnits)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.cmboValveSize)
        Me.GroupBox2.Controls.Add(Me.txtEuHigh)
        Me.GroupBox2.Controls.Add(Me.txtEuLow)
        Me.GroupBox2.Controls.Add(Me.txtMuHigh)
        Me.GroupBox2.Controls.Add(Me.txtMuLow)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.lblSensitivity)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Location = New System.Drawing.Point(19, 180)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(777, 128)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        '
        'lblMaxInputUnits
        '
        Me.lblMaxInputUnits.AutoSize = True
        Me.lblMaxInputUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxInputUnits.Location = New System.Drawing.Point(296, 104)
        Me.lblMaxInputUnits.Name = "lblMaxInputUnits"
        Me.lblMaxInputUnits.Size = New System.Drawing.Size(23, 17)
        Me.lblMaxInputUnits.TabIndex = 19
        Me.lblMaxInputUnits.Text = "---"
        '
        'lblMinInputUnits
        '
        Me.lblMinInputUnits.AutoSize = True
        Me.lblMinInputUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinInputUnits.Location = New System.Drawing.Point(296, 76)
        Me.lblMinInputUnits.Name = "lblMinInputUnits"
        Me.lblMinInputUnits.Size = New System.Drawing.Size(23, 17)
        Me.lblMinInputUnits.TabIndex = 18
        Me.lblMinInputUnits.Text = "---"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(476, 104)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(36, 17)
        Me.Label32.TabIndex = 17
        Me.Label32.Text = "CFM"
        '
        'cmboValveSize
        '
        Me.cmboValveSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmboValveSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboValveSize.FormattingEnabled = True
        Me.cmboValveSize.Items.AddRange(New Object() {"6""", "8""", "10""", "12""", "14""", "12""x18""", "12""x24""", "12""x36""", "12""x48"""})
        Me.cmboValveSize.Location = New System.Drawing.Point(64, 68)
        Me.cmboValveSize.Name = "cmboValveSize"
        Me.cmboValveSize.Size = New System.Drawing.Size(100, 28)
        Me.cmboValveSize.TabIndex = 15
        Me.cmboValveSize.TabStop = False
        Me.cmboValveSize.Visible = False
        '
        'txtEuHigh
        '
        Me.txtEuHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEuHigh.Location = New System.Drawing.Point(400, 96)
        Me.txtEuHigh.Name = "txtEuHigh"
        Me.txtEuHigh.Size = New System.Drawing.Size(76, 26)
        Me.txtEuHigh.TabIndex = 9
        Me.txtEuHigh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEuLow
        '
        Me.txtEuLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEuLow.Location = New System.Drawing.Point(400, 68)
        Me.txtEuLow.Name = "txtEuLow"
        Me.txtEuLow.Size = New System.Drawing.Size(76, 26)
        Me.txtEuLow.TabIndex = 8
        Me.txtEuLow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMuHigh
        '
        Me.txtMuHigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMuHigh.Location = New System.Drawing.Point(224, 96)
        Me.txtMuHigh.Name = "txtMuHigh"
        Me.txtMuHigh.Size = New System.Drawing.Size(72, 26)
        Me.txtMuHigh.TabIndex = 7
        Me.txtMuHigh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMuLow
        '
        Me.txtMuLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMuLow.Location = New System.Drawing.Point(224, 68)
        Me.txtMuLow.Name = "txtMuLow"
        Me.txtMuLow.Size = New System.Drawing.Size(72, 26)
        Me.txtMuLow.TabIndex = 6
        Me.txtMuLow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Silver
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(344, 96)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 26)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Max="
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Silver
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(344, 68)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 26)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "Min="
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Silver
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(168, 96)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 26)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "Max="
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Silver
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(168, 68)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 26)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Min="
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSensitivity
        '
        Me.lblSensitivity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSensitivity.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensitivity.Location = New System.Drawing.Point(524, 68)
        Me.lblSensitivity.Name = "lblSensitivity"
        Me.lblSensitivity.Size = New System.Drawing.Size(220, 52)
        Me.lblSensitivity.TabIndex = 6
        Me.lblSensitivity.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Silver
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(524, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(220, 26)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "Sensitivity (FLOW/UNIT)"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Silver
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(344, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(174, 26)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Airflow Volume"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Silver
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(167, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(173, 26)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Analog Input (AI-1)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Silver
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(64, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 26)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Valve Size"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(684, 20)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "2. Enter setpoint input range and the corresponding flow values into the table be" & _
            "low."
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(476, 76)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(36, 17)
        Me.Label31.TabIndex = 16
        Me.Label31.Text = "CFM"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox1.Controls.Add(Me.rbResitive)
        Me.GroupBox1.Controls.Add(Me.rbCurrent)
        Me.GroupBox1.Controls.Add(Me.rbVoltage)
        Me.GroupBox1.Controls.Add(Me.lblAnalogStep1)
        Me.GroupBox1.Location = New System.Drawing.Point(19, 36)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(776, 132)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        '
        'rbResitive
        '
        Me.rbResitive.AutoSize = True
        Me.rbResitive.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbResitive.Location = New System.Drawing.Point(68, 96)
        Me.rbResitive.Name = "rbResitive"
        Me.rbResitive.Size = New System.Drawing.Size(117, 24)
        Me.rbResitive.TabIndex = 6
        Me.rbResitive.TabStop = True
        Me.rbResitive.Text = "Resistance"
        Me.rbResitive.UseVisualStyleBackColor = True
        '
        'rbCurrent
        '
        Me.rbCurrent.AutoSize = True
        Me.rbCurrent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCurrent.Location = New System.Drawing.Point(68, 68)
        Me.rbCurrent.Name = "rbCurrent"
        Me.rbCurrent.Size = New System.Drawing.Size(87, 24)
        Me.rbCurrent.TabIndex = 5
        Me.rbCurrent.TabStop = True
        Me.rbCurrent.Text = "Current"
        Me.rbCurrent.UseVisualStyleBackColor = True
        '
        'rbVoltage
        '
        Me.rbVoltage.AutoSize = True
        Me.rbVoltage.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbVoltage.Location = New System.Drawing.Point(68, 40)
        Me.rbVoltage.Name = "rbVoltage"
        Me.rbVoltage.Size = New System.Drawing.Size(89, 24)
        Me.rbVoltage.TabIndex = 4
        Me.rbVoltage.TabStop = True
        Me.rbVoltage.Text = "Voltage"
        Me.rbVoltage.UseVisualStyleBackColor = True
        '
        'lblAnalogStep1
        '
        Me.lblAnalogStep1.AutoSize = True
        Me.lblAnalogStep1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalogStep1.Location = New System.Drawing.Point(20, 16)
        Me.lblAnalogStep1.Name = "lblAnalogStep1"
        Me.lblAnalogStep1.Size = New System.Drawing.Size(450, 20)
        Me.lblAnalogStep1.TabIndex = 0
        Me.lblAnalogStep1.Text = "1. Set AI-1 for VOLTAGE, CURRENT, or RESISTANCE"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(808, 28)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "CONFIGURE ANALOG INPUT (AI-1)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ViewToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(862, 24)
        Me.MenuStrip1.TabIndex = 74
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(93, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RefreshToolStripMenuItem, Me.ToolStripSeparator1, Me.CloseToolStripMenuItem, Me.ControllerInformationToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        Me.RefreshToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.RefreshToolStripMenuItem.Text = "Refresh"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(190, 6)
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'ControllerInformationToolStripMenuItem
        '
        Me.ControllerInformationToolStripMenuItem.Name = "ControllerInformationToolStripMenuItem"
        Me.ControllerInformationToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.ControllerInformationToolStripMenuItem.Text = "Controller Information"
        '
        'cmdUpdateScreen
        '
        Me.cmdUpdateScreen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateScreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateScreen.Location = New System.Drawing.Point(688, 641)
        Me.cmdUpdateScreen.Name = "cmdUpdateScreen"
        Me.cmdUpdateScreen.Size = New System.Drawing.Size(152, 28)
        Me.cmdUpdateScreen.TabIndex = 10
        Me.cmdUpdateScreen.Text = "Cancel Change"
        Me.cmdUpdateScreen.UseVisualStyleBackColor = True
        Me.cmdUpdateScreen.Visible = False
        '
        'cmdUpdateControllerAo
        '
        Me.cmdUpdateControllerAo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateControllerAo.BackColor = System.Drawing.Color.Gold
        Me.cmdUpdateControllerAo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateControllerAo.Location = New System.Drawing.Point(688, 669)
        Me.cmdUpdateControllerAo.Name = "cmdUpdateControllerAo"
        Me.cmdUpdateControllerAo.Size = New System.Drawing.Size(151, 27)
        Me.cmdUpdateControllerAo.TabIndex = 11
        Me.cmdUpdateControllerAo.Text = "Update Controller"
        Me.cmdUpdateControllerAo.UseVisualStyleBackColor = False
        Me.cmdUpdateControllerAo.Visible = False
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(808, 24)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "CONFIGURE DRY CONTACT INPUTS (DI-1, DI-2)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(808, 28)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "BACnet PARAMETERS"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlBACnetInput
        '
        Me.pnlBACnetInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBACnetInput.Controls.Add(Me.Label14)
        Me.pnlBACnetInput.Controls.Add(Me.GroupBox3)
        Me.pnlBACnetInput.Location = New System.Drawing.Point(21, 176)
        Me.pnlBACnetInput.Name = "pnlBACnetInput"
        Me.pnlBACnetInput.Size = New System.Drawing.Size(820, 320)
        Me.pnlBACnetInput.TabIndex = 77
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox3.Controls.Add(Me.lblReinitDevice)
        Me.GroupBox3.Controls.Add(Me.lblBacBaud)
        Me.GroupBox3.Controls.Add(Me.lblBACnetUnits)
        Me.GroupBox3.Controls.Add(Me.lblBACnetDefaultSetpoint)
        Me.GroupBox3.Controls.Add(Me.lblbacDevId)
        Me.GroupBox3.Controls.Add(Me.Label85)
        Me.GroupBox3.Controls.Add(Me.CmboUnits)
        Me.GroupBox3.Controls.Add(Me.txtbacDevId)
        Me.GroupBox3.Controls.Add(Me.Label80)
        Me.GroupBox3.Controls.Add(Me.txtReinitDevice)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.cmboBacBaud)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.txtBACnetDefaultSetpoint)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Location = New System.Drawing.Point(16, 52)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(776, 212)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        '
        'lblReinitDevice
        '
        Me.lblReinitDevice.AutoSize = True
        Me.lblReinitDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReinitDevice.Location = New System.Drawing.Point(408, 170)
        Me.lblReinitDevice.Name = "lblReinitDevice"
        Me.lblReinitDevice.Size = New System.Drawing.Size(18, 20)
        Me.lblReinitDevice.TabIndex = 70
        Me.lblReinitDevice.Text = "0"
        '
        'lblBacBaud
        '
        Me.lblBacBaud.AutoSize = True
        Me.lblBacBaud.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBacBaud.Location = New System.Drawing.Point(408, 135)
        Me.lblBacBaud.Name = "lblBacBaud"
        Me.lblBacBaud.Size = New System.Drawing.Size(18, 20)
        Me.lblBacBaud.TabIndex = 69
        Me.lblBacBaud.Text = "0"
        '
        'lblBACnetUnits
        '
        Me.lblBACnetUnits.AutoSize = True
        Me.lblBACnetUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBACnetUnits.Location = New System.Drawing.Point(408, 99)
        Me.lblBACnetUnits.Name = "lblBACnetUnits"
        Me.lblBACnetUnits.Size = New System.Drawing.Size(18, 20)
        Me.lblBACnetUnits.TabIndex = 68
        Me.lblBACnetUnits.Text = "0"
        '
        'lblBACnetDefaultSetpoint
        '
        Me.lblBACnetDefaultSetpoint.AutoSize = True
        Me.lblBACnetDefaultSetpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBACnetDefaultSetpoint.Location = New System.Drawing.Point(408, 65)
        Me.lblBACnetDefaultSetpoint.Name = "lblBACnetDefaultSetpoint"
        Me.lblBACnetDefaultSetpoint.Size = New System.Drawing.Size(18, 20)
        Me.lblBACnetDefaultSetpoint.TabIndex = 67
        Me.lblBACnetDefaultSetpoint.Text = "0"
        '
        'lblbacDevId
        '
        Me.lblbacDevId.AutoSize = True
        Me.lblbacDevId.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbacDevId.Location = New System.Drawing.Point(408, 31)
        Me.lblbacDevId.Name = "lblbacDevId"
        Me.lblbacDevId.Size = New System.Drawing.Size(18, 20)
        Me.lblbacDevId.TabIndex = 66
        Me.lblbacDevId.Text = "0"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(216, 96)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(188, 20)
        Me.Label85.TabIndex = 65
        Me.Label85.Text = "BACnet Volume Units:"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CmboUnits
        '
        Me.CmboUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmboUnits.FormattingEnabled = True
        Me.CmboUnits.Items.AddRange(New Object() {"CFM", "CMS", "CMM", "CMH", "LPS", "LPM"})
        Me.CmboUnits.Location = New System.Drawing.Point(557, 92)
        Me.CmboUnits.Name = "CmboUnits"
        Me.CmboUnits.Size = New System.Drawing.Size(100, 28)
        Me.CmboUnits.TabIndex = 64
        '
        'txtbacDevId
        '
        Me.txtbacDevId.BackColor = System.Drawing.Color.White
        Me.txtbacDevId.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbacDevId.Location = New System.Drawing.Point(558, 24)
        Me.txtbacDevId.Name = "txtbacDevId"
        Me.txtbacDevId.Size = New System.Drawing.Size(84, 26)
        Me.txtbacDevId.TabIndex = 63
        Me.txtbacDevId.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(70, 28)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(334, 20)
        Me.Label80.TabIndex = 62
        Me.Label80.Text = "BACnet Device Object Instance Number:"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtReinitDevice
        '
        Me.txtReinitDevice.BackColor = System.Drawing.Color.LightGray
        Me.txtReinitDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReinitDevice.Location = New System.Drawing.Point(557, 164)
        Me.txtReinitDevice.Name = "txtReinitDevice"
        Me.txtReinitDevice.ReadOnly = True
        Me.txtReinitDevice.Size = New System.Drawing.Size(132, 26)
        Me.txtReinitDevice.TabIndex = 52
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(99, 167)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(305, 20)
        Me.Label33.TabIndex = 51
        Me.Label33.Text = "BACnet ReinitializeDevice Password:"
        '
        'cmboBacBaud
        '
        Me.cmboBacBaud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmboBacBaud.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboBacBaud.FormattingEnabled = True
        Me.cmboBacBaud.Items.AddRange(New Object() {"9600", "19200", "38400", "76800", "115200", "Disable"})
        Me.cmboBacBaud.Location = New System.Drawing.Point(558, 128)
        Me.cmboBacBaud.Name = "cmboBacBaud"
        Me.cmboBacBaud.Size = New System.Drawing.Size(100, 28)
        Me.cmboBacBaud.TabIndex = 21
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(100, 132)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(304, 20)
        Me.Label29.TabIndex = 20
        Me.Label29.Text = "BACnet Communications Baud Rate:"
        '
        'txtBACnetDefaultSetpoint
        '
        Me.txtBACnetDefaultSetpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBACnetDefaultSetpoint.Location = New System.Drawing.Point(557, 58)
        Me.txtBACnetDefaultSetpoint.Name = "txtBACnetDefaultSetpoint"
        Me.txtBACnetDefaultSetpoint.Size = New System.Drawing.Size(84, 26)
        Me.txtBACnetDefaultSetpoint.TabIndex = 17
        Me.txtBACnetDefaultSetpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(68, 62)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(272, 20)
        Me.Label30.TabIndex = 3
        Me.Label30.Text = "Default BACnet Airflow Setpoint:"
        '
        'pnlDigitalInputs
        '
        Me.pnlDigitalInputs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDigitalInputs.Controls.Add(Me.Label13)
        Me.pnlDigitalInputs.Controls.Add(Me.GroupBox4)
        Me.pnlDigitalInputs.Location = New System.Drawing.Point(20, 176)
        Me.pnlDigitalInputs.Name = "pnlDigitalInputs"
        Me.pnlDigitalInputs.Size = New System.Drawing.Size(820, 320)
        Me.pnlDigitalInputs.TabIndex = 78
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.txtDi11SetpointDesc)
        Me.GroupBox4.Controls.Add(Me.txtDi10SetpointDesc)
        Me.GroupBox4.Controls.Add(Me.txtDi01SetpointDesc)
        Me.GroupBox4.Controls.Add(Me.txtDi00SetpointDesc)
        Me.GroupBox4.Controls.Add(Me.txtDi11Setpoint)
        Me.GroupBox4.Controls.Add(Me.txtDi10Setpoint)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.txtDi01Setpoint)
        Me.GroupBox4.Controls.Add(Me.txtDi00Setpoint)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Location = New System.Drawing.Point(16, 52)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(776, 256)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.TabStop = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(316, 112)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(36, 17)
        Me.Label37.TabIndex = 36
        Me.Label37.Text = "CFM"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(316, 140)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(36, 17)
        Me.Label36.TabIndex = 35
        Me.Label36.Text = "CFM"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(316, 84)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(36, 17)
        Me.Label35.TabIndex = 34
        Me.Label35.Text = "CFM"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(316, 168)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(36, 17)
        Me.Label34.TabIndex = 33
        Me.Label34.Text = "CFM"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Silver
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(356, 48)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(380, 26)
        Me.Label28.TabIndex = 32
        Me.Label28.Text = "DESCRIPTION"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Silver
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(236, 48)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(116, 26)
        Me.Label27.TabIndex = 31
        Me.Label27.Text = "SET-POINT"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDi11SetpointDesc
        '
        Me.txtDi11SetpointDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDi11SetpointDesc.Location = New System.Drawing.Point(356, 76)
        Me.txtDi11SetpointDesc.MaxLength = 31
        Me.txtDi11SetpointDesc.Name = "txtDi11SetpointDesc"
        Me.txtDi11SetpointDesc.Size = New System.Drawing.Size(380, 26)
        Me.txtDi11SetpointDesc.TabIndex = 30
        '
        'txtDi10SetpointDesc
        '
        Me.txtDi10SetpointDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDi10SetpointDesc.Location = New System.Drawing.Point(356, 132)
        Me.txtDi10SetpointDesc.MaxLength = 31
        Me.txtDi10SetpointDesc.Name = "txtDi10SetpointDesc"
        Me.txtDi10SetpointDesc.Size = New System.Drawing.Size(380, 26)
        Me.txtDi10SetpointDesc.TabIndex = 29
        '
        'txtDi01SetpointDesc
        '
        Me.txtDi01SetpointDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDi01SetpointDesc.Location = New System.Drawing.Point(356, 104)
        Me.txtDi01SetpointDesc.MaxLength = 31
        Me.txtDi01SetpointDesc.Name = "txtDi01SetpointDesc"
        Me.txtDi01SetpointDesc.Size = New System.Drawing.Size(380, 26)
        Me.txtDi01SetpointDesc.TabIndex = 28
        '
        'txtDi00SetpointDesc
        '
        Me.txtDi00SetpointDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDi00SetpointDesc.Location = New System.Drawing.Point(356, 160)
        Me.txtDi00SetpointDesc.MaxLength = 31
        Me.txtDi00SetpointDesc.Name = "txtDi00SetpointDesc"
        Me.txtDi00SetpointDesc.Size = New System.Drawing.Size(380, 26)
        Me.txtDi00SetpointDesc.TabIndex = 27
        '
        'txtDi11Setpoint
        '
        Me.txtDi11Setpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDi11Setpoint.Location = New System.Drawing.Point(236, 160)
        Me.txtDi11Setpoint.Name = "txtDi11Setpoint"
        Me.txtDi11Setpoint.Size = New System.Drawing.Size(80, 26)
        Me.txtDi11Setpoint.TabIndex = 504
        Me.txtDi11Setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDi10Setpoint
        '
        Me.txtDi10Setpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDi10Setpoint.Location = New System.Drawing.Point(236, 104)
        Me.txtDi10Setpoint.Name = "txtDi10Setpoint"
        Me.txtDi10Setpoint.Size = New System.Drawing.Size(80, 26)
        Me.txtDi10Setpoint.TabIndex = 502
        Me.txtDi10Setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Silver
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(144, 160)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(88, 26)
        Me.Label22.TabIndex = 24
        Me.Label22.Text = "CLOSED"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Silver
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(144, 132)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(88, 26)
        Me.Label23.TabIndex = 23
        Me.Label23.Text = "CLOSED"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Silver
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(144, 104)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(88, 26)
        Me.Label24.TabIndex = 22
        Me.Label24.Text = "OPEN"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Silver
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(144, 76)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(88, 26)
        Me.Label25.TabIndex = 21
        Me.Label25.Text = "OPEN"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(144, 48)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(88, 26)
        Me.Label26.TabIndex = 20
        Me.Label26.Text = "DI-2"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Silver
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(52, 160)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(88, 26)
        Me.Label20.TabIndex = 19
        Me.Label20.Text = "CLOSED"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Silver
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(52, 132)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(88, 26)
        Me.Label21.TabIndex = 18
        Me.Label21.Text = "OPEN"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDi01Setpoint
        '
        Me.txtDi01Setpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDi01Setpoint.Location = New System.Drawing.Point(236, 132)
        Me.txtDi01Setpoint.Name = "txtDi01Setpoint"
        Me.txtDi01Setpoint.Size = New System.Drawing.Size(80, 26)
        Me.txtDi01Setpoint.TabIndex = 503
        Me.txtDi01Setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDi00Setpoint
        '
        Me.txtDi00Setpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDi00Setpoint.Location = New System.Drawing.Point(236, 76)
        Me.txtDi00Setpoint.Name = "txtDi00Setpoint"
        Me.txtDi00Setpoint.Size = New System.Drawing.Size(80, 26)
        Me.txtDi00Setpoint.TabIndex = 501
        Me.txtDi00Setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Silver
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(52, 104)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(88, 26)
        Me.Label17.TabIndex = 15
        Me.Label17.Text = "CLOSED"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Silver
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(52, 76)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(88, 26)
        Me.Label18.TabIndex = 14
        Me.Label18.Text = "OPEN"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(52, 48)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(88, 26)
        Me.Label19.TabIndex = 13
        Me.Label19.Text = "DI-1"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(16, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(654, 20)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "1. Enter the desired airflow volume set-point for each of the 4 states listed bel" & _
            "ow"
        '
        'cmsReadWrite
        '
        Me.cmsReadWrite.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RefreshScreen, Me.UpdateController})
        Me.cmsReadWrite.Name = "cmsReadWrite"
        Me.cmsReadWrite.Size = New System.Drawing.Size(169, 48)
        '
        'RefreshScreen
        '
        Me.RefreshScreen.Name = "RefreshScreen"
        Me.RefreshScreen.Size = New System.Drawing.Size(168, 22)
        Me.RefreshScreen.Text = "Refresh Screen"
        '
        'UpdateController
        '
        Me.UpdateController.Name = "UpdateController"
        Me.UpdateController.Size = New System.Drawing.Size(168, 22)
        Me.UpdateController.Text = "Update Controller"
        Me.UpdateController.Visible = False
        '
        'pnlFumeHoodMode
        '
        Me.pnlFumeHoodMode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlFumeHoodMode.Controls.Add(Me.gbPurgeConfig)
        Me.pnlFumeHoodMode.Controls.Add(Me.gbSetpointsAlarms)
        Me.pnlFumeHoodMode.Controls.Add(Me.gbSashConfiguration)
        Me.pnlFumeHoodMode.Location = New System.Drawing.Point(20, 176)
        Me.pnlFumeHoodMode.Name = "pnlFumeHoodMode"
        Me.pnlFumeHoodMode.Size = New System.Drawing.Size(820, 456)
        Me.pnlFumeHoodMode.TabIndex = 79
        '
        'gbPurgeConfig
        '
        Me.gbPurgeConfig.Controls.Add(Me.rbPurgeUsingFSCFM)
        Me.gbPurgeConfig.Controls.Add(Me.rbPurgeDisabled)
        Me.gbPurgeConfig.Controls.Add(Me.rbPurgeUsingCfmOverride)
        Me.gbPurgeConfig.Controls.Add(Me.rbPurgeUsingActuatorOverride)
        Me.gbPurgeConfig.Controls.Add(Me.txtpurgeCfgPurgeCfm)
        Me.gbPurgeConfig.Controls.Add(Me.txtpurgeCfgPurgeAct)
        Me.gbPurgeConfig.Location = New System.Drawing.Point(4, 348)
        Me.gbPurgeConfig.Name = "gbPurgeConfig"
        Me.gbPurgeConfig.Size = New System.Drawing.Size(684, 100)
        Me.gbPurgeConfig.TabIndex = 130
        Me.gbPurgeConfig.TabStop = False
        '
        'rbPurgeUsingFSCFM
        '
        Me.rbPurgeUsingFSCFM.AutoSize = True
        Me.rbPurgeUsingFSCFM.Location = New System.Drawing.Point(16, 72)
        Me.rbPurgeUsingFSCFM.Name = "rbPurgeUsingFSCFM"
        Me.rbPurgeUsingFSCFM.Size = New System.Drawing.Size(202, 17)
        Me.rbPurgeUsingFSCFM.TabIndex = 121
        Me.rbPurgeUsingFSCFM.TabStop = True
        Me.rbPurgeUsingFSCFM.Text = "Purge Using CFM Max Vol (DI Select)"
        Me.rbPurgeUsingFSCFM.UseVisualStyleBackColor = True
        '
        'rbPurgeDisabled
        '
        Me.rbPurgeDisabled.AutoSize = True
        Me.rbPurgeDisabled.Location = New System.Drawing.Point(16, 12)
        Me.rbPurgeDisabled.Name = "rbPurgeDisabled"
        Me.rbPurgeDisabled.Size = New System.Drawing.Size(97, 17)
        Me.rbPurgeDisabled.TabIndex = 120
        Me.rbPurgeDisabled.TabStop = True
        Me.rbPurgeDisabled.Text = "Purge Disabled"
        Me.rbPurgeDisabled.UseVisualStyleBackColor = True
        '
        'rbPurgeUsingCfmOverride
        '
        Me.rbPurgeUsingCfmOverride.AutoSize = True
        Me.rbPurgeUsingCfmOverride.Location = New System.Drawing.Point(16, 52)
        Me.rbPurgeUsingCfmOverride.Name = "rbPurgeUsingCfmOverride"
        Me.rbPurgeUsingCfmOverride.Size = New System.Drawing.Size(199, 17)
        Me.rbPurgeUsingCfmOverride.TabIndex = 119
        Me.rbPurgeUsingCfmOverride.TabStop = True
        Me.rbPurgeUsingCfmOverride.Text = "Purge using CFM setpoint override  ="
        Me.rbPurgeUsingCfmOverride.UseVisualStyleBackColor = True
        '
        'rbPurgeUsingActuatorOverride
        '
        Me.rbPurgeUsingActuatorOverride.AutoSize = True
        Me.rbPurgeUsingActuatorOverride.Location = New System.Drawing.Point(16, 32)
        Me.rbPurgeUsingActuatorOverride.Name = "rbPurgeUsingActuatorOverride"
        Me.rbPurgeUsingActuatorOverride.Size = New System.Drawing.Size(194, 17)
        Me.rbPurgeUsingActuatorOverride.TabIndex = 118
        Me.rbPurgeUsingActuatorOverride.TabStop = True
        Me.rbPurgeUsingActuatorOverride.Text = "Purge using the actuator override  ="
        Me.rbPurgeUsingActuatorOverride.UseVisualStyleBackColor = True
        '
        'txtpurgeCfgPurgeCfm
        '
        Me.txtpurgeCfgPurgeCfm.Location = New System.Drawing.Point(216, 52)
        Me.txtpurgeCfgPurgeCfm.Name = "txtpurgeCfgPurgeCfm"
        Me.txtpurgeCfgPurgeCfm.Size = New System.Drawing.Size(64, 20)
        Me.txtpurgeCfgPurgeCfm.TabIndex = 117
        Me.txtpurgeCfgPurgeCfm.Text = "-"
        Me.txtpurgeCfgPurgeCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtpurgeCfgPurgeAct
        '
        Me.txtpurgeCfgPurgeAct.Location = New System.Drawing.Point(216, 32)
        Me.txtpurgeCfgPurgeAct.Name = "txtpurgeCfgPurgeAct"
        Me.txtpurgeCfgPurgeAct.Size = New System.Drawing.Size(64, 20)
        Me.txtpurgeCfgPurgeAct.TabIndex = 116
        Me.txtpurgeCfgPurgeAct.Text = "-"
        Me.txtpurgeCfgPurgeAct.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbSetpointsAlarms
        '
        Me.gbSetpointsAlarms.Controls.Add(Me.Label84)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav3_Cfg_sashpositionalarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label38)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav2_Cfg_sashpositionalarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label39)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav1_Cfg_sashpositionalarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label41)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav0_Cfg_sashpositionalarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label40)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav0_Cfg_cfmDevalarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label45)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav3_Cfg_cfmDevalarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label44)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav2_Cfg_cfmDevalarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label43)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav1_Cfg_cfmDevalarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label42)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav0_Cfg_cfmDevalarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label49)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav3_Cfg_fvdevAlarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label48)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav2_Cfg_fvdevAlarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label47)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav1_Cfg_fvdevAlarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label46)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav0_Cfg_fvdevAlarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label61)
        Me.gbSetpointsAlarms.Controls.Add(Me.txtvav0123_Cfg_sashpositionalarm_enable)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label60)
        Me.gbSetpointsAlarms.Controls.Add(Me.txtvav0123_Cfg_sashpositionalarm_outdelay)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label59)
        Me.gbSetpointsAlarms.Controls.Add(Me.txtvav0123_Cfg_sashpositionalarm_indelay)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label58)
        Me.gbSetpointsAlarms.Controls.Add(Me.txtvav0123_Cfg_cfmDevalarm_enable)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label57)
        Me.gbSetpointsAlarms.Controls.Add(Me.txtvav0123_Cfg_cfmDevalarm_outdelay)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label56)
        Me.gbSetpointsAlarms.Controls.Add(Me.txtvav0123_Cfg_cfmDevalarm_indelay)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label55)
        Me.gbSetpointsAlarms.Controls.Add(Me.txtvav0123_Cfg_cfmAlarm_enable)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label54)
        Me.gbSetpointsAlarms.Controls.Add(Me.txtvav0123_Cfg_cfmAlarm_outdelay)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label53)
        Me.gbSetpointsAlarms.Controls.Add(Me.txtvav0123_Cfg_cfmAlarm_indelay)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label52)
        Me.gbSetpointsAlarms.Controls.Add(Me.txtvav0123_Cfg_fvdevAlarm_enable)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label51)
        Me.gbSetpointsAlarms.Controls.Add(Me.txtvav0123_Cfg_fvdevAlarm_outdelay)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label50)
        Me.gbSetpointsAlarms.Controls.Add(Me.txtvav0123_Cfg_fvdevAlarm_indelay)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label83)
        Me.gbSetpointsAlarms.Controls.Add(Me.txtvav0123_Cfg_fvAlarm_enable)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label81)
        Me.gbSetpointsAlarms.Controls.Add(Me.txtvav0123_Cfg_fvAlarm_outdelay)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label78)
        Me.gbSetpointsAlarms.Controls.Add(Me.txtvav0123_Cfg_fvAlarm_indelay)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label75)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label72)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label74)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label73)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label69)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label76)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label62)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav0_Cfg_fvdevAlarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label66)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav1_Cfg_fvdevAlarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label67)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav2_Cfg_fvdevAlarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label68)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav3_Cfg_fvdevAlarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label70)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav0_Cfg_cfmAlarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label64)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav1_Cfg_cfmAlarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label65)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav2_Cfg_cfmAlarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label15)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav3_Cfg_cfmAlarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.Label63)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav0_Cfg_cfmAlarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav3_Cfg_cfmMinVol)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav1_Cfg_cfmAlarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav2_Cfg_cfmMinVol)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav2_Cfg_cfmAlarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav1_Cfg_cfmMinVol)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav3_Cfg_cfmAlarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav0_Cfg_cfmMinVol)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav0_Cfg_cfmMaxVol)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav3_cfg_setpoint)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav1_Cfg_cfmMaxVol)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav2_cfg_setpoint)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav2_Cfg_cfmMaxVol)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav1_cfg_setpoint)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav3_Cfg_cfmMaxVol)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav0_cfg_setpoint)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav0_Cfg_fvAlarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav3_Cfg_cfmDevalarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav1_Cfg_fvAlarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav2_Cfg_cfmDevalarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav2_Cfg_fvAlarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav1_Cfg_cfmDevalarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav3_Cfg_fvAlarm_lower_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav3_Cfg_fvAlarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav0_Cfg_fvAlarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav2_Cfg_fvAlarm_upper_limit)
        Me.gbSetpointsAlarms.Controls.Add(Me.txt_vav1_Cfg_fvAlarm_upper_limit)
        Me.gbSetpointsAlarms.Location = New System.Drawing.Point(4, 124)
        Me.gbSetpointsAlarms.Name = "gbSetpointsAlarms"
        Me.gbSetpointsAlarms.Size = New System.Drawing.Size(812, 228)
        Me.gbSetpointsAlarms.TabIndex = 129
        Me.gbSetpointsAlarms.TabStop = False
        '
        'Label84
        '
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label84.Location = New System.Drawing.Point(20, 28)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(129, 17)
        Me.Label84.TabIndex = 26
        Me.Label84.Text = "Digital Input State"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav3_Cfg_sashpositionalarm_upper_limit
        '
        Me.txt_vav3_Cfg_sashpositionalarm_upper_limit.Location = New System.Drawing.Point(724, 140)
        Me.txt_vav3_Cfg_sashpositionalarm_upper_limit.Name = "txt_vav3_Cfg_sashpositionalarm_upper_limit"
        Me.txt_vav3_Cfg_sashpositionalarm_upper_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav3_Cfg_sashpositionalarm_upper_limit.TabIndex = 128
        Me.txt_vav3_Cfg_sashpositionalarm_upper_limit.Text = "-"
        Me.txt_vav3_Cfg_sashpositionalarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Location = New System.Drawing.Point(20, 60)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(65, 17)
        Me.Label38.TabIndex = 1
        Me.Label38.Text = "Input State"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav2_Cfg_sashpositionalarm_upper_limit
        '
        Me.txt_vav2_Cfg_sashpositionalarm_upper_limit.Location = New System.Drawing.Point(724, 120)
        Me.txt_vav2_Cfg_sashpositionalarm_upper_limit.Name = "txt_vav2_Cfg_sashpositionalarm_upper_limit"
        Me.txt_vav2_Cfg_sashpositionalarm_upper_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav2_Cfg_sashpositionalarm_upper_limit.TabIndex = 127
        Me.txt_vav2_Cfg_sashpositionalarm_upper_limit.Text = "-"
        Me.txt_vav2_Cfg_sashpositionalarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Location = New System.Drawing.Point(84, 60)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(65, 17)
        Me.Label39.TabIndex = 2
        Me.Label39.Text = "Input State"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav1_Cfg_sashpositionalarm_upper_limit
        '
        Me.txt_vav1_Cfg_sashpositionalarm_upper_limit.Location = New System.Drawing.Point(724, 100)
        Me.txt_vav1_Cfg_sashpositionalarm_upper_limit.Name = "txt_vav1_Cfg_sashpositionalarm_upper_limit"
        Me.txt_vav1_Cfg_sashpositionalarm_upper_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav1_Cfg_sashpositionalarm_upper_limit.TabIndex = 126
        Me.txt_vav1_Cfg_sashpositionalarm_upper_limit.Text = "-"
        Me.txt_vav1_Cfg_sashpositionalarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label41
        '
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Location = New System.Drawing.Point(148, 60)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(65, 17)
        Me.Label41.TabIndex = 3
        Me.Label41.Text = "FPM"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav0_Cfg_sashpositionalarm_upper_limit
        '
        Me.txt_vav0_Cfg_sashpositionalarm_upper_limit.Location = New System.Drawing.Point(724, 80)
        Me.txt_vav0_Cfg_sashpositionalarm_upper_limit.Name = "txt_vav0_Cfg_sashpositionalarm_upper_limit"
        Me.txt_vav0_Cfg_sashpositionalarm_upper_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav0_Cfg_sashpositionalarm_upper_limit.TabIndex = 125
        Me.txt_vav0_Cfg_sashpositionalarm_upper_limit.Text = "-"
        Me.txt_vav0_Cfg_sashpositionalarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Location = New System.Drawing.Point(212, 60)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(65, 17)
        Me.Label40.TabIndex = 4
        Me.Label40.Text = "CFM"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav0_Cfg_cfmDevalarm_upper_limit
        '
        Me.txt_vav0_Cfg_cfmDevalarm_upper_limit.Location = New System.Drawing.Point(660, 80)
        Me.txt_vav0_Cfg_cfmDevalarm_upper_limit.Name = "txt_vav0_Cfg_cfmDevalarm_upper_limit"
        Me.txt_vav0_Cfg_cfmDevalarm_upper_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav0_Cfg_cfmDevalarm_upper_limit.TabIndex = 124
        Me.txt_vav0_Cfg_cfmDevalarm_upper_limit.Text = "-"
        Me.txt_vav0_Cfg_cfmDevalarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Location = New System.Drawing.Point(276, 60)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(65, 17)
        Me.Label45.TabIndex = 5
        Me.Label45.Text = "CFM"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav3_Cfg_cfmDevalarm_lower_limit
        '
        Me.txt_vav3_Cfg_cfmDevalarm_lower_limit.Location = New System.Drawing.Point(692, 140)
        Me.txt_vav3_Cfg_cfmDevalarm_lower_limit.Name = "txt_vav3_Cfg_cfmDevalarm_lower_limit"
        Me.txt_vav3_Cfg_cfmDevalarm_lower_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav3_Cfg_cfmDevalarm_lower_limit.TabIndex = 123
        Me.txt_vav3_Cfg_cfmDevalarm_lower_limit.Text = "-"
        Me.txt_vav3_Cfg_cfmDevalarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Location = New System.Drawing.Point(340, 60)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(65, 17)
        Me.Label44.TabIndex = 6
        Me.Label44.Text = "FPM"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav2_Cfg_cfmDevalarm_lower_limit
        '
        Me.txt_vav2_Cfg_cfmDevalarm_lower_limit.Location = New System.Drawing.Point(692, 120)
        Me.txt_vav2_Cfg_cfmDevalarm_lower_limit.Name = "txt_vav2_Cfg_cfmDevalarm_lower_limit"
        Me.txt_vav2_Cfg_cfmDevalarm_lower_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav2_Cfg_cfmDevalarm_lower_limit.TabIndex = 122
        Me.txt_vav2_Cfg_cfmDevalarm_lower_limit.Text = "-"
        Me.txt_vav2_Cfg_cfmDevalarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label43
        '
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Location = New System.Drawing.Point(404, 60)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(65, 17)
        Me.Label43.TabIndex = 7
        Me.Label43.Text = "FPM"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav1_Cfg_cfmDevalarm_lower_limit
        '
        Me.txt_vav1_Cfg_cfmDevalarm_lower_limit.Location = New System.Drawing.Point(692, 100)
        Me.txt_vav1_Cfg_cfmDevalarm_lower_limit.Name = "txt_vav1_Cfg_cfmDevalarm_lower_limit"
        Me.txt_vav1_Cfg_cfmDevalarm_lower_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav1_Cfg_cfmDevalarm_lower_limit.TabIndex = 121
        Me.txt_vav1_Cfg_cfmDevalarm_lower_limit.Text = "-"
        Me.txt_vav1_Cfg_cfmDevalarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label42
        '
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Location = New System.Drawing.Point(468, 60)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(65, 17)
        Me.Label42.TabIndex = 8
        Me.Label42.Text = "+/- Stpt"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav0_Cfg_cfmDevalarm_lower_limit
        '
        Me.txt_vav0_Cfg_cfmDevalarm_lower_limit.Location = New System.Drawing.Point(692, 80)
        Me.txt_vav0_Cfg_cfmDevalarm_lower_limit.Name = "txt_vav0_Cfg_cfmDevalarm_lower_limit"
        Me.txt_vav0_Cfg_cfmDevalarm_lower_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav0_Cfg_cfmDevalarm_lower_limit.TabIndex = 120
        Me.txt_vav0_Cfg_cfmDevalarm_lower_limit.Text = "-"
        Me.txt_vav0_Cfg_cfmDevalarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label49
        '
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Location = New System.Drawing.Point(532, 60)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(65, 17)
        Me.Label49.TabIndex = 9
        Me.Label49.Text = "CFM"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav3_Cfg_fvdevAlarm_lower_limit
        '
        Me.txt_vav3_Cfg_fvdevAlarm_lower_limit.Location = New System.Drawing.Point(500, 140)
        Me.txt_vav3_Cfg_fvdevAlarm_lower_limit.Name = "txt_vav3_Cfg_fvdevAlarm_lower_limit"
        Me.txt_vav3_Cfg_fvdevAlarm_lower_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav3_Cfg_fvdevAlarm_lower_limit.TabIndex = 119
        Me.txt_vav3_Cfg_fvdevAlarm_lower_limit.Text = "-"
        Me.txt_vav3_Cfg_fvdevAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Location = New System.Drawing.Point(596, 60)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(65, 17)
        Me.Label48.TabIndex = 10
        Me.Label48.Text = "CFM"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav2_Cfg_fvdevAlarm_lower_limit
        '
        Me.txt_vav2_Cfg_fvdevAlarm_lower_limit.Location = New System.Drawing.Point(500, 120)
        Me.txt_vav2_Cfg_fvdevAlarm_lower_limit.Name = "txt_vav2_Cfg_fvdevAlarm_lower_limit"
        Me.txt_vav2_Cfg_fvdevAlarm_lower_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav2_Cfg_fvdevAlarm_lower_limit.TabIndex = 118
        Me.txt_vav2_Cfg_fvdevAlarm_lower_limit.Text = "-"
        Me.txt_vav2_Cfg_fvdevAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Location = New System.Drawing.Point(660, 60)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(65, 17)
        Me.Label47.TabIndex = 11
        Me.Label47.Text = "+/- Stpt"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav1_Cfg_fvdevAlarm_lower_limit
        '
        Me.txt_vav1_Cfg_fvdevAlarm_lower_limit.Location = New System.Drawing.Point(500, 100)
        Me.txt_vav1_Cfg_fvdevAlarm_lower_limit.Name = "txt_vav1_Cfg_fvdevAlarm_lower_limit"
        Me.txt_vav1_Cfg_fvdevAlarm_lower_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav1_Cfg_fvdevAlarm_lower_limit.TabIndex = 117
        Me.txt_vav1_Cfg_fvdevAlarm_lower_limit.Text = "-"
        Me.txt_vav1_Cfg_fvdevAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Location = New System.Drawing.Point(724, 60)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(65, 17)
        Me.Label46.TabIndex = 12
        Me.Label46.Text = "%"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav0_Cfg_fvdevAlarm_lower_limit
        '
        Me.txt_vav0_Cfg_fvdevAlarm_lower_limit.Location = New System.Drawing.Point(500, 80)
        Me.txt_vav0_Cfg_fvdevAlarm_lower_limit.Name = "txt_vav0_Cfg_fvdevAlarm_lower_limit"
        Me.txt_vav0_Cfg_fvdevAlarm_lower_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav0_Cfg_fvdevAlarm_lower_limit.TabIndex = 116
        Me.txt_vav0_Cfg_fvdevAlarm_lower_limit.Text = "-"
        Me.txt_vav0_Cfg_fvdevAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label61
        '
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label61.Location = New System.Drawing.Point(20, 44)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(65, 17)
        Me.Label61.TabIndex = 13
        Me.Label61.Text = "DI-1"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvav0123_Cfg_sashpositionalarm_enable
        '
        Me.txtvav0123_Cfg_sashpositionalarm_enable.Location = New System.Drawing.Point(724, 200)
        Me.txtvav0123_Cfg_sashpositionalarm_enable.Name = "txtvav0123_Cfg_sashpositionalarm_enable"
        Me.txtvav0123_Cfg_sashpositionalarm_enable.Size = New System.Drawing.Size(64, 20)
        Me.txtvav0123_Cfg_sashpositionalarm_enable.TabIndex = 115
        Me.txtvav0123_Cfg_sashpositionalarm_enable.Text = "-"
        Me.txtvav0123_Cfg_sashpositionalarm_enable.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label60
        '
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label60.Location = New System.Drawing.Point(84, 44)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(65, 17)
        Me.Label60.TabIndex = 14
        Me.Label60.Text = "DI-2"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvav0123_Cfg_sashpositionalarm_outdelay
        '
        Me.txtvav0123_Cfg_sashpositionalarm_outdelay.Location = New System.Drawing.Point(724, 180)
        Me.txtvav0123_Cfg_sashpositionalarm_outdelay.Name = "txtvav0123_Cfg_sashpositionalarm_outdelay"
        Me.txtvav0123_Cfg_sashpositionalarm_outdelay.Size = New System.Drawing.Size(64, 20)
        Me.txtvav0123_Cfg_sashpositionalarm_outdelay.TabIndex = 114
        Me.txtvav0123_Cfg_sashpositionalarm_outdelay.Text = "-"
        Me.txtvav0123_Cfg_sashpositionalarm_outdelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label59
        '
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.Location = New System.Drawing.Point(148, 44)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(65, 17)
        Me.Label59.TabIndex = 15
        Me.Label59.Text = "Setpoint"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvav0123_Cfg_sashpositionalarm_indelay
        '
        Me.txtvav0123_Cfg_sashpositionalarm_indelay.Location = New System.Drawing.Point(724, 160)
        Me.txtvav0123_Cfg_sashpositionalarm_indelay.Name = "txtvav0123_Cfg_sashpositionalarm_indelay"
        Me.txtvav0123_Cfg_sashpositionalarm_indelay.Size = New System.Drawing.Size(64, 20)
        Me.txtvav0123_Cfg_sashpositionalarm_indelay.TabIndex = 113
        Me.txtvav0123_Cfg_sashpositionalarm_indelay.Text = "-"
        Me.txtvav0123_Cfg_sashpositionalarm_indelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label58
        '
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.Location = New System.Drawing.Point(212, 44)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(65, 17)
        Me.Label58.TabIndex = 16
        Me.Label58.Text = "Min Vol."
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvav0123_Cfg_cfmDevalarm_enable
        '
        Me.txtvav0123_Cfg_cfmDevalarm_enable.Location = New System.Drawing.Point(660, 200)
        Me.txtvav0123_Cfg_cfmDevalarm_enable.Name = "txtvav0123_Cfg_cfmDevalarm_enable"
        Me.txtvav0123_Cfg_cfmDevalarm_enable.Size = New System.Drawing.Size(64, 20)
        Me.txtvav0123_Cfg_cfmDevalarm_enable.TabIndex = 112
        Me.txtvav0123_Cfg_cfmDevalarm_enable.Text = "-"
        Me.txtvav0123_Cfg_cfmDevalarm_enable.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label57
        '
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Location = New System.Drawing.Point(276, 44)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(65, 17)
        Me.Label57.TabIndex = 17
        Me.Label57.Text = "Max Vol."
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvav0123_Cfg_cfmDevalarm_outdelay
        '
        Me.txtvav0123_Cfg_cfmDevalarm_outdelay.Location = New System.Drawing.Point(660, 180)
        Me.txtvav0123_Cfg_cfmDevalarm_outdelay.Name = "txtvav0123_Cfg_cfmDevalarm_outdelay"
        Me.txtvav0123_Cfg_cfmDevalarm_outdelay.Size = New System.Drawing.Size(64, 20)
        Me.txtvav0123_Cfg_cfmDevalarm_outdelay.TabIndex = 111
        Me.txtvav0123_Cfg_cfmDevalarm_outdelay.Text = "-"
        Me.txtvav0123_Cfg_cfmDevalarm_outdelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label56
        '
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Location = New System.Drawing.Point(340, 44)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(65, 17)
        Me.Label56.TabIndex = 18
        Me.Label56.Text = "Low FV"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvav0123_Cfg_cfmDevalarm_indelay
        '
        Me.txtvav0123_Cfg_cfmDevalarm_indelay.Location = New System.Drawing.Point(660, 160)
        Me.txtvav0123_Cfg_cfmDevalarm_indelay.Name = "txtvav0123_Cfg_cfmDevalarm_indelay"
        Me.txtvav0123_Cfg_cfmDevalarm_indelay.Size = New System.Drawing.Size(64, 20)
        Me.txtvav0123_Cfg_cfmDevalarm_indelay.TabIndex = 110
        Me.txtvav0123_Cfg_cfmDevalarm_indelay.Text = "-"
        Me.txtvav0123_Cfg_cfmDevalarm_indelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label55
        '
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Location = New System.Drawing.Point(404, 44)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(65, 17)
        Me.Label55.TabIndex = 19
        Me.Label55.Text = "High FV"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvav0123_Cfg_cfmAlarm_enable
        '
        Me.txtvav0123_Cfg_cfmAlarm_enable.Location = New System.Drawing.Point(532, 200)
        Me.txtvav0123_Cfg_cfmAlarm_enable.Name = "txtvav0123_Cfg_cfmAlarm_enable"
        Me.txtvav0123_Cfg_cfmAlarm_enable.Size = New System.Drawing.Size(128, 20)
        Me.txtvav0123_Cfg_cfmAlarm_enable.TabIndex = 109
        Me.txtvav0123_Cfg_cfmAlarm_enable.Text = "-"
        Me.txtvav0123_Cfg_cfmAlarm_enable.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.Location = New System.Drawing.Point(468, 44)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(65, 17)
        Me.Label54.TabIndex = 20
        Me.Label54.Text = "% Deviation"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvav0123_Cfg_cfmAlarm_outdelay
        '
        Me.txtvav0123_Cfg_cfmAlarm_outdelay.Location = New System.Drawing.Point(532, 180)
        Me.txtvav0123_Cfg_cfmAlarm_outdelay.Name = "txtvav0123_Cfg_cfmAlarm_outdelay"
        Me.txtvav0123_Cfg_cfmAlarm_outdelay.Size = New System.Drawing.Size(128, 20)
        Me.txtvav0123_Cfg_cfmAlarm_outdelay.TabIndex = 108
        Me.txtvav0123_Cfg_cfmAlarm_outdelay.Text = "-"
        Me.txtvav0123_Cfg_cfmAlarm_outdelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label53
        '
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Location = New System.Drawing.Point(532, 44)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(65, 17)
        Me.Label53.TabIndex = 21
        Me.Label53.Text = "Low Vol."
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvav0123_Cfg_cfmAlarm_indelay
        '
        Me.txtvav0123_Cfg_cfmAlarm_indelay.Location = New System.Drawing.Point(532, 160)
        Me.txtvav0123_Cfg_cfmAlarm_indelay.Name = "txtvav0123_Cfg_cfmAlarm_indelay"
        Me.txtvav0123_Cfg_cfmAlarm_indelay.Size = New System.Drawing.Size(128, 20)
        Me.txtvav0123_Cfg_cfmAlarm_indelay.TabIndex = 107
        Me.txtvav0123_Cfg_cfmAlarm_indelay.Text = "-"
        Me.txtvav0123_Cfg_cfmAlarm_indelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label52
        '
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Location = New System.Drawing.Point(596, 44)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(65, 17)
        Me.Label52.TabIndex = 22
        Me.Label52.Text = "High Vol."
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvav0123_Cfg_fvdevAlarm_enable
        '
        Me.txtvav0123_Cfg_fvdevAlarm_enable.Location = New System.Drawing.Point(468, 200)
        Me.txtvav0123_Cfg_fvdevAlarm_enable.Name = "txtvav0123_Cfg_fvdevAlarm_enable"
        Me.txtvav0123_Cfg_fvdevAlarm_enable.Size = New System.Drawing.Size(64, 20)
        Me.txtvav0123_Cfg_fvdevAlarm_enable.TabIndex = 106
        Me.txtvav0123_Cfg_fvdevAlarm_enable.Text = "-"
        Me.txtvav0123_Cfg_fvdevAlarm_enable.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label51
        '
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Location = New System.Drawing.Point(660, 44)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(65, 17)
        Me.Label51.TabIndex = 23
        Me.Label51.Text = "% Deviation"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvav0123_Cfg_fvdevAlarm_outdelay
        '
        Me.txtvav0123_Cfg_fvdevAlarm_outdelay.Location = New System.Drawing.Point(468, 180)
        Me.txtvav0123_Cfg_fvdevAlarm_outdelay.Name = "txtvav0123_Cfg_fvdevAlarm_outdelay"
        Me.txtvav0123_Cfg_fvdevAlarm_outdelay.Size = New System.Drawing.Size(64, 20)
        Me.txtvav0123_Cfg_fvdevAlarm_outdelay.TabIndex = 105
        Me.txtvav0123_Cfg_fvdevAlarm_outdelay.Text = "-"
        Me.txtvav0123_Cfg_fvdevAlarm_outdelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label50
        '
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Location = New System.Drawing.Point(724, 44)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(65, 17)
        Me.Label50.TabIndex = 24
        Me.Label50.Text = "High Sash"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvav0123_Cfg_fvdevAlarm_indelay
        '
        Me.txtvav0123_Cfg_fvdevAlarm_indelay.Location = New System.Drawing.Point(468, 160)
        Me.txtvav0123_Cfg_fvdevAlarm_indelay.Name = "txtvav0123_Cfg_fvdevAlarm_indelay"
        Me.txtvav0123_Cfg_fvdevAlarm_indelay.Size = New System.Drawing.Size(64, 20)
        Me.txtvav0123_Cfg_fvdevAlarm_indelay.TabIndex = 104
        Me.txtvav0123_Cfg_fvdevAlarm_indelay.Text = "-"
        Me.txtvav0123_Cfg_fvdevAlarm_indelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label83
        '
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label83.Location = New System.Drawing.Point(148, 28)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(65, 17)
        Me.Label83.TabIndex = 27
        Me.Label83.Text = "Face Vel"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvav0123_Cfg_fvAlarm_enable
        '
        Me.txtvav0123_Cfg_fvAlarm_enable.Location = New System.Drawing.Point(340, 200)
        Me.txtvav0123_Cfg_fvAlarm_enable.Name = "txtvav0123_Cfg_fvAlarm_enable"
        Me.txtvav0123_Cfg_fvAlarm_enable.Size = New System.Drawing.Size(128, 20)
        Me.txtvav0123_Cfg_fvAlarm_enable.TabIndex = 103
        Me.txtvav0123_Cfg_fvAlarm_enable.Text = "-"
        Me.txtvav0123_Cfg_fvAlarm_enable.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label81
        '
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label81.Location = New System.Drawing.Point(212, 28)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(129, 17)
        Me.Label81.TabIndex = 29
        Me.Label81.Text = "Volume Limits"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvav0123_Cfg_fvAlarm_outdelay
        '
        Me.txtvav0123_Cfg_fvAlarm_outdelay.Location = New System.Drawing.Point(340, 180)
        Me.txtvav0123_Cfg_fvAlarm_outdelay.Name = "txtvav0123_Cfg_fvAlarm_outdelay"
        Me.txtvav0123_Cfg_fvAlarm_outdelay.Size = New System.Drawing.Size(128, 20)
        Me.txtvav0123_Cfg_fvAlarm_outdelay.TabIndex = 102
        Me.txtvav0123_Cfg_fvAlarm_outdelay.Text = "-"
        Me.txtvav0123_Cfg_fvAlarm_outdelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label78
        '
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label78.Location = New System.Drawing.Point(340, 28)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(193, 17)
        Me.Label78.TabIndex = 32
        Me.Label78.Text = "Face Velocity Alarms"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtvav0123_Cfg_fvAlarm_indelay
        '
        Me.txtvav0123_Cfg_fvAlarm_indelay.Location = New System.Drawing.Point(340, 160)
        Me.txtvav0123_Cfg_fvAlarm_indelay.Name = "txtvav0123_Cfg_fvAlarm_indelay"
        Me.txtvav0123_Cfg_fvAlarm_indelay.Size = New System.Drawing.Size(128, 20)
        Me.txtvav0123_Cfg_fvAlarm_indelay.TabIndex = 101
        Me.txtvav0123_Cfg_fvAlarm_indelay.Text = "-"
        Me.txtvav0123_Cfg_fvAlarm_indelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label75
        '
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label75.Location = New System.Drawing.Point(532, 28)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(193, 17)
        Me.Label75.TabIndex = 35
        Me.Label75.Text = "Volume Alarms"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label72.Location = New System.Drawing.Point(212, 200)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(129, 20)
        Me.Label72.TabIndex = 100
        Me.Label72.Text = "Alarm Enable (0=OFF)"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label74.Location = New System.Drawing.Point(724, 28)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(65, 17)
        Me.Label74.TabIndex = 36
        Me.Label74.Text = "Sash Alarm"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label73.Location = New System.Drawing.Point(212, 180)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(129, 20)
        Me.Label73.TabIndex = 99
        Me.Label73.Text = "Alarm Out Delay"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label69
        '
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label69.Location = New System.Drawing.Point(148, 12)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(193, 17)
        Me.Label69.TabIndex = 41
        Me.Label69.Text = "CONTROL SET POINT CONFIG."
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Me.Label76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label76.Location = New System.Drawing.Point(212, 160)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(129, 20)
        Me.Label76.TabIndex = 98
        Me.Label76.Text = "Alarm In Delay"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label62.Location = New System.Drawing.Point(340, 12)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(449, 17)
        Me.Label62.TabIndex = 48
        Me.Label62.Text = "ALARM CONFIGURATION"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav0_Cfg_fvdevAlarm_upper_limit
        '
        Me.txt_vav0_Cfg_fvdevAlarm_upper_limit.Location = New System.Drawing.Point(468, 80)
        Me.txt_vav0_Cfg_fvdevAlarm_upper_limit.Name = "txt_vav0_Cfg_fvdevAlarm_upper_limit"
        Me.txt_vav0_Cfg_fvdevAlarm_upper_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav0_Cfg_fvdevAlarm_upper_limit.TabIndex = 49
        Me.txt_vav0_Cfg_fvdevAlarm_upper_limit.Text = "-"
        Me.txt_vav0_Cfg_fvdevAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label66
        '
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.Location = New System.Drawing.Point(84, 140)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(65, 21)
        Me.Label66.TabIndex = 96
        Me.Label66.Text = "CLOSED"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav1_Cfg_fvdevAlarm_upper_limit
        '
        Me.txt_vav1_Cfg_fvdevAlarm_upper_limit.Location = New System.Drawing.Point(468, 100)
        Me.txt_vav1_Cfg_fvdevAlarm_upper_limit.Name = "txt_vav1_Cfg_fvdevAlarm_upper_limit"
        Me.txt_vav1_Cfg_fvdevAlarm_upper_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav1_Cfg_fvdevAlarm_upper_limit.TabIndex = 50
        Me.txt_vav1_Cfg_fvdevAlarm_upper_limit.Text = "-"
        Me.txt_vav1_Cfg_fvdevAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label67
        '
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label67.Location = New System.Drawing.Point(20, 140)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(65, 21)
        Me.Label67.TabIndex = 95
        Me.Label67.Text = "CLOSED"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav2_Cfg_fvdevAlarm_upper_limit
        '
        Me.txt_vav2_Cfg_fvdevAlarm_upper_limit.Location = New System.Drawing.Point(468, 120)
        Me.txt_vav2_Cfg_fvdevAlarm_upper_limit.Name = "txt_vav2_Cfg_fvdevAlarm_upper_limit"
        Me.txt_vav2_Cfg_fvdevAlarm_upper_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav2_Cfg_fvdevAlarm_upper_limit.TabIndex = 51
        Me.txt_vav2_Cfg_fvdevAlarm_upper_limit.Text = "-"
        Me.txt_vav2_Cfg_fvdevAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label68
        '
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label68.Location = New System.Drawing.Point(84, 120)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(65, 21)
        Me.Label68.TabIndex = 94
        Me.Label68.Text = "CLOSED"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav3_Cfg_fvdevAlarm_upper_limit
        '
        Me.txt_vav3_Cfg_fvdevAlarm_upper_limit.Location = New System.Drawing.Point(468, 140)
        Me.txt_vav3_Cfg_fvdevAlarm_upper_limit.Name = "txt_vav3_Cfg_fvdevAlarm_upper_limit"
        Me.txt_vav3_Cfg_fvdevAlarm_upper_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav3_Cfg_fvdevAlarm_upper_limit.TabIndex = 52
        Me.txt_vav3_Cfg_fvdevAlarm_upper_limit.Text = "-"
        Me.txt_vav3_Cfg_fvdevAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label70
        '
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label70.Location = New System.Drawing.Point(20, 120)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(65, 21)
        Me.Label70.TabIndex = 93
        Me.Label70.Text = "OPEN"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav0_Cfg_cfmAlarm_lower_limit
        '
        Me.txt_vav0_Cfg_cfmAlarm_lower_limit.Location = New System.Drawing.Point(532, 80)
        Me.txt_vav0_Cfg_cfmAlarm_lower_limit.Name = "txt_vav0_Cfg_cfmAlarm_lower_limit"
        Me.txt_vav0_Cfg_cfmAlarm_lower_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav0_Cfg_cfmAlarm_lower_limit.TabIndex = 53
        Me.txt_vav0_Cfg_cfmAlarm_lower_limit.Text = "-"
        Me.txt_vav0_Cfg_cfmAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label64
        '
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.Location = New System.Drawing.Point(84, 100)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(65, 21)
        Me.Label64.TabIndex = 92
        Me.Label64.Text = "OPEN"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav1_Cfg_cfmAlarm_lower_limit
        '
        Me.txt_vav1_Cfg_cfmAlarm_lower_limit.Location = New System.Drawing.Point(532, 100)
        Me.txt_vav1_Cfg_cfmAlarm_lower_limit.Name = "txt_vav1_Cfg_cfmAlarm_lower_limit"
        Me.txt_vav1_Cfg_cfmAlarm_lower_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav1_Cfg_cfmAlarm_lower_limit.TabIndex = 54
        Me.txt_vav1_Cfg_cfmAlarm_lower_limit.Text = "-"
        Me.txt_vav1_Cfg_cfmAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label65
        '
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label65.Location = New System.Drawing.Point(20, 100)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(65, 21)
        Me.Label65.TabIndex = 91
        Me.Label65.Text = "CLOSED"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav2_Cfg_cfmAlarm_lower_limit
        '
        Me.txt_vav2_Cfg_cfmAlarm_lower_limit.Location = New System.Drawing.Point(532, 120)
        Me.txt_vav2_Cfg_cfmAlarm_lower_limit.Name = "txt_vav2_Cfg_cfmAlarm_lower_limit"
        Me.txt_vav2_Cfg_cfmAlarm_lower_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav2_Cfg_cfmAlarm_lower_limit.TabIndex = 55
        Me.txt_vav2_Cfg_cfmAlarm_lower_limit.Text = "-"
        Me.txt_vav2_Cfg_cfmAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(84, 80)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(65, 21)
        Me.Label15.TabIndex = 90
        Me.Label15.Text = "OPEN"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav3_Cfg_cfmAlarm_lower_limit
        '
        Me.txt_vav3_Cfg_cfmAlarm_lower_limit.Location = New System.Drawing.Point(532, 140)
        Me.txt_vav3_Cfg_cfmAlarm_lower_limit.Name = "txt_vav3_Cfg_cfmAlarm_lower_limit"
        Me.txt_vav3_Cfg_cfmAlarm_lower_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav3_Cfg_cfmAlarm_lower_limit.TabIndex = 56
        Me.txt_vav3_Cfg_cfmAlarm_lower_limit.Text = "-"
        Me.txt_vav3_Cfg_cfmAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label63
        '
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.Location = New System.Drawing.Point(20, 80)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(65, 21)
        Me.Label63.TabIndex = 89
        Me.Label63.Text = "OPEN"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vav0_Cfg_cfmAlarm_upper_limit
        '
        Me.txt_vav0_Cfg_cfmAlarm_upper_limit.Location = New System.Drawing.Point(596, 80)
        Me.txt_vav0_Cfg_cfmAlarm_upper_limit.Name = "txt_vav0_Cfg_cfmAlarm_upper_limit"
        Me.txt_vav0_Cfg_cfmAlarm_upper_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav0_Cfg_cfmAlarm_upper_limit.TabIndex = 57
        Me.txt_vav0_Cfg_cfmAlarm_upper_limit.Text = "-"
        Me.txt_vav0_Cfg_cfmAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav3_Cfg_cfmMinVol
        '
        Me.txt_vav3_Cfg_cfmMinVol.Location = New System.Drawing.Point(212, 140)
        Me.txt_vav3_Cfg_cfmMinVol.Name = "txt_vav3_Cfg_cfmMinVol"
        Me.txt_vav3_Cfg_cfmMinVol.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav3_Cfg_cfmMinVol.TabIndex = 84
        Me.txt_vav3_Cfg_cfmMinVol.Text = "-"
        Me.txt_vav3_Cfg_cfmMinVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav1_Cfg_cfmAlarm_upper_limit
        '
        Me.txt_vav1_Cfg_cfmAlarm_upper_limit.Location = New System.Drawing.Point(596, 100)
        Me.txt_vav1_Cfg_cfmAlarm_upper_limit.Name = "txt_vav1_Cfg_cfmAlarm_upper_limit"
        Me.txt_vav1_Cfg_cfmAlarm_upper_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav1_Cfg_cfmAlarm_upper_limit.TabIndex = 58
        Me.txt_vav1_Cfg_cfmAlarm_upper_limit.Text = "-"
        Me.txt_vav1_Cfg_cfmAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav2_Cfg_cfmMinVol
        '
        Me.txt_vav2_Cfg_cfmMinVol.Location = New System.Drawing.Point(212, 120)
        Me.txt_vav2_Cfg_cfmMinVol.Name = "txt_vav2_Cfg_cfmMinVol"
        Me.txt_vav2_Cfg_cfmMinVol.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav2_Cfg_cfmMinVol.TabIndex = 83
        Me.txt_vav2_Cfg_cfmMinVol.Text = "-"
        Me.txt_vav2_Cfg_cfmMinVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav2_Cfg_cfmAlarm_upper_limit
        '
        Me.txt_vav2_Cfg_cfmAlarm_upper_limit.Location = New System.Drawing.Point(596, 120)
        Me.txt_vav2_Cfg_cfmAlarm_upper_limit.Name = "txt_vav2_Cfg_cfmAlarm_upper_limit"
        Me.txt_vav2_Cfg_cfmAlarm_upper_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav2_Cfg_cfmAlarm_upper_limit.TabIndex = 59
        Me.txt_vav2_Cfg_cfmAlarm_upper_limit.Text = "-"
        Me.txt_vav2_Cfg_cfmAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav1_Cfg_cfmMinVol
        '
        Me.txt_vav1_Cfg_cfmMinVol.Location = New System.Drawing.Point(212, 100)
        Me.txt_vav1_Cfg_cfmMinVol.Name = "txt_vav1_Cfg_cfmMinVol"
        Me.txt_vav1_Cfg_cfmMinVol.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav1_Cfg_cfmMinVol.TabIndex = 82
        Me.txt_vav1_Cfg_cfmMinVol.Text = "-"
        Me.txt_vav1_Cfg_cfmMinVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav3_Cfg_cfmAlarm_upper_limit
        '
        Me.txt_vav3_Cfg_cfmAlarm_upper_limit.Location = New System.Drawing.Point(596, 140)
        Me.txt_vav3_Cfg_cfmAlarm_upper_limit.Name = "txt_vav3_Cfg_cfmAlarm_upper_limit"
        Me.txt_vav3_Cfg_cfmAlarm_upper_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav3_Cfg_cfmAlarm_upper_limit.TabIndex = 60
        Me.txt_vav3_Cfg_cfmAlarm_upper_limit.Text = "-"
        Me.txt_vav3_Cfg_cfmAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav0_Cfg_cfmMinVol
        '
        Me.txt_vav0_Cfg_cfmMinVol.Location = New System.Drawing.Point(212, 80)
        Me.txt_vav0_Cfg_cfmMinVol.Name = "txt_vav0_Cfg_cfmMinVol"
        Me.txt_vav0_Cfg_cfmMinVol.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav0_Cfg_cfmMinVol.TabIndex = 81
        Me.txt_vav0_Cfg_cfmMinVol.Text = "-"
        Me.txt_vav0_Cfg_cfmMinVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav0_Cfg_cfmMaxVol
        '
        Me.txt_vav0_Cfg_cfmMaxVol.Location = New System.Drawing.Point(276, 80)
        Me.txt_vav0_Cfg_cfmMaxVol.Name = "txt_vav0_Cfg_cfmMaxVol"
        Me.txt_vav0_Cfg_cfmMaxVol.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav0_Cfg_cfmMaxVol.TabIndex = 61
        Me.txt_vav0_Cfg_cfmMaxVol.Text = "-"
        Me.txt_vav0_Cfg_cfmMaxVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav3_cfg_setpoint
        '
        Me.txt_vav3_cfg_setpoint.Location = New System.Drawing.Point(148, 140)
        Me.txt_vav3_cfg_setpoint.Name = "txt_vav3_cfg_setpoint"
        Me.txt_vav3_cfg_setpoint.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav3_cfg_setpoint.TabIndex = 80
        Me.txt_vav3_cfg_setpoint.Text = "-"
        Me.txt_vav3_cfg_setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav1_Cfg_cfmMaxVol
        '
        Me.txt_vav1_Cfg_cfmMaxVol.Location = New System.Drawing.Point(276, 100)
        Me.txt_vav1_Cfg_cfmMaxVol.Name = "txt_vav1_Cfg_cfmMaxVol"
        Me.txt_vav1_Cfg_cfmMaxVol.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav1_Cfg_cfmMaxVol.TabIndex = 62
        Me.txt_vav1_Cfg_cfmMaxVol.Text = "-"
        Me.txt_vav1_Cfg_cfmMaxVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav2_cfg_setpoint
        '
        Me.txt_vav2_cfg_setpoint.Location = New System.Drawing.Point(148, 120)
        Me.txt_vav2_cfg_setpoint.Name = "txt_vav2_cfg_setpoint"
        Me.txt_vav2_cfg_setpoint.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav2_cfg_setpoint.TabIndex = 79
        Me.txt_vav2_cfg_setpoint.Text = "-"
        Me.txt_vav2_cfg_setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav2_Cfg_cfmMaxVol
        '
        Me.txt_vav2_Cfg_cfmMaxVol.Location = New System.Drawing.Point(276, 120)
        Me.txt_vav2_Cfg_cfmMaxVol.Name = "txt_vav2_Cfg_cfmMaxVol"
        Me.txt_vav2_Cfg_cfmMaxVol.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav2_Cfg_cfmMaxVol.TabIndex = 63
        Me.txt_vav2_Cfg_cfmMaxVol.Text = "-"
        Me.txt_vav2_Cfg_cfmMaxVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav1_cfg_setpoint
        '
        Me.txt_vav1_cfg_setpoint.Location = New System.Drawing.Point(148, 100)
        Me.txt_vav1_cfg_setpoint.Name = "txt_vav1_cfg_setpoint"
        Me.txt_vav1_cfg_setpoint.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav1_cfg_setpoint.TabIndex = 78
        Me.txt_vav1_cfg_setpoint.Text = "-"
        Me.txt_vav1_cfg_setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav3_Cfg_cfmMaxVol
        '
        Me.txt_vav3_Cfg_cfmMaxVol.Location = New System.Drawing.Point(276, 140)
        Me.txt_vav3_Cfg_cfmMaxVol.Name = "txt_vav3_Cfg_cfmMaxVol"
        Me.txt_vav3_Cfg_cfmMaxVol.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav3_Cfg_cfmMaxVol.TabIndex = 64
        Me.txt_vav3_Cfg_cfmMaxVol.Text = "-"
        Me.txt_vav3_Cfg_cfmMaxVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav0_cfg_setpoint
        '
        Me.txt_vav0_cfg_setpoint.Location = New System.Drawing.Point(148, 80)
        Me.txt_vav0_cfg_setpoint.Name = "txt_vav0_cfg_setpoint"
        Me.txt_vav0_cfg_setpoint.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav0_cfg_setpoint.TabIndex = 77
        Me.txt_vav0_cfg_setpoint.Text = "-"
        Me.txt_vav0_cfg_setpoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav0_Cfg_fvAlarm_lower_limit
        '
        Me.txt_vav0_Cfg_fvAlarm_lower_limit.Location = New System.Drawing.Point(340, 80)
        Me.txt_vav0_Cfg_fvAlarm_lower_limit.Name = "txt_vav0_Cfg_fvAlarm_lower_limit"
        Me.txt_vav0_Cfg_fvAlarm_lower_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav0_Cfg_fvAlarm_lower_limit.TabIndex = 65
        Me.txt_vav0_Cfg_fvAlarm_lower_limit.Text = "-"
        Me.txt_vav0_Cfg_fvAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav3_Cfg_cfmDevalarm_upper_limit
        '
        Me.txt_vav3_Cfg_cfmDevalarm_upper_limit.Location = New System.Drawing.Point(660, 140)
        Me.txt_vav3_Cfg_cfmDevalarm_upper_limit.Name = "txt_vav3_Cfg_cfmDevalarm_upper_limit"
        Me.txt_vav3_Cfg_cfmDevalarm_upper_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav3_Cfg_cfmDevalarm_upper_limit.TabIndex = 76
        Me.txt_vav3_Cfg_cfmDevalarm_upper_limit.Text = "-"
        Me.txt_vav3_Cfg_cfmDevalarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav1_Cfg_fvAlarm_lower_limit
        '
        Me.txt_vav1_Cfg_fvAlarm_lower_limit.Location = New System.Drawing.Point(340, 100)
        Me.txt_vav1_Cfg_fvAlarm_lower_limit.Name = "txt_vav1_Cfg_fvAlarm_lower_limit"
        Me.txt_vav1_Cfg_fvAlarm_lower_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav1_Cfg_fvAlarm_lower_limit.TabIndex = 66
        Me.txt_vav1_Cfg_fvAlarm_lower_limit.Text = "-"
        Me.txt_vav1_Cfg_fvAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav2_Cfg_cfmDevalarm_upper_limit
        '
        Me.txt_vav2_Cfg_cfmDevalarm_upper_limit.Location = New System.Drawing.Point(660, 120)
        Me.txt_vav2_Cfg_cfmDevalarm_upper_limit.Name = "txt_vav2_Cfg_cfmDevalarm_upper_limit"
        Me.txt_vav2_Cfg_cfmDevalarm_upper_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav2_Cfg_cfmDevalarm_upper_limit.TabIndex = 75
        Me.txt_vav2_Cfg_cfmDevalarm_upper_limit.Text = "-"
        Me.txt_vav2_Cfg_cfmDevalarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav2_Cfg_fvAlarm_lower_limit
        '
        Me.txt_vav2_Cfg_fvAlarm_lower_limit.Location = New System.Drawing.Point(340, 120)
        Me.txt_vav2_Cfg_fvAlarm_lower_limit.Name = "txt_vav2_Cfg_fvAlarm_lower_limit"
        Me.txt_vav2_Cfg_fvAlarm_lower_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav2_Cfg_fvAlarm_lower_limit.TabIndex = 67
        Me.txt_vav2_Cfg_fvAlarm_lower_limit.Text = "-"
        Me.txt_vav2_Cfg_fvAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav1_Cfg_cfmDevalarm_upper_limit
        '
        Me.txt_vav1_Cfg_cfmDevalarm_upper_limit.Location = New System.Drawing.Point(660, 100)
        Me.txt_vav1_Cfg_cfmDevalarm_upper_limit.Name = "txt_vav1_Cfg_cfmDevalarm_upper_limit"
        Me.txt_vav1_Cfg_cfmDevalarm_upper_limit.Size = New System.Drawing.Size(32, 20)
        Me.txt_vav1_Cfg_cfmDevalarm_upper_limit.TabIndex = 74
        Me.txt_vav1_Cfg_cfmDevalarm_upper_limit.Text = "-"
        Me.txt_vav1_Cfg_cfmDevalarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav3_Cfg_fvAlarm_lower_limit
        '
        Me.txt_vav3_Cfg_fvAlarm_lower_limit.Location = New System.Drawing.Point(340, 140)
        Me.txt_vav3_Cfg_fvAlarm_lower_limit.Name = "txt_vav3_Cfg_fvAlarm_lower_limit"
        Me.txt_vav3_Cfg_fvAlarm_lower_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav3_Cfg_fvAlarm_lower_limit.TabIndex = 68
        Me.txt_vav3_Cfg_fvAlarm_lower_limit.Text = "-"
        Me.txt_vav3_Cfg_fvAlarm_lower_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav3_Cfg_fvAlarm_upper_limit
        '
        Me.txt_vav3_Cfg_fvAlarm_upper_limit.Location = New System.Drawing.Point(404, 140)
        Me.txt_vav3_Cfg_fvAlarm_upper_limit.Name = "txt_vav3_Cfg_fvAlarm_upper_limit"
        Me.txt_vav3_Cfg_fvAlarm_upper_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav3_Cfg_fvAlarm_upper_limit.TabIndex = 72
        Me.txt_vav3_Cfg_fvAlarm_upper_limit.Text = "-"
        Me.txt_vav3_Cfg_fvAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav0_Cfg_fvAlarm_upper_limit
        '
        Me.txt_vav0_Cfg_fvAlarm_upper_limit.Location = New System.Drawing.Point(404, 80)
        Me.txt_vav0_Cfg_fvAlarm_upper_limit.Name = "txt_vav0_Cfg_fvAlarm_upper_limit"
        Me.txt_vav0_Cfg_fvAlarm_upper_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav0_Cfg_fvAlarm_upper_limit.TabIndex = 69
        Me.txt_vav0_Cfg_fvAlarm_upper_limit.Text = "-"
        Me.txt_vav0_Cfg_fvAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav2_Cfg_fvAlarm_upper_limit
        '
        Me.txt_vav2_Cfg_fvAlarm_upper_limit.Location = New System.Drawing.Point(404, 120)
        Me.txt_vav2_Cfg_fvAlarm_upper_limit.Name = "txt_vav2_Cfg_fvAlarm_upper_limit"
        Me.txt_vav2_Cfg_fvAlarm_upper_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav2_Cfg_fvAlarm_upper_limit.TabIndex = 71
        Me.txt_vav2_Cfg_fvAlarm_upper_limit.Text = "-"
        Me.txt_vav2_Cfg_fvAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_vav1_Cfg_fvAlarm_upper_limit
        '
        Me.txt_vav1_Cfg_fvAlarm_upper_limit.Location = New System.Drawing.Point(404, 100)
        Me.txt_vav1_Cfg_fvAlarm_upper_limit.Name = "txt_vav1_Cfg_fvAlarm_upper_limit"
        Me.txt_vav1_Cfg_fvAlarm_upper_limit.Size = New System.Drawing.Size(64, 20)
        Me.txt_vav1_Cfg_fvAlarm_upper_limit.TabIndex = 70
        Me.txt_vav1_Cfg_fvAlarm_upper_limit.Text = "-"
        Me.txt_vav1_Cfg_fvAlarm_upper_limit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbSashConfiguration
        '
        Me.gbSashConfiguration.Controls.Add(Me.gbSashDimensions)
        Me.gbSashConfiguration.Controls.Add(Me.Label71)
        Me.gbSashConfiguration.Controls.Add(Me.rbNoSashInputs)
        Me.gbSashConfiguration.Controls.Add(Me.rbCombSash)
        Me.gbSashConfiguration.Controls.Add(Me.rbHorzSash)
        Me.gbSashConfiguration.Controls.Add(Me.rbVertSash)
        Me.gbSashConfiguration.Location = New System.Drawing.Point(4, 4)
        Me.gbSashConfiguration.Name = "gbSashConfiguration"
        Me.gbSashConfiguration.Size = New System.Drawing.Size(812, 124)
        Me.gbSashConfiguration.TabIndex = 97
        Me.gbSashConfiguration.TabStop = False
        '
        'gbSashDimensions
        '
        Me.gbSashDimensions.Controls.Add(Me.gbHorzDim)
        Me.gbSashDimensions.Controls.Add(Me.gbVertDim)
        Me.gbSashDimensions.Controls.Add(Me.txtBypassSlotHeight)
        Me.gbSashDimensions.Controls.Add(Me.txtAirfoilSlotHeight)
        Me.gbSashDimensions.Controls.Add(Me.lblbsh)
        Me.gbSashDimensions.Controls.Add(Me.lblash)
        Me.gbSashDimensions.Location = New System.Drawing.Point(268, 0)
        Me.gbSashDimensions.Name = "gbSashDimensions"
        Me.gbSashDimensions.Size = New System.Drawing.Size(544, 124)
        Me.gbSashDimensions.TabIndex = 5
        Me.gbSashDimensions.TabStop = False
        '
        'gbHorzDim
        '
        Me.gbHorzDim.Controls.Add(Me.lblmhsw)
        Me.gbHorzDim.Controls.Add(Me.lblmhsh)
        Me.gbHorzDim.Controls.Add(Me.txtMaxHorzSashWidth)
        Me.gbHorzDim.Controls.Add(Me.txtMaxHorzSashHeight)
        Me.gbHorzDim.Location = New System.Drawing.Point(188, 0)
        Me.gbHorzDim.Name = "gbHorzDim"
        Me.gbHorzDim.Size = New System.Drawing.Size(188, 124)
        Me.gbHorzDim.TabIndex = 96
        Me.gbHorzDim.TabStop = False
        '
        'lblmhsw
        '
        Me.lblmhsw.Location = New System.Drawing.Point(4, 16)
        Me.lblmhsw.Name = "lblmhsw"
        Me.lblmhsw.Size = New System.Drawing.Size(116, 13)
        Me.lblmhsw.TabIndex = 2
        Me.lblmhsw.Text = "Horz. Sash Width (In):"
        Me.lblmhsw.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblmhsh
        '
        Me.lblmhsh.Location = New System.Drawing.Point(4, 40)
        Me.lblmhsh.Name = "lblmhsh"
        Me.lblmhsh.Size = New System.Drawing.Size(116, 13)
        Me.lblmhsh.TabIndex = 3
        Me.lblmhsh.Text = "Horz. Sash Height (In):"
        Me.lblmhsh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMaxHorzSashWidth
        '
        Me.txtMaxHorzSashWidth.Location = New System.Drawing.Point(120, 12)
        Me.txtMaxHorzSashWidth.Name = "txtMaxHorzSashWidth"
        Me.txtMaxHorzSashWidth.Size = New System.Drawing.Size(64, 20)
        Me.txtMaxHorzSashWidth.TabIndex = 91
        Me.txtMaxHorzSashWidth.Text = "-"
        Me.txtMaxHorzSashWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMaxHorzSashHeight
        '
        Me.txtMaxHorzSashHeight.Location = New System.Drawing.Point(120, 36)
        Me.txtMaxHorzSashHeight.Name = "txtMaxHorzSashHeight"
        Me.txtMaxHorzSashHeight.Size = New System.Drawing.Size(64, 20)
        Me.txtMaxHorzSashHeight.TabIndex = 92
        Me.txtMaxHorzSashHeight.Text = "-"
        Me.txtMaxHorzSashHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbVertDim
        '
        Me.gbVertDim.Controls.Add(Me.cmdCalVert)
        Me.gbVertDim.Controls.Add(Me.lblmvsw)
        Me.gbVertDim.Controls.Add(Me.lblmvsh)
        Me.gbVertDim.Controls.Add(Me.txtMaxVertSashWidth)
        Me.gbVertDim.Controls.Add(Me.txtMaxVertSashHeight)
        Me.gbVertDim.Location = New System.Drawing.Point(0, 0)
        Me.gbVertDim.Name = "gbVertDim"
        Me.gbVertDim.Size = New System.Drawing.Size(188, 124)
        Me.gbVertDim.TabIndex = 95
        Me.gbVertDim.TabStop = False
        '
        'cmdCalVert
        '
        Me.cmdCalVert.Location = New System.Drawing.Point(4, 80)
        Me.cmdCalVert.Name = "cmdCalVert"
        Me.cmdCalVert.Size = New System.Drawing.Size(172, 28)
        Me.cmdCalVert.TabIndex = 93
        Me.cmdCalVert.Text = "Vertical Sash Calibration"
        Me.cmdCalVert.UseVisualStyleBackColor = True
        '
        'lblmvsw
        '
        Me.lblmvsw.Location = New System.Drawing.Point(4, 16)
        Me.lblmvsw.Name = "lblmvsw"
        Me.lblmvsw.Size = New System.Drawing.Size(112, 13)
        Me.lblmvsw.TabIndex = 0
        Me.lblmvsw.Text = "Vert. Sash Width (In):"
        Me.lblmvsw.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblmvsh
        '
        Me.lblmvsh.Location = New System.Drawing.Point(4, 40)
        Me.lblmvsh.Name = "lblmvsh"
        Me.lblmvsh.Size = New System.Drawing.Size(112, 13)
        Me.lblmvsh.TabIndex = 1
        Me.lblmvsh.Text = "Vert. Sash Height (In):"
        Me.lblmvsh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMaxVertSashWidth
        '
        Me.txtMaxVertSashWidth.Location = New System.Drawing.Point(116, 12)
        Me.txtMaxVertSashWidth.Name = "txtMaxVertSashWidth"
        Me.txtMaxVertSashWidth.Size = New System.Drawing.Size(64, 20)
        Me.txtMaxVertSashWidth.TabIndex = 89
        Me.txtMaxVertSashWidth.Text = "-"
        Me.txtMaxVertSashWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMaxVertSashHeight
        '
        Me.txtMaxVertSashHeight.Location = New System.Drawing.Point(116, 36)
        Me.txtMaxVertSashHeight.Name = "txtMaxVertSashHeight"
        Me.txtMaxVertSashHeight.Size = New System.Drawing.Size(64, 20)
        Me.txtMaxVertSashHeight.TabIndex = 90
        Me.txtMaxVertSashHeight.Text = "-"
        Me.txtMaxVertSashHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBypassSlotHeight
        '
        Me.txtBypassSlotHeight.Location = New System.Drawing.Point(472, 76)
        Me.txtBypassSlotHeight.Name = "txtBypassSlotHeight"
        Me.txtBypassSlotHeight.Size = New System.Drawing.Size(64, 20)
        Me.txtBypassSlotHeight.TabIndex = 94
        Me.txtBypassSlotHeight.Text = "-"
        Me.txtBypassSlotHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAirfoilSlotHeight
        '
        Me.txtAirfoilSlotHeight.Location = New System.Drawing.Point(472, 100)
        Me.txtAirfoilSlotHeight.Name = "txtAirfoilSlotHeight"
        Me.txtAirfoilSlotHeight.Size = New System.Drawing.Size(64, 20)
        Me.txtAirfoilSlotHeight.TabIndex = 93
        Me.txtAirfoilSlotHeight.Text = "-"
        Me.txtAirfoilSlotHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblbsh
        '
        Me.lblbsh.Location = New System.Drawing.Point(368, 80)
        Me.lblbsh.Name = "lblbsh"
        Me.lblbsh.Size = New System.Drawing.Size(102, 13)
        Me.lblbsh.TabIndex = 5
        Me.lblbsh.Text = "Bypass Height (In):"
        Me.lblbsh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblash
        '
        Me.lblash.Location = New System.Drawing.Point(376, 104)
        Me.lblash.Name = "lblash"
        Me.lblash.Size = New System.Drawing.Size(94, 13)
        Me.lblash.TabIndex = 4
        Me.lblash.Text = "Airfoil Height (In):"
        Me.lblash.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(16, 12)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(163, 20)
        Me.Label71.TabIndex = 4
        Me.Label71.Text = "Sash Configuration"
        '
        'rbNoSashInputs
        '
        Me.rbNoSashInputs.AutoSize = True
        Me.rbNoSashInputs.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbNoSashInputs.Location = New System.Drawing.Point(16, 96)
        Me.rbNoSashInputs.Name = "rbNoSashInputs"
        Me.rbNoSashInputs.Size = New System.Drawing.Size(240, 21)
        Me.rbNoSashInputs.TabIndex = 3
        Me.rbNoSashInputs.TabStop = True
        Me.rbNoSashInputs.Text = "No Sash Inputs - CAV (DI-1 / DI-2)"
        Me.rbNoSashInputs.UseVisualStyleBackColor = True
        '
        'rbCombSash
        '
        Me.rbCombSash.AutoSize = True
        Me.rbCombSash.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCombSash.Location = New System.Drawing.Point(16, 76)
        Me.rbCombSash.Name = "rbCombSash"
        Me.rbCombSash.Size = New System.Drawing.Size(247, 21)
        Me.rbCombSash.TabIndex = 2
        Me.rbCombSash.TabStop = True
        Me.rbCombSash.Text = "Vertical and Horizontal Sash Inputs"
        Me.rbCombSash.UseVisualStyleBackColor = True
        '
        'rbHorzSash
        '
        Me.rbHorzSash.AutoSize = True
        Me.rbHorzSash.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbHorzSash.Location = New System.Drawing.Point(16, 56)
        Me.rbHorzSash.Name = "rbHorzSash"
        Me.rbHorzSash.Size = New System.Drawing.Size(194, 21)
        Me.rbHorzSash.TabIndex = 1
        Me.rbHorzSash.TabStop = True
        Me.rbHorzSash.Text = "Horizontal Sash Input Only"
        Me.rbHorzSash.UseVisualStyleBackColor = True
        '
        'rbVertSash
        '
        Me.rbVertSash.AutoSize = True
        Me.rbVertSash.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbVertSash.Location = New System.Drawing.Point(16, 36)
        Me.rbVertSash.Name = "rbVertSash"
        Me.rbVertSash.Size = New System.Drawing.Size(177, 21)
        Me.rbVertSash.TabIndex = 0
        Me.rbVertSash.TabStop = True
        Me.rbVertSash.Text = "Vertical Sash Input Only"
        Me.rbVertSash.UseVisualStyleBackColor = True
        '
        'pnlFumehoodCmds
        '
        Me.pnlFumehoodCmds.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlFumehoodCmds.Controls.Add(Me.pnlButtonSelect)
        Me.pnlFumehoodCmds.Location = New System.Drawing.Point(104, 172)
        Me.pnlFumehoodCmds.Name = "pnlFumehoodCmds"
        Me.pnlFumehoodCmds.Size = New System.Drawing.Size(672, 276)
        Me.pnlFumehoodCmds.TabIndex = 93
        '
        'pnlButtonSelect
        '
        Me.pnlButtonSelect.Controls.Add(Me.lblSashAlarms)
        Me.pnlButtonSelect.Controls.Add(Me.lblVelocityAlarms)
        Me.pnlButtonSelect.Controls.Add(Me.lblVolumeAlarms)
        Me.pnlButtonSelect.Controls.Add(Me.Label79)
        Me.pnlButtonSelect.Controls.Add(Me.Label77)
        Me.pnlButtonSelect.Controls.Add(Me.lblFaceVelocityAdjust)
        Me.pnlButtonSelect.Controls.Add(Me.cmdFaceVelocityAdjust)
        Me.pnlButtonSelect.Controls.Add(Me.cmdShowMasterTable)
        Me.pnlButtonSelect.Controls.Add(Me.cmdConfigureFumeHoodType)
        Me.pnlButtonSelect.Controls.Add(Me.lblConfigurePurgeMode)
        Me.pnlButtonSelect.Controls.Add(Me.lblConfigureDigitalInputs)
        Me.pnlButtonSelect.Controls.Add(Me.cmdCalibrateSash)
        Me.pnlButtonSelect.Controls.Add(Me.lblConfigureFumeHoodType)
        Me.pnlButtonSelect.Controls.Add(Me.cmdConfigureAlarms)
        Me.pnlButtonSelect.Controls.Add(Me.cmdConfigurePurgeMode)
        Me.pnlButtonSelect.Controls.Add(Me.cmdConfigureControlSetpoints)
        Me.pnlButtonSelect.Location = New System.Drawing.Point(4, 20)
        Me.pnlButtonSelect.Name = "pnlButtonSelect"
        Me.pnlButtonSelect.Size = New System.Drawing.Size(652, 244)
        Me.pnlButtonSelect.TabIndex = 142
        '
        'lblSashAlarms
        '
        Me.lblSashAlarms.AutoSize = True
        Me.lblSashAlarms.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSashAlarms.Location = New System.Drawing.Point(444, 212)
        Me.lblSashAlarms.Name = "lblSashAlarms"
        Me.lblSashAlarms.Size = New System.Drawing.Size(87, 17)
        Me.lblSashAlarms.TabIndex = 147
        Me.lblSashAlarms.Text = "Sash Alarms"
        '
        'lblVelocityAlarms
        '
        Me.lblVelocityAlarms.AutoSize = True
        Me.lblVelocityAlarms.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocityAlarms.Location = New System.Drawing.Point(368, 212)
        Me.lblVelocityAlarms.Name = "lblVelocityAlarms"
        Me.lblVelocityAlarms.Size = New System.Drawing.Size(75, 17)
        Me.lblVelocityAlarms.TabIndex = 146
        Me.lblVelocityAlarms.Text = "Vel Alarms"
        '
        'lblVolumeAlarms
        '
        Me.lblVolumeAlarms.AutoSize = True
        Me.lblVolumeAlarms.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVolumeAlarms.Location = New System.Drawing.Point(292, 212)
        Me.lblVolumeAlarms.Name = "lblVolumeAlarms"
        Me.lblVolumeAlarms.Size = New System.Drawing.Size(75, 17)
        Me.lblVolumeAlarms.TabIndex = 145
        Me.lblVolumeAlarms.Text = "Vol Alarms"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(36, 12)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(214, 20)
        Me.Label79.TabIndex = 144
        Me.Label79.Text = "Configuration Parameters"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(352, 12)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(62, 20)
        Me.Label77.TabIndex = 143
        Me.Label77.Text = "Status"
        '
        'lblFaceVelocityAdjust
        '
        Me.lblFaceVelocityAdjust.AutoSize = True
        Me.lblFaceVelocityAdjust.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFaceVelocityAdjust.Location = New System.Drawing.Point(292, 252)
        Me.lblFaceVelocityAdjust.Name = "lblFaceVelocityAdjust"
        Me.lblFaceVelocityAdjust.Size = New System.Drawing.Size(141, 17)
        Me.lblFaceVelocityAdjust.TabIndex = 142
        Me.lblFaceVelocityAdjust.Text = "lblFaceVelocityAdjust"
        Me.lblFaceVelocityAdjust.Visible = False
        '
        'cmdFaceVelocityAdjust
        '
        Me.cmdFaceVelocityAdjust.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFaceVelocityAdjust.Location = New System.Drawing.Point(8, 244)
        Me.cmdFaceVelocityAdjust.Name = "cmdFaceVelocityAdjust"
        Me.cmdFaceVelocityAdjust.Size = New System.Drawing.Size(280, 32)
        Me.cmdFaceVelocityAdjust.TabIndex = 139
        Me.cmdFaceVelocityAdjust.Text = "Face Velocity Adjustment"
        Me.cmdFaceVelocityAdjust.UseVisualStyleBackColor = True
        Me.cmdFaceVelocityAdjust.Visible = False
        '
        'cmdShowMasterTable
        '
        Me.cmdShowMasterTable.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.cmdShowMasterTable.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdShowMasterTable.Location = New System.Drawing.Point(540, 116)
        Me.cmdShowMasterTable.Name = "cmdShowMasterTable"
        Me.cmdShowMasterTable.Size = New System.Drawing.Size(108, 108)
        Me.cmdShowMasterTable.TabIndex = 132
        Me.cmdShowMasterTable.Text = "Display Master Configuration Window"
        Me.cmdShowMasterTable.UseVisualStyleBackColor = True
        Me.cmdShowMasterTable.Visible = False
        '
        'cmdConfigureFumeHoodType
        '
        Me.cmdConfigureFumeHoodType.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdConfigureFumeHoodType.Location = New System.Drawing.Point(8, 40)
        Me.cmdConfigureFumeHoodType.Name = "cmdConfigureFumeHoodType"
        Me.cmdConfigureFumeHoodType.Size = New System.Drawing.Size(280, 32)
        Me.cmdConfigureFumeHoodType.TabIndex = 1
        Me.cmdConfigureFumeHoodType.Text = "Configure Fumehood Type"
        Me.cmdConfigureFumeHoodType.UseVisualStyleBackColor = True
        '
        'lblConfigurePurgeMode
        '
        Me.lblConfigurePurgeMode.AutoSize = True
        Me.lblConfigurePurgeMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConfigurePurgeMode.Location = New System.Drawing.Point(292, 172)
        Me.lblConfigurePurgeMode.Name = "lblConfigurePurgeMode"
        Me.lblConfigurePurgeMode.Size = New System.Drawing.Size(156, 17)
        Me.lblConfigurePurgeMode.TabIndex = 141
        Me.lblConfigurePurgeMode.Text = "lblConfigurePurgeMode"
        '
        'lblConfigureDigitalInputs
        '
        Me.lblConfigureDigitalInputs.AutoSize = True
        Me.lblConfigureDigitalInputs.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConfigureDigitalInputs.Location = New System.Drawing.Point(292, 132)
        Me.lblConfigureDigitalInputs.Name = "lblConfigureDigitalInputs"
        Me.lblConfigureDigitalInputs.Size = New System.Drawing.Size(160, 17)
        Me.lblConfigureDigitalInputs.TabIndex = 140
        Me.lblConfigureDigitalInputs.Text = "lblConfigureDigitalInputs"
        '
        'cmdCalibrateSash
        '
        Me.cmdCalibrateSash.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalibrateSash.Location = New System.Drawing.Point(8, 80)
        Me.cmdCalibrateSash.Name = "cmdCalibrateSash"
        Me.cmdCalibrateSash.Size = New System.Drawing.Size(280, 32)
        Me.cmdCalibrateSash.TabIndex = 2
        Me.cmdCalibrateSash.Text = "Calibrate Sash Input"
        Me.cmdCalibrateSash.UseVisualStyleBackColor = True
        '
        'lblConfigureFumeHoodType
        '
        Me.lblConfigureFumeHoodType.AutoSize = True
        Me.lblConfigureFumeHoodType.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConfigureFumeHoodType.Location = New System.Drawing.Point(292, 48)
        Me.lblConfigureFumeHoodType.Name = "lblConfigureFumeHoodType"
        Me.lblConfigureFumeHoodType.Size = New System.Drawing.Size(184, 17)
        Me.lblConfigureFumeHoodType.TabIndex = 139
        Me.lblConfigureFumeHoodType.Text = "lblConfigureFumeHoodType"
        '
        'cmdConfigureAlarms
        '
        Me.cmdConfigureAlarms.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdConfigureAlarms.Location = New System.Drawing.Point(8, 204)
        Me.cmdConfigureAlarms.Name = "cmdConfigureAlarms"
        Me.cmdConfigureAlarms.Size = New System.Drawing.Size(280, 32)
        Me.cmdConfigureAlarms.TabIndex = 5
        Me.cmdConfigureAlarms.Text = "Configure Alarms"
        Me.cmdConfigureAlarms.UseVisualStyleBackColor = True
        '
        'cmdConfigurePurgeMode
        '
        Me.cmdConfigurePurgeMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdConfigurePurgeMode.Location = New System.Drawing.Point(8, 164)
        Me.cmdConfigurePurgeMode.Name = "cmdConfigurePurgeMode"
        Me.cmdConfigurePurgeMode.Size = New System.Drawing.Size(280, 32)
        Me.cmdConfigurePurgeMode.TabIndex = 4
        Me.cmdConfigurePurgeMode.Text = "Configure Purge Mode"
        Me.cmdConfigurePurgeMode.UseVisualStyleBackColor = True
        '
        'cmdConfigureControlSetpoints
        '
        Me.cmdConfigureControlSetpoints.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdConfigureControlSetpoints.Location = New System.Drawing.Point(8, 124)
        Me.cmdConfigureControlSetpoints.Name = "cmdConfigureControlSetpoints"
        Me.cmdConfigureControlSetpoints.Size = New System.Drawing.Size(280, 32)
        Me.cmdConfigureControlSetpoints.TabIndex = 3
        Me.cmdConfigureControlSetpoints.Text = "Configure Control Setpoints"
        Me.cmdConfigureControlSetpoints.UseVisualStyleBackColor = True
        '
        'txtUVLMax
        '
        Me.txtUVLMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUVLMax.Location = New System.Drawing.Point(343, 31)
        Me.txtUVLMax.Name = "txtUVLMax"
        Me.txtUVLMax.Size = New System.Drawing.Size(100, 20)
        Me.txtUVLMax.TabIndex = 3
        '
        'lblUVLMax
        '
        Me.lblUVLMax.AutoSize = True
        Me.lblUVLMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUVLMax.Location = New System.Drawing.Point(231, 29)
        Me.lblUVLMax.Name = "lblUVLMax"
        Me.lblUVLMax.Size = New System.Drawing.Size(106, 20)
        Me.lblUVLMax.TabIndex = 2
        Me.lblUVLMax.Text = "Volume Max"
        '
        'txtUVLMin
        '
        Me.txtUVLMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUVLMin.Location = New System.Drawing.Point(111, 31)
        Me.txtUVLMin.Name = "txtUVLMin"
        Me.txtUVLMin.Size = New System.Drawing.Size(100, 20)
        Me.txtUVLMin.TabIndex = 1
        '
        'lblUVLMin
        '
        Me.lblUVLMin.AutoSize = True
        Me.lblUVLMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUVLMin.Location = New System.Drawing.Point(3, 27)
        Me.lblUVLMin.Name = "lblUVLMin"
        Me.lblUVLMin.Size = New System.Drawing.Size(102, 20)
        Me.lblUVLMin.TabIndex = 0
        Me.lblUVLMin.Text = "Volume Min"
        '
        'cmdConfigBACnet
        '
        Me.cmdConfigBACnet.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.cmdConfigBACnet.BackColor = System.Drawing.Color.Gold
        Me.cmdConfigBACnet.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdConfigBACnet.Location = New System.Drawing.Point(527, 634)
        Me.cmdConfigBACnet.Name = "cmdConfigBACnet"
        Me.cmdConfigBACnet.Size = New System.Drawing.Size(151, 69)
        Me.cmdConfigBACnet.TabIndex = 95
        Me.cmdConfigBACnet.Text = "Update Controller and Configure BACnet"
        Me.cmdConfigBACnet.UseVisualStyleBackColor = False
        Me.cmdConfigBACnet.Visible = False
        '
        'pnlVolLimits
        '
        Me.pnlVolLimits.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlVolLimits.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlVolLimits.Controls.Add(Me.lblBACnetAV6)
        Me.pnlVolLimits.Controls.Add(Me.lblBACnetAV5)
        Me.pnlVolLimits.Controls.Add(Me.Label1)
        Me.pnlVolLimits.Controls.Add(Me.txtUVLMax)
        Me.pnlVolLimits.Controls.Add(Me.lblUVLMin)
        Me.pnlVolLimits.Controls.Add(Me.lblUVLMax)
        Me.pnlVolLimits.Controls.Add(Me.txtUVLMin)
        Me.pnlVolLimits.Location = New System.Drawing.Point(20, 634)
        Me.pnlVolLimits.Name = "pnlVolLimits"
        Me.pnlVolLimits.Size = New System.Drawing.Size(460, 68)
        Me.pnlVolLimits.TabIndex = 96
        '
        'lblBACnetAV6
        '
        Me.lblBACnetAV6.AutoSize = True
        Me.lblBACnetAV6.Location = New System.Drawing.Point(249, 49)
        Me.lblBACnetAV6.Name = "lblBACnetAV6"
        Me.lblBACnetAV6.Size = New System.Drawing.Size(72, 13)
        Me.lblBACnetAV6.TabIndex = 6
        Me.lblBACnetAV6.Text = "BACnet (AV6)"
        '
        'lblBACnetAV5
        '
        Me.lblBACnetAV5.AutoSize = True
        Me.lblBACnetAV5.Location = New System.Drawing.Point(19, 48)
        Me.lblBACnetAV5.Name = "lblBACnetAV5"
        Me.lblBACnetAV5.Size = New System.Drawing.Size(72, 13)
        Me.lblBACnetAV5.TabIndex = 5
        Me.lblBACnetAV5.Text = "BACnet (AV5)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(130, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(231, 24)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "VOLUME LIMIT RANGE"
        '
        'frmAVC_SelectSetpointInput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(862, 706)
        Me.ContextMenuStrip = Me.cmsReadWrite
        Me.Controls.Add(Me.pnlBACnetInput)
        Me.Controls.Add(Me.pnlVolLimits)
        Me.Controls.Add(Me.cmdConfigBACnet)
        Me.Controls.Add(Me.pnlAnalogInput)
        Me.Controls.Add(Me.pnlFumehoodCmds)
        Me.Controls.Add(Me.pnlFumeHoodMode)
        Me.Controls.Add(Me.pnlDigitalInputs)
        Me.Controls.Add(Me.cmdUpdateScreen)
        Me.Controls.Add(Me.cmdUpdateControllerAo)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmAVC_SelectSetpointInput"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select Mode of Operation"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.pnlAnalogInput.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.pnlBACnetInput.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.pnlDigitalInputs.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.cmsReadWrite.ResumeLayout(False)
        Me.pnlFumeHoodMode.ResumeLayout(False)
        Me.gbPurgeConfig.ResumeLayout(False)
        Me.gbPurgeConfig.PerformLayout()
        Me.gbSetpointsAlarms.ResumeLayout(False)
        Me.gbSetpointsAlarms.PerformLayout()
        Me.gbSashConfiguration.ResumeLayout(False)
        Me.gbSashConfiguration.PerformLayout()
        Me.gbSashDimensions.ResumeLayout(False)
        Me.gbSashDimensions.PerformLayout()
        Me.gbHorzDim.ResumeLayout(False)
        Me.gbHorzDim.PerformLayout()
        Me.gbVertDim.ResumeLayout(False)
        Me.gbVertDim.PerformLayout()
        Me.pnlFumehoodCmds.ResumeLayout(False)
        Me.pnlButtonSelect.ResumeLayout(False)
        Me.pnlButtonSelect.PerformLayout()
        Me.pnlVolLimits.ResumeLayout(False)
        Me.pnlVolLimits.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
