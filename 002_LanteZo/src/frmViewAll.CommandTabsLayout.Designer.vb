Partial Class frmViewAll
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmViewAll))
        Me.btn_actCh = New System.Windows.Forms.Button()
        Me.btn_bacDevId = New System.Windows.Forms.Button()
        Me.btn_bacBaud = New System.Windows.Forms.Button()
        Me.btn_adjCfm = New System.Windows.Forms.Button()
        Me.btn_aoScale = New System.Windows.Forms.Button()
        Me.btn_aoCfg = New System.Windows.Forms.Button()
        Me.btn_eSn = New System.Windows.Forms.Button()
        Me.btn_cfmCal_1 = New System.Windows.Forms.Button()
        Me.btn_cfmCal_0 = New System.Windows.Forms.Button()
        Me.btn_filtc = New System.Windows.Forms.Button()
        Me.btn_flUnits = New System.Windows.Forms.Button()
        Me.btn_mfrDate = New System.Windows.Forms.Button()
        Me.btn_modelString = New System.Windows.Forms.Button()
        Me.btn_ftune = New System.Windows.Forms.Button()
        Me.btn_tagString = New System.Windows.Forms.Button()
        Me.btn_lfecOn = New System.Windows.Forms.Button()
        Me.btn_lfecOff = New System.Windows.Forms.Button()
        Me.btn_lfecCut = New System.Windows.Forms.Button()
        Me.btn_flshCnt = New System.Windows.Forms.Button()
        Me.btn_fCut = New System.Windows.Forms.Button()
        Me.btn_MaxCfm = New System.Windows.Forms.Button()
        Me.btn_macAddr = New System.Windows.Forms.Button()
        Me.btn_fArea = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txt_lfecCut1 = New System.Windows.Forms.TextBox()
        Me.txt_lfecCut2 = New System.Windows.Forms.TextBox()
        Me.txt_lfecCut4 = New System.Windows.Forms.TextBox()
        Me.txt_lfecCut3 = New System.Windows.Forms.TextBox()
        Me.txt_lfecCut6 = New System.Windows.Forms.TextBox()
        Me.txt_lfecCut5 = New System.Windows.Forms.TextBox()
        Me.txt_lfecOff4 = New System.Windows.Forms.TextBox()
        Me.txt_lfecOff3 = New System.Windows.Forms.TextBox()
        Me.txt_lfecOff2 = New System.Windows.Forms.TextBox()
        Me.txt_lfecOff1 = New System.Windows.Forms.TextBox()
        Me.txt_lfecOn4 = New System.Windows.Forms.TextBox()
        Me.txt_lfecOn3 = New System.Windows.Forms.TextBox()
        Me.txt_lfecOn2 = New System.Windows.Forms.TextBox()
        Me.txt_lfecOn1 = New System.Windows.Forms.TextBox()
        Me.txt_DevMfrDate = New System.Windows.Forms.TextBox()
        Me.txt_DevModelString = New System.Windows.Forms.TextBox()
        Me.txt_DevTagString = New System.Windows.Forms.TextBox()
        Me.txt_adjCfm1 = New System.Windows.Forms.TextBox()
        Me.txt_adjCfm0 = New System.Windows.Forms.TextBox()
        Me.txt_AO1Filter = New System.Windows.Forms.TextBox()
        Me.txt_CfmFilter = New System.Windows.Forms.TextBox()
        Me.txt_CfmCal0Ch1_2HighCfm = New System.Windows.Forms.TextBox()
        Me.txt_CfmCal0Ch1_2HighHz = New System.Windows.Forms.TextBox()
        Me.txt_CfmCal0Ch1_2LowCfm = New System.Windows.Forms.TextBox()
        Me.txt_CfmCal0Ch1_2LowHz = New System.Windows.Forms.TextBox()
        Me.txt_CfmCal1Ch3_4HighCfm = New System.Windows.Forms.TextBox()
        Me.txt_CfmCal1Ch3_4HighHz = New System.Windows.Forms.TextBox()
        Me.txt_CfmCal1Ch3_4LowCfm = New System.Windows.Forms.TextBox()
        Me.txt_CfmCal1Ch3_4LowHz = New System.Windows.Forms.TextBox()
        Me.txt_AoScale1Cal2y = New System.Windows.Forms.TextBox()
        Me.txt_AoScale1Cal2x = New System.Windows.Forms.TextBox()
        Me.txt_AoScale1Cal1y = New System.Windows.Forms.TextBox()
        Me.txt_AoScale1Cal1x = New System.Windows.Forms.TextBox()
        Me.txt_AoScale1FullScaleOutput = New System.Windows.Forms.TextBox()
        Me.txt_AoScale1 = New System.Windows.Forms.TextBox()
        Me.txt_AoScale1MaxOutput = New System.Windows.Forms.TextBox()
        Me.txt_AoScale1MinOutput = New System.Windows.Forms.TextBox()
        Me.txt_AoCfg1UserSetting = New System.Windows.Forms.TextBox()
        Me.txt_BACnetDeviceObjectDescription = New System.Windows.Forms.TextBox()
        Me.txt_BACnetDeviceObjectName = New System.Windows.Forms.TextBox()
        Me.txt_MinFreq3_4 = New System.Windows.Forms.TextBox()
        Me.txt_MinFreq1_2 = New System.Windows.Forms.TextBox()
        Me.txt_Hi_LoCutoffRatio3_4 = New System.Windows.Forms.TextBox()
        Me.txt_Hi_LoCutoffRatio1_2 = New System.Windows.Forms.TextBox()
        Me.cmbo_actCh = New System.Windows.Forms.ComboBox()
        Me.cmbo_BACnetSpeed = New System.Windows.Forms.ComboBox()
        Me.cmbo_AoCfg1 = New System.Windows.Forms.ComboBox()
        Me.cmbo_AoCfg1Mode = New System.Windows.Forms.ComboBox()
        Me.cmbo_CfmCal0 = New System.Windows.Forms.ComboBox()
        Me.cmbo_CfmCal1 = New System.Windows.Forms.ComboBox()
        Me.txt_maxCfmSystem = New System.Windows.Forms.TextBox()
        Me.txt_maxCfmLocal = New System.Windows.Forms.TextBox()
        Me.cmbo_AoCfg1Units = New System.Windows.Forms.ComboBox()
        Me.txtAimTotalizerMode1 = New System.Windows.Forms.TextBox()
        Me.txtAimSum1 = New System.Windows.Forms.TextBox()
        Me.txtAimSum2 = New System.Windows.Forms.TextBox()
        Me.txtAimTotalizerMode2 = New System.Windows.Forms.TextBox()
        Me.cmboAimTotalizerMode = New System.Windows.Forms.ComboBox()
        Me.txtAimEsn = New System.Windows.Forms.TextBox()
        Me.txtAimCpuType = New System.Windows.Forms.TextBox()
        Me.txtAimAccunetId = New System.Windows.Forms.TextBox()
        Me.txtAimCpuId = New System.Windows.Forms.TextBox()
        Me.txtAimFlDirty = New System.Windows.Forms.TextBox()
        Me.txtAimHostEsn = New System.Windows.Forms.TextBox()
        Me.txtAimVersion = New System.Windows.Forms.TextBox()
        Me.txtAimName = New System.Windows.Forms.TextBox()
        Me.txtAimProbeV2 = New System.Windows.Forms.TextBox()
        Me.txtAimProbeV1 = New System.Windows.Forms.TextBox()
        Me.txtAimProbeV3 = New System.Windows.Forms.TextBox()
        Me.txt_FlashCount = New System.Windows.Forms.TextBox()
        Me.txt_BACnetDeviceId = New System.Windows.Forms.TextBox()
        Me.txt_ElecSerialNumber = New System.Windows.Forms.TextBox()
        Me.txt_DuctArea = New System.Windows.Forms.TextBox()
        Me.txt_FtunefAtFilterMax = New System.Windows.Forms.TextBox()
        Me.txt_FtuneFilterMax = New System.Windows.Forms.TextBox()
        Me.txt_macAddress = New System.Windows.Forms.TextBox()
        Me.txt_maxCfm3_4 = New System.Windows.Forms.TextBox()
        Me.txt_maxCfm1_2 = New System.Windows.Forms.TextBox()
        Me.btnGetAll = New System.Windows.Forms.Button()
        Me.btn_Write_filtc = New System.Windows.Forms.Button()
        Me.btn_Write_flUnits = New System.Windows.Forms.Button()
        Me.btn_Write_mfrDate = New System.Windows.Forms.Button()
        Me.btn_Write_modelString = New System.Windows.Forms.Button()
        Me.btn_Write_ftune = New System.Windows.Forms.Button()
        Me.btn_Write_tagString = New System.Windows.Forms.Button()
        Me.btn_Write_lfecOff = New System.Windows.Forms.Button()
        Me.btn_Write_lfecOn = New System.Windows.Forms.Button()
        Me.btn_Write_flshCnt = New System.Windows.Forms.Button()
        Me.btn_Write_fCut = New System.Windows.Forms.Button()
        Me.btn_Write_maxCfm = New System.Windows.Forms.Button()
        Me.btn_Write_macAddr = New System.Windows.Forms.Button()
        Me.btn_Write_fArea = New System.Windows.Forms.Button()
        Me.btn_Write_eSn = New System.Windows.Forms.Button()
        Me.btn_Write_cfmCal_1 = New System.Windows.Forms.Button()
        Me.btn_Write_cfmCal_0 = New System.Windows.Forms.Button()
        Me.btn_Write_actCh = New System.Windows.Forms.Button()
        Me.btn_Write_BacDevId = New System.Windows.Forms.Button()
        Me.btn_Write_bacBaud = New System.Windows.Forms.Button()
        Me.btn_Write_adjCfm = New System.Windows.Forms.Button()
        Me.btn_Write_aoScale = New System.Windows.Forms.Button()
        Me.btn_Write_aoCfg = New System.Windows.Forms.Button()
        Me.btnClearAll = New System.Windows.Forms.Button()
        Me.cmbo_flUnitsBacnet = New System.Windows.Forms.ComboBox()
        Me.cmbo_flUnitsDisplay = New System.Windows.Forms.ComboBox()
        Me.btn_Write_lfecCut = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FILEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabValveCommands = New System.Windows.Forms.TabPage()
        Me.tabAimCommands = New System.Windows.Forms.TabPage()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.txtAimNodeMap4 = New System.Windows.Forms.TextBox()
        Me.txtAimNodeMap3 = New System.Windows.Forms.TextBox()
        Me.txtAimNodeMap2 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnAimSum = New System.Windows.Forms.Button()
        Me.btnAimTotalizer = New System.Windows.Forms.Button()
        Me.btnAimNodeMap = New System.Windows.Forms.Button()
        Me.btnAimVarOut = New System.Windows.Forms.Button()
        Me.btnAimAccunetId = New System.Windows.Forms.Button()
        Me.btnAimProbe = New System.Windows.Forms.Button()
        Me.btnAimName = New System.Windows.Forms.Button()
        Me.btnAimCpuType = New System.Windows.Forms.Button()
        Me.btnAimFlshCnt = New System.Windows.Forms.Button()
        Me.btnAimFlDirty = New System.Windows.Forms.Button()
        Me.btnAimCpuId = New System.Windows.Forms.Button()
        Me.btnAimHostEsn = New System.Windows.Forms.Button()
        Me.btnAimVersion = New System.Windows.Forms.Button()
        Me.btnAimEsn = New System.Windows.Forms.Button()
        Me.btnWriteAimTotalizer = New System.Windows.Forms.Button()
        Me.btnWriteAimName = New System.Windows.Forms.Button()
        Me.btnWriteAimHostEsn = New System.Windows.Forms.Button()
        Me.btnWriteAimAccunetId = New System.Windows.Forms.Button()
        Me.btnWriteAimFlshCnt = New System.Windows.Forms.Button()
        Me.btnWriteAimEsn = New System.Windows.Forms.Button()
        Me.txtAimVarOut = New System.Windows.Forms.TextBox()
        Me.txtAimFlshCnt = New System.Windows.Forms.TextBox()
        Me.txtAimNodeMap1 = New System.Windows.Forms.TextBox()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tabValveCommands.SuspendLayout()
        Me.tabAimCommands.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_actCh
        '
        Me.btn_actCh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_actCh.ForeColor = System.Drawing.Color.Green
        Me.btn_actCh.Location = New System.Drawing.Point(6, 6)
        Me.btn_actCh.Name = "btn_actCh"
        Me.btn_actCh.Size = New System.Drawing.Size(77, 23)
        Me.btn_actCh.TabIndex = 62
        Me.btn_actCh.TabStop = False
        Me.btn_actCh.Text = "actCh"
        Me.ToolTip1.SetToolTip(Me.btn_actCh, "Set number of active Mic input channels <0 - 4>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_actCh.UseVisualStyleBackColor = True
        '
        'btn_bacDevId
        '
        Me.btn_bacDevId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_bacDevId.ForeColor = System.Drawing.Color.Green
        Me.btn_bacDevId.Location = New System.Drawing.Point(6, 116)
        Me.btn_bacDevId.Name = "btn_bacDevId"
        Me.btn_bacDevId.Size = New System.Drawing.Size(77, 23)
        Me.btn_bacDevId.TabIndex = 61
        Me.btn_bacDevId.TabStop = False
        Me.btn_bacDevId.Text = "bacDevId"
        Me.ToolTip1.SetToolTip(Me.btn_bacDevId, resources.GetString("btn_bacDevId.ToolTip"))
        Me.btn_bacDevId.UseVisualStyleBackColor = True
        '
        'btn_bacBaud
        '
        Me.btn_bacBaud.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_bacBaud.ForeColor = System.Drawing.Color.Green
        Me.btn_bacBaud.Location = New System.Drawing.Point(6, 94)
        Me.btn_bacBaud.Name = "btn_bacBaud"
        Me.btn_bacBaud.Size = New System.Drawing.Size(77, 23)
        Me.btn_bacBaud.TabIndex = 60
        Me.btn_bacBaud.TabStop = False
        Me.btn_bacBaud.Text = "bacBaud"
        Me.ToolTip1.SetToolTip(Me.btn_bacBaud, resources.GetString("btn_bacBaud.ToolTip"))
        Me.btn_bacBaud.UseVisualStyleBackColor = True
        '
        'btn_adjCfm
        '
        Me.btn_adjCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_adjCfm.ForeColor = System.Drawing.Color.Green
        Me.btn_adjCfm.Location = New System.Drawing.Point(6, 28)
        Me.btn_adjCfm.Name = "btn_adjCfm"
        Me.btn_adjCfm.Size = New System.Drawing.Size(77, 23)
        Me.btn_adjCfm.TabIndex = 63
        Me.btn_adjCfm.TabStop = False
        Me.btn_adjCfm.Text = "adjCfm"
        Me.ToolTip1.SetToolTip(Me.btn_adjCfm, "Set/Report the user adjustments for each channel pair.   We allow +/- 20%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "adjustment range." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_adjCfm.UseVisualStyleBackColor = True
        '
        'btn_aoScale
        '
        Me.btn_aoScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_aoScale.ForeColor = System.Drawing.Color.Green
        Me.btn_aoScale.Location = New System.Drawing.Point(6, 72)
        Me.btn_aoScale.Name = "btn_aoScale"
        Me.btn_aoScale.Size = New System.Drawing.Size(77, 23)
        Me.btn_aoScale.TabIndex = 59
        Me.btn_aoScale.TabStop = False
        Me.btn_aoScale.Text = "aoScale"
        Me.ToolTip1.SetToolTip(Me.btn_aoScale, resources.GetString("btn_aoScale.ToolTip"))
        Me.btn_aoScale.UseVisualStyleBackColor = True
        '
        'btn_aoCfg
        '
        Me.btn_aoCfg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_aoCfg.ForeColor = System.Drawing.Color.Green
        Me.btn_aoCfg.Location = New System.Drawing.Point(6, 50)
        Me.btn_aoCfg.Name = "btn_aoCfg"
        Me.btn_aoCfg.Size = New System.Drawing.Size(77, 23)
        Me.btn_aoCfg.TabIndex = 58
        Me.btn_aoCfg.TabStop = False
        Me.btn_aoCfg.Text = "aoCfg"
        Me.ToolTip1.SetToolTip(Me.btn_aoCfg, resources.GetString("btn_aoCfg.ToolTip"))
        Me.btn_aoCfg.UseVisualStyleBackColor = True
        '
        'btn_eSn
        '
        Me.btn_eSn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_eSn.ForeColor = System.Drawing.Color.Green
        Me.btn_eSn.Location = New System.Drawing.Point(6, 182)
        Me.btn_eSn.Name = "btn_eSn"
        Me.btn_eSn.Size = New System.Drawing.Size(77, 23)
        Me.btn_eSn.TabIndex = 67
        Me.btn_eSn.TabStop = False
        Me.btn_eSn.Text = "eSn"
        Me.ToolTip1.SetToolTip(Me.btn_eSn, "Maximum of 16 chars.")
        Me.btn_eSn.UseVisualStyleBackColor = True
        '
        'btn_cfmCal_1
        '
        Me.btn_cfmCal_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cfmCal_1.ForeColor = System.Drawing.Color.Green
        Me.btn_cfmCal_1.Location = New System.Drawing.Point(6, 160)
        Me.btn_cfmCal_1.Name = "btn_cfmCal_1"
        Me.btn_cfmCal_1.Size = New System.Drawing.Size(77, 23)
        Me.btn_cfmCal_1.TabIndex = 70
        Me.btn_cfmCal_1.TabStop = False
        Me.btn_cfmCal_1.Text = "cfmCal=1"
        Me.ToolTip1.SetToolTip(Me.btn_cfmCal_1, resources.GetString("btn_cfmCal_1.ToolTip"))
        Me.btn_cfmCal_1.UseVisualStyleBackColor = True
        '
        'btn_cfmCal_0
        '
        Me.btn_cfmCal_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cfmCal_0.ForeColor = System.Drawing.Color.Green
        Me.btn_cfmCal_0.Location = New System.Drawing.Point(6, 138)
        Me.btn_cfmCal_0.Name = "btn_cfmCal_0"
        Me.btn_cfmCal_0.Size = New System.Drawing.Size(77, 23)
        Me.btn_cfmCal_0.TabIndex = 69
        Me.btn_cfmCal_0.TabStop = False
        Me.btn_cfmCal_0.Text = "cfmCal=0"
        Me.ToolTip1.SetToolTip(Me.btn_cfmCal_0, resources.GetString("btn_cfmCal_0.ToolTip"))
        Me.btn_cfmCal_0.UseVisualStyleBackColor = True
        '
        'btn_filtc
        '
        Me.btn_filtc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_filtc.ForeColor = System.Drawing.Color.Green
        Me.btn_filtc.Location = New System.Drawing.Point(6, 248)
        Me.btn_filtc.Name = "btn_filtc"
        Me.btn_filtc.Size = New System.Drawing.Size(77, 23)
        Me.btn_filtc.TabIndex = 80
        Me.btn_filtc.TabStop = False
        Me.btn_filtc.Text = "filtc"
        Me.ToolTip1.SetToolTip(Me.btn_filtc, resources.GetString("btn_filtc.ToolTip"))
        Me.btn_filtc.UseVisualStyleBackColor = True
        '
        'btn_flUnits
        '
        Me.btn_flUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_flUnits.ForeColor = System.Drawing.Color.Green
        Me.btn_flUnits.Location = New System.Drawing.Point(6, 292)
        Me.btn_flUnits.Name = "btn_flUnits"
        Me.btn_flUnits.Size = New System.Drawing.Size(77, 23)
        Me.btn_flUnits.TabIndex = 81
        Me.btn_flUnits.TabStop = False
        Me.btn_flUnits.Text = "flUnits"
        Me.ToolTip1.SetToolTip(Me.btn_flUnits, resources.GetString("btn_flUnits.ToolTip"))
        Me.btn_flUnits.UseVisualStyleBackColor = True
        '
        'btn_mfrDate
        '
        Me.btn_mfrDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_mfrDate.ForeColor = System.Drawing.Color.Green
        Me.btn_mfrDate.Location = New System.Drawing.Point(6, 446)
        Me.btn_mfrDate.Name = "btn_mfrDate"
        Me.btn_mfrDate.Size = New System.Drawing.Size(77, 23)
        Me.btn_mfrDate.TabIndex = 79
        Me.btn_mfrDate.TabStop = False
        Me.btn_mfrDate.Text = "mfrDate"
        Me.ToolTip1.SetToolTip(Me.btn_mfrDate, "Read/define Manufacture date for this device" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_mfrDate.UseVisualStyleBackColor = True
        '
        'btn_modelString
        '
        Me.btn_modelString.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_modelString.ForeColor = System.Drawing.Color.Green
        Me.btn_modelString.Location = New System.Drawing.Point(6, 468)
        Me.btn_modelString.Name = "btn_modelString"
        Me.btn_modelString.Size = New System.Drawing.Size(77, 23)
        Me.btn_modelString.TabIndex = 78
        Me.btn_modelString.TabStop = False
        Me.btn_modelString.Text = "modelString"
        Me.ToolTip1.SetToolTip(Me.btn_modelString, "Read/define model string for this device" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_modelString.UseVisualStyleBackColor = True
        '
        'btn_ftune
        '
        Me.btn_ftune.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ftune.ForeColor = System.Drawing.Color.Green
        Me.btn_ftune.Location = New System.Drawing.Point(6, 314)
        Me.btn_ftune.Name = "btn_ftune"
        Me.btn_ftune.Size = New System.Drawing.Size(77, 23)
        Me.btn_ftune.TabIndex = 82
        Me.btn_ftune.TabStop = False
        Me.btn_ftune.Text = "ftune"
        Me.ToolTip1.SetToolTip(Me.btn_ftune, resources.GetString("btn_ftune.ToolTip"))
        Me.btn_ftune.UseVisualStyleBackColor = True
        '
        'btn_tagString
        '
        Me.btn_tagString.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_tagString.ForeColor = System.Drawing.Color.Green
        Me.btn_tagString.Location = New System.Drawing.Point(6, 490)
        Me.btn_tagString.Name = "btn_tagString"
        Me.btn_tagString.Size = New System.Drawing.Size(77, 23)
        Me.btn_tagString.TabIndex = 77
        Me.btn_tagString.TabStop = False
        Me.btn_tagString.Text = "tagString"
        Me.ToolTip1.SetToolTip(Me.btn_tagString, "Read/define tag string for this device" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_tagString.UseVisualStyleBackColor = True
        '
        'btn_lfecOn
        '
        Me.btn_lfecOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_lfecOn.ForeColor = System.Drawing.Color.Green
        Me.btn_lfecOn.Location = New System.Drawing.Point(6, 402)
        Me.btn_lfecOn.Name = "btn_lfecOn"
        Me.btn_lfecOn.Size = New System.Drawing.Size(77, 23)
        Me.btn_lfecOn.TabIndex = 89
        Me.btn_lfecOn.TabStop = False
        Me.btn_lfecOn.Text = "lfecOn"
        Me.ToolTip1.SetToolTip(Me.btn_lfecOn, "Set the valid input frequency threshold for the 4 mic channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Parameters are" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<S1 Min Hz>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<S2 Min H" & _
        "z>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<S3 Min Hz>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<S4 Min Hz>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_lfecOn.UseVisualStyleBackColor = True
        '
        'btn_lfecOff
        '
        Me.btn_lfecOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_lfecOff.ForeColor = System.Drawing.Color.Green
        Me.btn_lfecOff.Location = New System.Drawing.Point(6, 380)
        Me.btn_lfecOff.Name = "btn_lfecOff"
        Me.btn_lfecOff.Size = New System.Drawing.Size(77, 23)
        Me.btn_lfecOff.TabIndex = 86
        Me.btn_lfecOff.TabStop = False
        Me.btn_lfecOff.Text = "lfecOff"
        Me.ToolTip1.SetToolTip(Me.btn_lfecOff, "Set the LFEC frequency lower threshold for the 4 mic channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Parameters are" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<S1 Min Hz>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<S2 Min H" & _
        "z>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<S3 Min Hz>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<S4 Min Hz>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_lfecOff.UseVisualStyleBackColor = True
        '
        'btn_lfecCut
        '
        Me.btn_lfecCut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_lfecCut.ForeColor = System.Drawing.Color.Green
        Me.btn_lfecCut.Location = New System.Drawing.Point(6, 358)
        Me.btn_lfecCut.Name = "btn_lfecCut"
        Me.btn_lfecCut.Size = New System.Drawing.Size(77, 23)
        Me.btn_lfecCut.TabIndex = 90
        Me.btn_lfecCut.TabStop = False
        Me.btn_lfecCut.Text = "lfecCut"
        Me.ToolTip1.SetToolTip(Me.btn_lfecCut, resources.GetString("btn_lfecCut.ToolTip"))
        Me.btn_lfecCut.UseVisualStyleBackColor = True
        '
        'btn_flshCnt
        '
        Me.btn_flshCnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_flshCnt.ForeColor = System.Drawing.Color.Green
        Me.btn_flshCnt.Location = New System.Drawing.Point(6, 270)
        Me.btn_flshCnt.Name = "btn_flshCnt"
        Me.btn_flshCnt.Size = New System.Drawing.Size(77, 23)
        Me.btn_flshCnt.TabIndex = 76
        Me.btn_flshCnt.TabStop = False
        Me.btn_flshCnt.Text = "flshCnt"
        Me.ToolTip1.SetToolTip(Me.btn_flshCnt, "Set the total number of flash writes written")
        Me.btn_flshCnt.UseVisualStyleBackColor = True
        '
        'btn_fCut
        '
        Me.btn_fCut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_fCut.ForeColor = System.Drawing.Color.Green
        Me.btn_fCut.Location = New System.Drawing.Point(6, 226)
        Me.btn_fCut.Name = "btn_fCut"
        Me.btn_fCut.Size = New System.Drawing.Size(77, 23)
        Me.btn_fCut.TabIndex = 87
        Me.btn_fCut.TabStop = False
        Me.btn_fCut.Text = "fCut"
        Me.ToolTip1.SetToolTip(Me.btn_fCut, "Set hi/lo cutoff ratio for 1st,2nd channel pairs." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This command takes two float arguments whic" & _
        "h define the cutoff ratios" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the 1/2 and 3/4 mic input pairs." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_fCut.UseVisualStyleBackColor = True
        '
        'btn_MaxCfm
        '
        Me.btn_MaxCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_MaxCfm.ForeColor = System.Drawing.Color.Green
        Me.btn_MaxCfm.Location = New System.Drawing.Point(6, 424)
        Me.btn_MaxCfm.Name = "btn_MaxCfm"
        Me.btn_MaxCfm.Size = New System.Drawing.Size(77, 23)
        Me.btn_MaxCfm.TabIndex = 88
        Me.btn_MaxCfm.TabStop = False
        Me.btn_MaxCfm.Text = "maxCfm"
        Me.ToolTip1.SetToolTip(Me.btn_MaxCfm, "Set full scale flow (CFM) for each mic input pair." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<max1>    - Maximum flow values for t" & _
        "he 1/2 pairs." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<max2>    - Maximum flow values for the 3/4 pairs." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_MaxCfm.UseVisualStyleBackColor = True
        '
        'btn_macAddr
        '
        Me.btn_macAddr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_macAddr.ForeColor = System.Drawing.Color.Green
        Me.btn_macAddr.Location = New System.Drawing.Point(6, 336)
        Me.btn_macAddr.Name = "btn_macAddr"
        Me.btn_macAddr.Size = New System.Drawing.Size(77, 23)
        Me.btn_macAddr.TabIndex = 83
        Me.btn_macAddr.TabStop = False
        Me.btn_macAddr.Text = "macAddr"
        Me.ToolTip1.SetToolTip(Me.btn_macAddr, "Set Mac Address over Insight." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_macAddr.UseVisualStyleBackColor = True
        '
        'btn_fArea
        '
        Me.btn_fArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_fArea.ForeColor = System.Drawing.Color.Green
        Me.btn_fArea.Location = New System.Drawing.Point(6, 204)
        Me.btn_fArea.Name = "btn_fArea"
        Me.btn_fArea.Size = New System.Drawing.Size(77, 23)
        Me.btn_fArea.TabIndex = 84
        Me.btn_fArea.TabStop = False
        Me.btn_fArea.Text = "fArea"
        Me.ToolTip1.SetToolTip(Me.btn_fArea, "Set Duct Area in prevailing engineering units" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_fArea.UseVisualStyleBackColor = True
        '
        'txt_lfecCut1
        '
        Me.txt_lfecCut1.Location = New System.Drawing.Point(126, 360)
        Me.txt_lfecCut1.Name = "txt_lfecCut1"
        Me.txt_lfecCut1.Size = New System.Drawing.Size(125, 20)
        Me.txt_lfecCut1.TabIndex = 92
        Me.ToolTip1.SetToolTip(Me.txt_lfecCut1, "Sensor 1 OFF")
        '
        'txt_lfecCut2
        '
        Me.txt_lfecCut2.Location = New System.Drawing.Point(257, 360)
        Me.txt_lfecCut2.Name = "txt_lfecCut2"
        Me.txt_lfecCut2.Size = New System.Drawing.Size(125, 20)
        Me.txt_lfecCut2.TabIndex = 93
        Me.ToolTip1.SetToolTip(Me.txt_lfecCut2, "Sensor 1 ON")
        '
        'txt_lfecCut4
        '
        Me.txt_lfecCut4.Location = New System.Drawing.Point(519, 360)
        Me.txt_lfecCut4.Name = "txt_lfecCut4"
        Me.txt_lfecCut4.Size = New System.Drawing.Size(125, 20)
        Me.txt_lfecCut4.TabIndex = 95
        Me.ToolTip1.SetToolTip(Me.txt_lfecCut4, "Sensor 3 ON")
        '
        'txt_lfecCut3
        '
        Me.txt_lfecCut3.Location = New System.Drawing.Point(388, 360)
        Me.txt_lfecCut3.Name = "txt_lfecCut3"
        Me.txt_lfecCut3.Size = New System.Drawing.Size(125, 20)
        Me.txt_lfecCut3.TabIndex = 94
        Me.ToolTip1.SetToolTip(Me.txt_lfecCut3, "Sensor 2 OFF")
        '
        'txt_lfecCut6
        '
        Me.txt_lfecCut6.Location = New System.Drawing.Point(781, 360)
        Me.txt_lfecCut6.Name = "txt_lfecCut6"
        Me.txt_lfecCut6.Size = New System.Drawing.Size(125, 20)
        Me.txt_lfecCut6.TabIndex = 97
        Me.ToolTip1.SetToolTip(Me.txt_lfecCut6, "Valve Position To Disable LFEC")
        '
        'txt_lfecCut5
        '
        Me.txt_lfecCut5.Location = New System.Drawing.Point(650, 360)
        Me.txt_lfecCut5.Name = "txt_lfecCut5"
        Me.txt_lfecCut5.Size = New System.Drawing.Size(125, 20)
        Me.txt_lfecCut5.TabIndex = 96
        Me.ToolTip1.SetToolTip(Me.txt_lfecCut5, "Hz To Disable LFEC")
        '
        'txt_lfecOff4
        '
        Me.txt_lfecOff4.Location = New System.Drawing.Point(519, 382)
        Me.txt_lfecOff4.Name = "txt_lfecOff4"
        Me.txt_lfecOff4.Size = New System.Drawing.Size(125, 20)
        Me.txt_lfecOff4.TabIndex = 145
        Me.ToolTip1.SetToolTip(Me.txt_lfecOff4, "Sensor 3 ON")
        '
        'txt_lfecOff3
        '
        Me.txt_lfecOff3.Location = New System.Drawing.Point(388, 382)
        Me.txt_lfecOff3.Name = "txt_lfecOff3"
        Me.txt_lfecOff3.Size = New System.Drawing.Size(125, 20)
        Me.txt_lfecOff3.TabIndex = 144
        Me.ToolTip1.SetToolTip(Me.txt_lfecOff3, "Sensor 2 OFF")
        '
        'txt_lfecOff2
        '
        Me.txt_lfecOff2.Location = New System.Drawing.Point(257, 382)
        Me.txt_lfecOff2.Name = "txt_lfecOff2"
        Me.txt_lfecOff2.Size = New System.Drawing.Size(125, 20)
        Me.txt_lfecOff2.TabIndex = 143
        Me.ToolTip1.SetToolTip(Me.txt_lfecOff2, "Sensor 1 ON")
        '
        'txt_lfecOff1
        '
        Me.txt_lfecOff1.Location = New System.Drawing.Point(126, 382)
        Me.txt_lfecOff1.Name = "txt_lfecOff1"
        Me.txt_lfecOff1.Size = New System.Drawing.Size(125, 20)
        Me.txt_lfecOff1.TabIndex = 142
        Me.ToolTip1.SetToolTip(Me.txt_lfecOff1, "Sensor 1 OFF")
        '
        'txt_lfecOn4
        '
        Me.txt_lfecOn4.Location = New System.Drawing.Point(519, 404)
        Me.txt_lfecOn4.Name = "txt_lfecOn4"
        Me.txt_lfecOn4.Size = New System.Drawing.Size(125, 20)
        Me.txt_lfecOn4.TabIndex = 149
        Me.ToolTip1.SetToolTip(Me.txt_lfecOn4, "Sensor 3 ON")
        '
        'txt_lfecOn3
        '
        Me.txt_lfecOn3.Location = New System.Drawing.Point(388, 404)
        Me.txt_lfecOn3.Name = "txt_lfecOn3"
        Me.txt_lfecOn3.Size = New System.Drawing.Size(125, 20)
        Me.txt_lfecOn3.TabIndex = 148
        Me.ToolTip1.SetToolTip(Me.txt_lfecOn3, "Sensor 2 OFF")
        '
        'txt_lfecOn2
        '
        Me.txt_lfecOn2.Location = New System.Drawing.Point(257, 404)
        Me.txt_lfecOn2.Name = "txt_lfecOn2"
        Me.txt_lfecOn2.Size = New System.Drawing.Size(125, 20)
        Me.txt_lfecOn2.TabIndex = 147
        Me.ToolTip1.SetToolTip(Me.txt_lfecOn2, "Sensor 1 ON")
        '
        'txt_lfecOn1
        '
        Me.txt_lfecOn1.Location = New System.Drawing.Point(126, 404)
        Me.txt_lfecOn1.Name = "txt_lfecOn1"
        Me.txt_lfecOn1.Size = New System.Drawing.Size(125, 20)
        Me.txt_lfecOn1.TabIndex = 146
        Me.ToolTip1.SetToolTip(Me.txt_lfecOn1, "Sensor 1 OFF")
        '
        'txt_DevMfrDate
        '
        Me.txt_DevMfrDate.Location = New System.Drawing.Point(126, 448)
        Me.txt_DevMfrDate.Name = "txt_DevMfrDate"
        Me.txt_DevMfrDate.Size = New System.Drawing.Size(125, 20)
        Me.txt_DevMfrDate.TabIndex = 152
        Me.ToolTip1.SetToolTip(Me.txt_DevMfrDate, "Hz To Disable LFEC")
        '
        'txt_DevModelString
        '
        Me.txt_DevModelString.Location = New System.Drawing.Point(126, 470)
        Me.txt_DevModelString.Name = "txt_DevModelString"
        Me.txt_DevModelString.Size = New System.Drawing.Size(125, 20)
        Me.txt_DevModelString.TabIndex = 153
        Me.ToolTip1.SetToolTip(Me.txt_DevModelString, "Hz To Disable LFEC")
        '
        'txt_DevTagString
        '
        Me.txt_DevTagString.Location = New System.Drawing.Point(126, 492)
        Me.txt_DevTagString.Name = "txt_DevTagString"
        Me.txt_DevTagString.Size = New System.Drawing.Size(125, 20)
        Me.txt_DevTagString.TabIndex = 162
        Me.ToolTip1.SetToolTip(Me.txt_DevTagString, "Hz To Disable LFEC")
        '
        'txt_adjCfm1
        '
        Me.txt_adjCfm1.Location = New System.Drawing.Point(257, 30)
        Me.txt_adjCfm1.Name = "txt_adjCfm1"
        Me.txt_adjCfm1.Size = New System.Drawing.Size(125, 20)
        Me.txt_adjCfm1.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.txt_adjCfm1, "Set/Report the user adjustments for channel pair 3/4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "We allow +/" & _
        "- 20% adjustment range." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0-20% (value=<.20)")
        '
        'txt_adjCfm0
        '
        Me.txt_adjCfm0.Location = New System.Drawing.Point(126, 30)
        Me.txt_adjCfm0.Name = "txt_adjCfm0"
        Me.txt_adjCfm0.Size = New System.Drawing.Size(125, 20)
        Me.txt_adjCfm0.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.txt_adjCfm0, "Set/Report the user adjustments for channel pair 1/2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "We allow +" & _
        "/- 20% adjustment range." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0-20% (value=<.20)")
        '
        'txt_AO1Filter
        '
        Me.txt_AO1Filter.Location = New System.Drawing.Point(257, 250)
        Me.txt_AO1Filter.Name = "txt_AO1Filter"
        Me.txt_AO1Filter.Size = New System.Drawing.Size(125, 20)
        Me.txt_AO1Filter.TabIndex = 37
        Me.ToolTip1.SetToolTip(Me.txt_AO1Filter, "0-100% (value=<1)")
        '
        'txt_CfmFilter
        '
        Me.txt_CfmFilter.Location = New System.Drawing.Point(126, 250)
        Me.txt_CfmFilter.Name = "txt_CfmFilter"
        Me.txt_CfmFilter.Size = New System.Drawing.Size(125, 20)
        Me.txt_CfmFilter.TabIndex = 36
        Me.ToolTip1.SetToolTip(Me.txt_CfmFilter, "0-100% (value=<1)")
        '
        'txt_CfmCal0Ch1_2HighCfm
        '
        Me.txt_CfmCal0Ch1_2HighCfm.Location = New System.Drawing.Point(650, 140)
        Me.txt_CfmCal0Ch1_2HighCfm.Name = "txt_CfmCal0Ch1_2HighCfm"
        Me.txt_CfmCal0Ch1_2HighCfm.Size = New System.Drawing.Size(125, 20)
        Me.txt_CfmCal0Ch1_2HighCfm.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.txt_CfmCal0Ch1_2HighCfm, "<hi CFM>")
        '
        'txt_CfmCal0Ch1_2HighHz
        '
        Me.txt_CfmCal0Ch1_2HighHz.Location = New System.Drawing.Point(519, 140)
        Me.txt_CfmCal0Ch1_2HighHz.Name = "txt_CfmCal0Ch1_2HighHz"
        Me.txt_CfmCal0Ch1_2HighHz.Size = New System.Drawing.Size(125, 20)
        Me.txt_CfmCal0Ch1_2HighHz.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.txt_CfmCal0Ch1_2HighHz, "<hi Hz>")
        '
        'txt_CfmCal0Ch1_2LowCfm
        '
        Me.txt_CfmCal0Ch1_2LowCfm.Location = New System.Drawing.Point(388, 140)
        Me.txt_CfmCal0Ch1_2LowCfm.Name = "txt_CfmCal0Ch1_2LowCfm"
        Me.txt_CfmCal0Ch1_2LowCfm.Size = New System.Drawing.Size(125, 20)
        Me.txt_CfmCal0Ch1_2LowCfm.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.txt_CfmCal0Ch1_2LowCfm, "<lo CFM>")
        '
        'txt_CfmCal0Ch1_2LowHz
        '
        Me.txt_CfmCal0Ch1_2LowHz.Location = New System.Drawing.Point(257, 140)
        Me.txt_CfmCal0Ch1_2LowHz.Name = "txt_CfmCal0Ch1_2LowHz"
        Me.txt_CfmCal0Ch1_2LowHz.Size = New System.Drawing.Size(125, 20)
        Me.txt_CfmCal0Ch1_2LowHz.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.txt_CfmCal0Ch1_2LowHz, "<lo Hz>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'txt_CfmCal1Ch3_4HighCfm
        '
        Me.txt_CfmCal1Ch3_4HighCfm.Location = New System.Drawing.Point(650, 162)
        Me.txt_CfmCal1Ch3_4HighCfm.Name = "txt_CfmCal1Ch3_4HighCfm"
        Me.txt_CfmCal1Ch3_4HighCfm.Size = New System.Drawing.Size(125, 20)
        Me.txt_CfmCal1Ch3_4HighCfm.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.txt_CfmCal1Ch3_4HighCfm, "<hi CFM>")
        '
        'txt_CfmCal1Ch3_4HighHz
        '
        Me.txt_CfmCal1Ch3_4HighHz.Location = New System.Drawing.Point(519, 162)
        Me.txt_CfmCal1Ch3_4HighHz.Name = "txt_CfmCal1Ch3_4HighHz"
        Me.txt_CfmCal1Ch3_4HighHz.Size = New System.Drawing.Size(125, 20)
        Me.txt_CfmCal1Ch3_4HighHz.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.txt_CfmCal1Ch3_4HighHz, "<hi Hz>")
        '
        'txt_CfmCal1Ch3_4LowCfm
        '
        Me.txt_CfmCal1Ch3_4LowCfm.Location = New System.Drawing.Point(388, 162)
        Me.txt_CfmCal1Ch3_4LowCfm.Name = "txt_CfmCal1Ch3_4LowCfm"
        Me.txt_CfmCal1Ch3_4LowCfm.Size = New System.Drawing.Size(125, 20)
        Me.txt_CfmCal1Ch3_4LowCfm.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.txt_CfmCal1Ch3_4LowCfm, "<lo CFM>")
        '
        'txt_CfmCal1Ch3_4LowHz
        '
        Me.txt_CfmCal1Ch3_4LowHz.Location = New System.Drawing.Point(257, 162)
        Me.txt_CfmCal1Ch3_4LowHz.Name = "txt_CfmCal1Ch3_4LowHz"
        Me.txt_CfmCal1Ch3_4LowHz.Size = New System.Drawing.Size(125, 20)
        Me.txt_CfmCal1Ch3_4LowHz.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.txt_CfmCal1Ch3_4LowHz, "<lo Hz>")
        '
        'txt_AoScale1Cal2y
        '
        Me.txt_AoScale1Cal2y.Location = New System.Drawing.Point(781, 74)
        Me.txt_AoScale1Cal2y.Name = "txt_AoScale1Cal2y"
        Me.txt_AoScale1Cal2y.Size = New System.Drawing.Size(125, 20)
        Me.txt_AoScale1Cal2y.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.txt_AoScale1Cal2y, "<cal2 Bits>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'txt_AoScale1Cal2x
        '
        Me.txt_AoScale1Cal2x.Location = New System.Drawing.Point(650, 74)
        Me.txt_AoScale1Cal2x.Name = "txt_AoScale1Cal2x"
        Me.txt_AoScale1Cal2x.Size = New System.Drawing.Size(125, 20)
        Me.txt_AoScale1Cal2x.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.txt_AoScale1Cal2x, "<cal2 bits>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'txt_AoScale1Cal1y
        '
        Me.txt_AoScale1Cal1y.Location = New System.Drawing.Point(519, 74)
        Me.txt_AoScale1Cal1y.Name = "txt_AoScale1Cal1y"
        Me.txt_AoScale1Cal1y.Size = New System.Drawing.Size(125, 20)
        Me.txt_AoScale1Cal1y.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.txt_AoScale1Cal1y, "<cal1 Bits>  - This is a correction from bits -> bits for internal offset compenst" & _
        "ation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'txt_AoScale1Cal1x
        '
        Me.txt_AoScale1Cal1x.Location = New System.Drawing.Point(388, 74)
        Me.txt_AoScale1Cal1x.Name = "txt_AoScale1Cal1x"
        Me.txt_AoScale1Cal1x.Size = New System.Drawing.Size(125, 20)
        Me.txt_AoScale1Cal1x.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.txt_AoScale1Cal1x, "<cal1 Bits>" & Global.Microsoft.VisualBasic.ChrW(9) & "- These 4 values define the secondary correction curve" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'txt_AoScale1FullScaleOutput
        '
        Me.txt_AoScale1FullScaleOutput.Location = New System.Drawing.Point(257, 74)
        Me.txt_AoScale1FullScaleOutput.Name = "txt_AoScale1FullScaleOutput"
        Me.txt_AoScale1FullScaleOutput.Size = New System.Drawing.Size(125, 20)
        Me.txt_AoScale1FullScaleOutput.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.txt_AoScale1FullScaleOutput, "<fullScaleOut>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "specified in Eng Units (eg CFM, %, degC, etc)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'txt_AoScale1
        '
        Me.txt_AoScale1.Location = New System.Drawing.Point(126, 74)
        Me.txt_AoScale1.Name = "txt_AoScale1"
        Me.txt_AoScale1.Size = New System.Drawing.Size(125, 20)
        Me.txt_AoScale1.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.txt_AoScale1, "<ch> = 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'txt_AoScale1MaxOutput
        '
        Me.txt_AoScale1MaxOutput.Location = New System.Drawing.Point(1043, 74)
        Me.txt_AoScale1MaxOutput.Name = "txt_AoScale1MaxOutput"
        Me.txt_AoScale1MaxOutput.Size = New System.Drawing.Size(125, 20)
        Me.txt_AoScale1MaxOutput.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.txt_AoScale1MaxOutput, "<max> - Maximum allowed output level in bits")
        '
        'txt_AoScale1MinOutput
        '
        Me.txt_AoScale1MinOutput.Location = New System.Drawing.Point(912, 74)
        Me.txt_AoScale1MinOutput.Name = "txt_AoScale1MinOutput"
        Me.txt_AoScale1MinOutput.Size = New System.Drawing.Size(125, 20)
        Me.txt_AoScale1MinOutput.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.txt_AoScale1MinOutput, "<min> - Minimum allowed output level in bits" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'txt_AoCfg1UserSetting
        '
        Me.txt_AoCfg1UserSetting.Location = New System.Drawing.Point(519, 52)
        Me.txt_AoCfg1UserSetting.Name = "txt_AoCfg1UserSetting"
        Me.txt_AoCfg1UserSetting.Size = New System.Drawing.Size(125, 20)
        Me.txt_AoCfg1UserSetting.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.txt_AoCfg1UserSetting, "<OFF value>   = When channel data source == OFF this value is output continuously" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'txt_BACnetDeviceObjectDescription
        '
        Me.txt_BACnetDeviceObjectDescription.Location = New System.Drawing.Point(388, 96)
        Me.txt_BACnetDeviceObjectDescription.Name = "txt_BACnetDeviceObjectDescription"
        Me.txt_BACnetDeviceObjectDescription.Size = New System.Drawing.Size(125, 20)
        Me.txt_BACnetDeviceObjectDescription.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.txt_BACnetDeviceObjectDescription, "<arg 3> - Device Object Descr. (64 chars max)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'txt_BACnetDeviceObjectName
        '
        Me.txt_BACnetDeviceObjectName.Location = New System.Drawing.Point(257, 96)
        Me.txt_BACnetDeviceObjectName.Name = "txt_BACnetDeviceObjectName"
        Me.txt_BACnetDeviceObjectName.Size = New System.Drawing.Size(125, 20)
        Me.txt_BACnetDeviceObjectName.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.txt_BACnetDeviceObjectName, "<arg 2> - Device Object Name (64 chars max)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'txt_MinFreq3_4
        '
        Me.txt_MinFreq3_4.Location = New System.Drawing.Point(519, 228)
        Me.txt_MinFreq3_4.Name = "txt_MinFreq3_4"
        Me.txt_MinFreq3_4.Size = New System.Drawing.Size(125, 20)
        Me.txt_MinFreq3_4.TabIndex = 35
        Me.ToolTip1.SetToolTip(Me.txt_MinFreq3_4, "Set hi/lo cutoff ratio for 1st,2nd channel pairs.")
        '
        'txt_MinFreq1_2
        '
        Me.txt_MinFreq1_2.Location = New System.Drawing.Point(388, 228)
        Me.txt_MinFreq1_2.Name = "txt_MinFreq1_2"
        Me.txt_MinFreq1_2.Size = New System.Drawing.Size(125, 20)
        Me.txt_MinFreq1_2.TabIndex = 34
        Me.ToolTip1.SetToolTip(Me.txt_MinFreq1_2, "Set hi/lo cutoff ratio for 1st,2nd channel pairs.")
        '
        'txt_Hi_LoCutoffRatio3_4
        '
        Me.txt_Hi_LoCutoffRatio3_4.Location = New System.Drawing.Point(257, 228)
        Me.txt_Hi_LoCutoffRatio3_4.Name = "txt_Hi_LoCutoffRatio3_4"
        Me.txt_Hi_LoCutoffRatio3_4.Size = New System.Drawing.Size(125, 20)
        Me.txt_Hi_LoCutoffRatio3_4.TabIndex = 33
        Me.ToolTip1.SetToolTip(Me.txt_Hi_LoCutoffRatio3_4, "Set hi/lo cutoff ratio for 1st,2nd channel pairs.")
        '
        'txt_Hi_LoCutoffRatio1_2
        '
        Me.txt_Hi_LoCutoffRatio1_2.Location = New System.Drawing.Point(126, 228)
        Me.txt_Hi_LoCutoffRatio1_2.Name = "txt_Hi_LoCutoffRatio1_2"
        Me.txt_Hi_LoCutoffRatio1_2.Size = New System.Drawing.Size(125, 20)
        Me.txt_Hi_LoCutoffRatio1_2.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.txt_Hi_LoCutoffRatio1_2, "Set hi/lo cutoff ratio for 1st,2nd channel pairs.")
        '
        'cmbo_actCh
        '
        Me.cmbo_actCh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbo_actCh.FormattingEnabled = True
        Me.cmbo_actCh.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.cmbo_actCh.Location = New System.Drawing.Point(126, 8)
        Me.cmbo_actCh.Name = "cmbo_actCh"
        Me.cmbo_actCh.Size = New System.Drawing.Size(125, 21)
        Me.cmbo_actCh.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.cmbo_actCh, "Number of active Mic input channels <0 - 4>")
        '
        'cmbo_BACnetSpeed
        '
        Me.cmbo_BACnetSpeed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbo_BACnetSpeed.FormattingEnabled = True
        Me.cmbo_BACnetSpeed.Items.AddRange(New Object() {"0", "9600", "19200", "38400", "76800", "115200"})
        Me.cmbo_BACnetSpeed.Location = New System.Drawing.Point(126, 96)
        Me.cmbo_BACnetSpeed.Name = "cmbo_BACnetSpeed"
        Me.cmbo_BACnetSpeed.Size = New System.Drawing.Size(125, 21)
        Me.cmbo_BACnetSpeed.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.cmbo_BACnetSpeed, "<arg 1> - Baud rate for bacnet port" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Not" & _
        "e:  If baud = 0 then the bacnet port is disabled.")
        '
        'cmbo_AoCfg1
        '
        Me.cmbo_AoCfg1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbo_AoCfg1.FormattingEnabled = True
        Me.cmbo_AoCfg1.Items.AddRange(New Object() {"1"})
        Me.cmbo_AoCfg1.Location = New System.Drawing.Point(126, 52)
        Me.cmbo_AoCfg1.Name = "cmbo_AoCfg1"
        Me.cmbo_AoCfg1.Size = New System.Drawing.Size(125, 21)
        Me.cmbo_AoCfg1.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.cmbo_AoCfg1, "<ch> = 1 (which analog output to configure)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'cmbo_AoCfg1Mode
        '
        Me.cmbo_AoCfg1Mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbo_AoCfg1Mode.FormattingEnabled = True
        Me.cmbo_AoCfg1Mode.Items.AddRange(New Object() {"0", "1", "2"})
        Me.cmbo_AoCfg1Mode.Location = New System.Drawing.Point(257, 52)
        Me.cmbo_AoCfg1Mode.Name = "cmbo_AoCfg1Mode"
        Me.cmbo_AoCfg1Mode.Size = New System.Drawing.Size(125, 21)
        Me.cmbo_AoCfg1Mode.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.cmbo_AoCfg1Mode, "<mode string>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Define output mode (Output Source)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Override" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Valve Airfl" & _
        "ow Measurement" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2 = AccuNet Total Airflow Measurement" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'cmbo_CfmCal0
        '
        Me.cmbo_CfmCal0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbo_CfmCal0.FormattingEnabled = True
        Me.cmbo_CfmCal0.Items.AddRange(New Object() {"0"})
        Me.cmbo_CfmCal0.Location = New System.Drawing.Point(126, 140)
        Me.cmbo_CfmCal0.Name = "cmbo_CfmCal0"
        Me.cmbo_CfmCal0.Size = New System.Drawing.Size(125, 21)
        Me.cmbo_CfmCal0.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.cmbo_CfmCal0, "Set calibration points for a mic input pair 1/2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'cmbo_CfmCal1
        '
        Me.cmbo_CfmCal1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbo_CfmCal1.FormattingEnabled = True
        Me.cmbo_CfmCal1.Items.AddRange(New Object() {"1"})
        Me.cmbo_CfmCal1.Location = New System.Drawing.Point(126, 162)
        Me.cmbo_CfmCal1.Name = "cmbo_CfmCal1"
        Me.cmbo_CfmCal1.Size = New System.Drawing.Size(125, 21)
        Me.cmbo_CfmCal1.TabIndex = 164
        Me.ToolTip1.SetToolTip(Me.cmbo_CfmCal1, "Set calibration points for a mic input pair 3/4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'txt_maxCfmSystem
        '
        Me.txt_maxCfmSystem.Location = New System.Drawing.Point(519, 426)
        Me.txt_maxCfmSystem.Name = "txt_maxCfmSystem"
        Me.txt_maxCfmSystem.Size = New System.Drawing.Size(125, 20)
        Me.txt_maxCfmSystem.TabIndex = 170
        Me.ToolTip1.SetToolTip(Me.txt_maxCfmSystem, "Sensor 3 ON")
        '
        'txt_maxCfmLocal
        '
        Me.txt_maxCfmLocal.Location = New System.Drawing.Point(388, 426)
        Me.txt_maxCfmLocal.Name = "txt_maxCfmLocal"
        Me.txt_maxCfmLocal.Size = New System.Drawing.Size(125, 20)
        Me.txt_maxCfmLocal.TabIndex = 169
        Me.ToolTip1.SetToolTip(Me.txt_maxCfmLocal, "Sensor 2 OFF")
        '
        'cmbo_AoCfg1Units
        '
        Me.cmbo_AoCfg1Units.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbo_AoCfg1Units.FormattingEnabled = True
        Me.cmbo_AoCfg1Units.Items.AddRange(New Object() {"I4to20", "I0to20", "I0to24", "V0to5", "V1to5", "V0to10", "V2to10", "V0to6", "V0to12", "V0to40", "V0to44", "Raw12", "Raw10", "Unknown"})
        Me.cmbo_AoCfg1Units.Location = New System.Drawing.Point(388, 52)
        Me.cmbo_AoCfg1Units.Name = "cmbo_AoCfg1Units"
        Me.cmbo_AoCfg1Units.Size = New System.Drawing.Size(125, 21)
        Me.cmbo_AoCfg1Units.TabIndex = 171
        Me.ToolTip1.SetToolTip(Me.cmbo_AoCfg1Units, "<units string>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Define output units (current/voltage and range)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I4to20" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I0to20" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "V0to24" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "V0to5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "V0to10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "V0to6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "V0to12" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "V0to40" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "V0to44" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'txtAimTotalizerMode1
        '
        Me.txtAimTotalizerMode1.Location = New System.Drawing.Point(259, 244)
        Me.txtAimTotalizerMode1.Name = "txtAimTotalizerMode1"
        Me.txtAimTotalizerMode1.Size = New System.Drawing.Size(125, 20)
        Me.txtAimTotalizerMode1.TabIndex = 212
        Me.ToolTip1.SetToolTip(Me.txtAimTotalizerMode1, "Address to add to the Accunet Totalizer")
        '
        'txtAimSum1
        '
        Me.txtAimSum1.Location = New System.Drawing.Point(128, 222)
        Me.txtAimSum1.Name = "txtAimSum1"
        Me.txtAimSum1.ReadOnly = True
        Me.txtAimSum1.Size = New System.Drawing.Size(125, 20)
        Me.txtAimSum1.TabIndex = 304
        Me.ToolTip1.SetToolTip(Me.txtAimSum1, "AccuNet Total Volume")
        '
        'txtAimSum2
        '
        Me.txtAimSum2.Location = New System.Drawing.Point(259, 222)
        Me.txtAimSum2.Name = "txtAimSum2"
        Me.txtAimSum2.ReadOnly = True
        Me.txtAimSum2.Size = New System.Drawing.Size(125, 20)
        Me.txtAimSum2.TabIndex = 306
        Me.ToolTip1.SetToolTip(Me.txtAimSum2, "AccuNet Totalizer Number Of Units")
        '
        'txtAimTotalizerMode2
        '
        Me.txtAimTotalizerMode2.Location = New System.Drawing.Point(390, 244)
        Me.txtAimTotalizerMode2.Name = "txtAimTotalizerMode2"
        Me.txtAimTotalizerMode2.Size = New System.Drawing.Size(125, 20)
        Me.txtAimTotalizerMode2.TabIndex = 206
        Me.ToolTip1.SetToolTip(Me.txtAimTotalizerMode2, "Offline Default Value")
        '
        'cmboAimTotalizerMode
        '
        Me.cmboAimTotalizerMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmboAimTotalizerMode.FormattingEnabled = True
        Me.cmboAimTotalizerMode.Items.AddRange(New Object() {"add", "del"})
        Me.cmboAimTotalizerMode.Location = New System.Drawing.Point(128, 244)
        Me.cmboAimTotalizerMode.Name = "cmboAimTotalizerMode"
        Me.cmboAimTotalizerMode.Size = New System.Drawing.Size(125, 21)
        Me.cmboAimTotalizerMode.TabIndex = 275
        '
        'txtAimEsn
        '
        Me.txtAimEsn.Location = New System.Drawing.Point(128, 90)
        Me.txtAimEsn.Name = "txtAimEsn"
        Me.txtAimEsn.Size = New System.Drawing.Size(125, 20)
        Me.txtAimEsn.TabIndex = 180
        '
        'txtAimCpuType
        '
        Me.txtAimCpuType.Location = New System.Drawing.Point(128, 68)
        Me.txtAimCpuType.Name = "txtAimCpuType"
        Me.txtAimCpuType.ReadOnly = True
        Me.txtAimCpuType.Size = New System.Drawing.Size(125, 20)
        Me.txtAimCpuType.TabIndex = 185
        '
        'txtAimAccunetId
        '
        Me.txtAimAccunetId.Location = New System.Drawing.Point(128, 24)
        Me.txtAimAccunetId.Name = "txtAimAccunetId"
        Me.txtAimAccunetId.Size = New System.Drawing.Size(125, 20)
        Me.txtAimAccunetId.TabIndex = 274
        '
        'txtAimCpuId
        '
        Me.txtAimCpuId.Location = New System.Drawing.Point(128, 46)
        Me.txtAimCpuId.Name = "txtAimCpuId"
        Me.txtAimCpuId.ReadOnly = True
        Me.txtAimCpuId.Size = New System.Drawing.Size(387, 20)
        Me.txtAimCpuId.TabIndex = 174
        '
        'txtAimFlDirty
        '
        Me.txtAimFlDirty.Location = New System.Drawing.Point(128, 112)
        Me.txtAimFlDirty.Name = "txtAimFlDirty"
        Me.txtAimFlDirty.ReadOnly = True
        Me.txtAimFlDirty.Size = New System.Drawing.Size(125, 20)
        Me.txtAimFlDirty.TabIndex = 190
        '
        'txtAimHostEsn
        '
        Me.txtAimHostEsn.Location = New System.Drawing.Point(128, 156)
        Me.txtAimHostEsn.Name = "txtAimHostEsn"
        Me.txtAimHostEsn.Size = New System.Drawing.Size(125, 20)
        Me.txtAimHostEsn.TabIndex = 191
        '
        'txtAimVersion
        '
        Me.txtAimVersion.Location = New System.Drawing.Point(128, 288)
        Me.txtAimVersion.Name = "txtAimVersion"
        Me.txtAimVersion.ReadOnly = True
        Me.txtAimVersion.Size = New System.Drawing.Size(387, 20)
        Me.txtAimVersion.TabIndex = 199
        '
        'txtAimName
        '
        Me.txtAimName.Location = New System.Drawing.Point(128, 178)
        Me.txtAimName.Name = "txtAimName"
        Me.txtAimName.Size = New System.Drawing.Size(387, 20)
        Me.txtAimName.TabIndex = 201
        '
        'txtAimProbeV2
        '
        Me.txtAimProbeV2.Location = New System.Drawing.Point(259, 442)
        Me.txtAimProbeV2.Name = "txtAimProbeV2"
        Me.txtAimProbeV2.ReadOnly = True
        Me.txtAimProbeV2.Size = New System.Drawing.Size(125, 20)
        Me.txtAimProbeV2.TabIndex = 213
        Me.txtAimProbeV2.Visible = False
        '
        'txtAimProbeV1
        '
        Me.txtAimProbeV1.Location = New System.Drawing.Point(128, 442)
        Me.txtAimProbeV1.Name = "txtAimProbeV1"
        Me.txtAimProbeV1.ReadOnly = True
        Me.txtAimProbeV1.Size = New System.Drawing.Size(125, 20)
        Me.txtAimProbeV1.TabIndex = 208
        Me.txtAimProbeV1.Visible = False
        '
        'txtAimProbeV3
        '
        Me.txtAimProbeV3.Location = New System.Drawing.Point(390, 442)
        Me.txtAimProbeV3.Name = "txtAimProbeV3"
        Me.txtAimProbeV3.ReadOnly = True
        Me.txtAimProbeV3.Size = New System.Drawing.Size(125, 20)
        Me.txtAimProbeV3.TabIndex = 305
        Me.txtAimProbeV3.Visible = False
        '
        'txt_FlashCount
        '
        Me.txt_FlashCount.Location = New System.Drawing.Point(126, 272)
        Me.txt_FlashCount.Name = "txt_FlashCount"
        Me.txt_FlashCount.Size = New System.Drawing.Size(125, 20)
        Me.txt_FlashCount.TabIndex = 38
        '
        'txt_BACnetDeviceId
        '
        Me.txt_BACnetDeviceId.Location = New System.Drawing.Point(126, 118)
        Me.txt_BACnetDeviceId.Name = "txt_BACnetDeviceId"
        Me.txt_BACnetDeviceId.Size = New System.Drawing.Size(125, 20)
        Me.txt_BACnetDeviceId.TabIndex = 19
        '
        'txt_ElecSerialNumber
        '
        Me.txt_ElecSerialNumber.Location = New System.Drawing.Point(126, 184)
        Me.txt_ElecSerialNumber.Name = "txt_ElecSerialNumber"
        Me.txt_ElecSerialNumber.Size = New System.Drawing.Size(125, 20)
        Me.txt_ElecSerialNumber.TabIndex = 30
        '
        'txt_DuctArea
        '
        Me.txt_DuctArea.Location = New System.Drawing.Point(126, 206)
        Me.txt_DuctArea.Name = "txt_DuctArea"
        Me.txt_DuctArea.Size = New System.Drawing.Size(125, 20)
        Me.txt_DuctArea.TabIndex = 31
        '
        'txt_FtunefAtFilterMax
        '
        Me.txt_FtunefAtFilterMax.Location = New System.Drawing.Point(257, 316)
        Me.txt_FtunefAtFilterMax.Name = "txt_FtunefAtFilterMax"
        Me.txt_FtunefAtFilterMax.Size = New System.Drawing.Size(125, 20)
        Me.txt_FtunefAtFilterMax.TabIndex = 42
        '
        'txt_FtuneFilterMax
        '
        Me.txt_FtuneFilterMax.Location = New System.Drawing.Point(126, 316)
        Me.txt_FtuneFilterMax.Name = "txt_FtuneFilterMax"
        Me.txt_FtuneFilterMax.Size = New System.Drawing.Size(125, 20)
        Me.txt_FtuneFilterMax.TabIndex = 41
        '
        'txt_macAddress
        '
        Me.txt_macAddress.Location = New System.Drawing.Point(126, 338)
        Me.txt_macAddress.Name = "txt_macAddress"
        Me.txt_macAddress.Size = New System.Drawing.Size(125, 20)
        Me.txt_macAddress.TabIndex = 43
        '
        'txt_maxCfm3_4
        '
        Me.txt_maxCfm3_4.Location = New System.Drawing.Point(257, 426)
        Me.txt_maxCfm3_4.Name = "txt_maxCfm3_4"
        Me.txt_maxCfm3_4.Size = New System.Drawing.Size(125, 20)
        Me.txt_maxCfm3_4.TabIndex = 151
        '
        'txt_maxCfm1_2
        '
        Me.txt_maxCfm1_2.Location = New System.Drawing.Point(126, 426)
        Me.txt_maxCfm1_2.Name = "txt_maxCfm1_2"
        Me.txt_maxCfm1_2.Size = New System.Drawing.Size(125, 20)
        Me.txt_maxCfm1_2.TabIndex = 150
        '
        'btnGetAll
        '
        Me.btnGetAll.Location = New System.Drawing.Point(930, 611)
        Me.btnGetAll.Name = "btnGetAll"
        Me.btnGetAll.Size = New System.Drawing.Size(75, 23)
        Me.btnGetAll.TabIndex = 86
        Me.btnGetAll.TabStop = False
        Me.btnGetAll.Text = "Get All"
        Me.btnGetAll.UseVisualStyleBackColor = True
        '
        'btn_Write_filtc
        '
        Me.btn_Write_filtc.Enabled = False
        Me.btn_Write_filtc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Write_filtc.ForeColor = System.Drawing.Color.Red
        Me.btn_Write_filtc.Location = New System.Drawing.Point(80, 248)
        Me.btn_Write_filtc.Name = "btn_Write_filtc"
        Me.btn_Write_filtc.Size = New System.Drawing.Size(40, 23)
        Me.btn_Write_filtc.TabIndex = 49
        Me.btn_Write_filtc.TabStop = False
        Me.btn_Write_filtc.Text = "Write"
        Me.btn_Write_filtc.UseVisualStyleBackColor = True
        '
        'btn_Write_flUnits
        '
        Me.btn_Write_flUnits.Enabled = False
        Me.btn_Write_flUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Write_flUnits.ForeColor = System.Drawing.Color.Red
        Me.btn_Write_flUnits.Location = New System.Drawing.Point(80, 292)
        Me.btn_Write_flUnits.Name = "btn_Write_flUnits"
        Me.btn_Write_flUnits.Size = New System.Drawing.Size(40, 23)
        Me.btn_Write_flUnits.TabIndex = 54
        Me.btn_Write_flUnits.TabStop = False
        Me.btn_Write_flUnits.Text = "Write"
        Me.btn_Write_flUnits.UseVisualStyleBackColor = True
        '
        'btn_Write_mfrDate
        '
        Me.btn_Write_mfrDate.Enabled = False
        Me.btn_Write_mfrDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Write_mfrDate.ForeColor = System.Drawing.Color.Red
        Me.btn_Write_mfrDate.Location = New System.Drawing.Point(80, 446)
        Me.btn_Write_mfrDate.Name = "btn_Write_mfrDate"
        Me.btn_Write_mfrDate.Size = New System.Drawing.Size(40, 23)
        Me.btn_Write_mfrDate.TabIndex = 81
        Me.btn_Write_mfrDate.TabStop = False
        Me.btn_Write_mfrDate.Text = "Write"
        Me.btn_Write_mfrDate.UseVisualStyleBackColor = True
        '
        'btn_Write_modelString
        '
        Me.btn_Write_modelString.Enabled = False
        Me.btn_Write_modelString.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Write_modelString.ForeColor = System.Drawing.Color.Red
        Me.btn_Write_modelString.Location = New System.Drawing.Point(80, 468)
        Me.btn_Write_modelString.Name = "btn_Write_modelString"
        Me.btn_Write_modelString.Size = New System.Drawing.Size(40, 23)
        Me.btn_Write_modelString.TabIndex = 83
        Me.btn_Write_modelString.TabStop = False
        Me.btn_Write_modelString.Text = "Write"
        Me.btn_Write_modelString.UseVisualStyleBackColor = True
        '
        'btn_Write_ftune
        '
        Me.btn_Write_ftune.Enabled = False
        Me.btn_Write_ftune.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Write_ftune.ForeColor = System.Drawing.Color.Red
        Me.btn_Write_ftune.Location = New System.Drawing.Point(80, 314)
        Me.btn_Write_ftune.Name = "btn_Write_ftune"
        Me.btn_Write_ftune.Size = New System.Drawing.Size(40, 23)
        Me.btn_Write_ftune.TabIndex = 57
        Me.btn_Write_ftune.TabStop = False
        Me.btn_Write_ftune.Text = "Write"
        Me.btn_Write_ftune.UseVisualStyleBackColor = True
        '
        'btn_Write_tagString
        '
        Me.btn_Write_tagString.Enabled = False
        Me.btn_Write_tagString.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Write_tagString.ForeColor = System.Drawing.Color.Red
        Me.btn_Write_tagString.Location = New System.Drawing.Point(80, 490)
        Me.btn_Write_tagString.Name = "btn_Write_tagString"
        Me.btn_Write_tagString.Size = New System.Drawing.Size(40, 23)
        Me.btn_Write_tagString.TabIndex = 85
        Me.btn_Write_tagString.TabStop = False
        Me.btn_Write_tagString.Text = "Write"
        Me.btn_Write_tagString.UseVisualStyleBackColor = True
        '
        'btn_Write_lfecOff
        '
        Me.btn_Write_lfecOff.Enabled = False
        Me.btn_Write_lfecOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Write_lfecOff.ForeColor = System.Drawing.Color.Red
        Me.btn_Write_lfecOff.Location = New System.Drawing.Point(80, 380)
        Me.btn_Write_lfecOff.Name = "btn_Write_lfecOff"
        Me.btn_Write_lfecOff.Size = New System.Drawing.Size(40, 23)
        Me.btn_Write_lfecOff.TabIndex = 71
        Me.btn_Write_lfecOff.TabStop = False
        Me.btn_Write_lfecOff.Text = "Write"
        Me.btn_Write_lfecOff.UseVisualStyleBackColor = True
        '
        'btn_Write_lfecOn
        '
        Me.btn_Write_lfecOn.Enabled = False
        Me.btn_Write_lfecOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Write_lfecOn.ForeColor = System.Drawing.Color.Red
        Me.btn_Write_lfecOn.Location = New System.Drawing.Point(80, 402)
        Me.btn_Write_lfecOn.Name = "btn_Write_lfecOn"
        Me.btn_Write_lfecOn.Size = New System.Drawing.Size(40, 23)
        Me.btn_Write_lfecOn.TabIndex = 76
        Me.btn_Write_lfecOn.TabStop = False
        Me.btn_Write_lfecOn.Text = "Write"
        Me.btn_Write_lfecOn.UseVisualStyleBackColor = True
        '
        'btn_Write_flshCnt
        '
        Me.btn_Write_flshCnt.Enabled = False
        Me.btn_Write_flshCnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Write_flshCnt.ForeColor = System.Drawing.Color.Red
        Me.btn_Write_flshCnt.Location = New System.Drawing.Point(80, 270)
        Me.btn_Write_flshCnt.Name = "btn_Write_flshCnt"
        Me.btn_Write_flshCnt.Size = New System.Drawing.Size(40, 23)
        Me.btn_Write_flshCnt.TabIndex = 51
        Me.btn_Write_flshCnt.TabStop = False
        Me.btn_Write_flshCnt.Text = "Write"
        Me.btn_Write_flshCnt.UseVisualStyleBackColor = True
        '
        'btn_Write_fCut
        '
        Me.btn_Write_fCut.Enabled = False
        Me.btn_Write_fCut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Write_fCut.ForeColor = System.Drawing.Color.Red
        Me.btn_Write_fCut.Location = New System.Drawing.Point(80, 226)
        Me.btn_Write_fCut.Name = "btn_Write_fCut"
        Me.btn_Write_fCut.Size = New System.Drawing.Size(40, 23)
        Me.btn_Write_fCut.TabIndex = 46
        Me.btn_Write_fCut.TabStop = False
        Me.btn_Write_fCut.Text = "Write"
        Me.btn_Write_fCut.UseVisualStyleBackColor = True
        '
        'btn_Write_maxCfm
        '
        Me.btn_Write_maxCfm.Enabled = False
        Me.btn_Write_maxCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Write_maxCfm.ForeColor = System.Drawing.Color.Red
        Me.btn_Write_maxCfm.Location = New System.Drawing.Point(80, 424)
        Me.btn_Write_maxCfm.Name = "btn_Write_maxCfm"
        Me.btn_Write_maxCfm.Size = New System.Drawing.Size(40, 23)
        Me.btn_Write_maxCfm.TabIndex = 79
        Me.btn_Write_maxCfm.TabStop = False
        Me.btn_Write_maxCfm.Text = "Write"
        Me.btn_Write_maxCfm.UseVisualStyleBackColor = True
        '
        'btn_Write_macAddr
        '
        Me.btn_Write_macAddr.Enabled = False
        Me.btn_Write_macAddr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Write_macAddr.ForeColor = System.Drawing.Color.Red
        Me.btn_Write_macAddr.Location = New System.Drawing.Point(80, 336)
        Me.btn_Write_macAddr.Name = "btn_Write_macAddr"
        Me.btn_Write_macAddr.Size = New System.Drawing.Size(40, 23)
        Me.btn_Write_macAddr.TabIndex = 59
        Me.btn_Write_macAddr.TabStop = False
        Me.btn_Write_macAddr.Text = "Write"
        Me.btn_Write_macAddr.UseVisualStyleBackColor = True
        '
        'btn_Write_fArea
        '
        Me.btn_Write_fArea.Enabled = False
        Me.btn_Write_fArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Write_fArea.ForeColor = System.Drawing.Color.Red
        Me.btn_Write_fArea.Location = New System.Drawing.Point(80, 204)
        Me.btn_Write_fArea.Name = "btn_Write_fArea"
        Me.btn_Write_fArea.Size = New System.Drawing.Size(40, 23)
        Me.btn_Write_fArea.TabIndex = 41
        Me.btn_Write_fArea.TabStop = False
        Me.btn_Write_fArea.Text = "Write"
        Me.btn_Write_fArea.UseVisualStyleBackColor = True
        '
        'btn_Write_eSn
        '
        Me.btn_Write_eSn.Enabled = False
        Me.btn_Write_eSn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Write_eSn.ForeColor = System.Drawing.Color.Red
        Me.btn_Write_eSn.Location = New System.Drawing.Point(80, 182)
        Me.btn_Write_eSn.Name = "btn_Write_eSn"
        Me.btn_Write_eSn.Size = New System.Drawing.Size(40, 23)
        Me.btn_Write_eSn.TabIndex = 39
        Me.btn_Write_eSn.TabStop = False
        Me.btn_Write_eSn.Text = "Write"
        Me.btn_Write_eSn.UseVisualStyleBackColor = True
        '
        'btn_Write_cfmCal_1
        '
        Me.btn_Write_cfmCal_1.Enabled = False
        Me.btn_Write_cfmCal_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Write_cfmCal_1.ForeColor = System.Drawing.Color.Red
        Me.btn_Write_cfmCal_1.Location = New System.Drawing.Point(80, 160)
        Me.btn_Write_cfmCal_1.Name = "btn_Write_cfmCal_1"
        Me.btn_Write_cfmCal_1.Size = New System.Drawing.Size(40, 23)
        Me.btn_Write_cfmCal_1.TabIndex = 37
        Me.btn_Write_cfmCal_1.TabStop = False
        Me.btn_Write_cfmCal_1.Text = "Write"
        Me.btn_Write_cfmCal_1.UseVisualStyleBackColor = True
        '
        'btn_Write_cfmCal_0
        '
        Me.btn_Write_cfmCal_0.Enabled = False
        Me.btn_Write_cfmCal_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Write_cfmCal_0.ForeColor = System.Drawing.Color.Red
        Me.btn_Write_cfmCal_0.Location = New System.Drawing.Point(80, 138)
        Me.btn_Write_cfmCal_0.Name = "btn_Write_cfmCal_0"
        Me.btn_Write_cfmCal_0.Size = New System.Drawing.Size(40, 23)
        Me.btn_Write_cfmCal_0.TabIndex = 31
        Me.btn_Write_cfmCal_0.TabStop = False
        Me.btn_Write_cfmCal_0.Text = "Write"
        Me.btn_Write_cfmCal_0.UseVisualStyleBackColor = True
        '
        'btn_Write_actCh
        '
        Me.btn_Write_actCh.Enabled = False
        Me.btn_Write_actCh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Write_actCh.ForeColor = System.Drawing.Color.Red
        Me.btn_Write_actCh.Location = New System.Drawing.Point(80, 6)
        Me.btn_Write_actCh.Name = "btn_Write_actCh"
        Me.btn_Write_actCh.Size = New System.Drawing.Size(40, 23)
        Me.btn_Write_actCh.TabIndex = 2
        Me.btn_Write_actCh.TabStop = False
        Me.btn_Write_actCh.Text = "Write"
        Me.btn_Write_actCh.UseVisualStyleBackColor = True
        '
        'btn_Write_BacDevId
        '
        Me.btn_Write_BacDevId.Enabled = False
        Me.btn_Write_BacDevId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Write_BacDevId.ForeColor = System.Drawing.Color.Red
        Me.btn_Write_BacDevId.Location = New System.Drawing.Point(80, 116)
        Me.btn_Write_BacDevId.Name = "btn_Write_BacDevId"
        Me.btn_Write_BacDevId.Size = New System.Drawing.Size(40, 23)
        Me.btn_Write_BacDevId.TabIndex = 25
        Me.btn_Write_BacDevId.TabStop = False
        Me.btn_Write_BacDevId.Text = "Write"
        Me.btn_Write_BacDevId.UseVisualStyleBackColor = True
        '
        'btn_Write_bacBaud
        '
        Me.btn_Write_bacBaud.Enabled = False
        Me.btn_Write_bacBaud.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Write_bacBaud.ForeColor = System.Drawing.Color.Red
        Me.btn_Write_bacBaud.Location = New System.Drawing.Point(80, 94)
        Me.btn_Write_bacBaud.Name = "btn_Write_bacBaud"
        Me.btn_Write_bacBaud.Size = New System.Drawing.Size(40, 23)
        Me.btn_Write_bacBaud.TabIndex = 23
        Me.btn_Write_bacBaud.TabStop = False
        Me.btn_Write_bacBaud.Text = "Write"
        Me.btn_Write_bacBaud.UseVisualStyleBackColor = True
        '
        'btn_Write_adjCfm
        '
        Me.btn_Write_adjCfm.Enabled = False
        Me.btn_Write_adjCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Write_adjCfm.ForeColor = System.Drawing.Color.Red
        Me.btn_Write_adjCfm.Location = New System.Drawing.Point(80, 28)
        Me.btn_Write_adjCfm.Name = "btn_Write_adjCfm"
        Me.btn_Write_adjCfm.Size = New System.Drawing.Size(40, 23)
        Me.btn_Write_adjCfm.TabIndex = 5
        Me.btn_Write_adjCfm.TabStop = False
        Me.btn_Write_adjCfm.Text = "Write"
        Me.btn_Write_adjCfm.UseVisualStyleBackColor = True
        '
        'btn_Write_aoScale
        '
        Me.btn_Write_aoScale.Enabled = False
        Me.btn_Write_aoScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Write_aoScale.ForeColor = System.Drawing.Color.Red
        Me.btn_Write_aoScale.Location = New System.Drawing.Point(80, 72)
        Me.btn_Write_aoScale.Name = "btn_Write_aoScale"
        Me.btn_Write_aoScale.Size = New System.Drawing.Size(40, 23)
        Me.btn_Write_aoScale.TabIndex = 19
        Me.btn_Write_aoScale.TabStop = False
        Me.btn_Write_aoScale.Text = "Write"
        Me.btn_Write_aoScale.UseVisualStyleBackColor = True
        '
        'btn_Write_aoCfg
        '
        Me.btn_Write_aoCfg.Enabled = False
        Me.btn_Write_aoCfg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Write_aoCfg.ForeColor = System.Drawing.Color.Red
        Me.btn_Write_aoCfg.Location = New System.Drawing.Point(80, 50)
        Me.btn_Write_aoCfg.Name = "btn_Write_aoCfg"
        Me.btn_Write_aoCfg.Size = New System.Drawing.Size(40, 23)
        Me.btn_Write_aoCfg.TabIndex = 10
        Me.btn_Write_aoCfg.TabStop = False
        Me.btn_Write_aoCfg.Text = "Write"
        Me.btn_Write_aoCfg.UseVisualStyleBackColor = True
        '
        'btnClearAll
        '
        Me.btnClearAll.Location = New System.Drawing.Point(1011, 610)
        Me.btnClearAll.Name = "btnClearAll"
        Me.btnClearAll.Size = New System.Drawing.Size(75, 23)
        Me.btnClearAll.TabIndex = 87
        Me.btnClearAll.TabStop = False
        Me.btnClearAll.Text = "Clear All"
        Me.btnClearAll.UseVisualStyleBackColor = True
        '
        'cmbo_flUnitsBacnet
        '
        Me.cmbo_flUnitsBacnet.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbo_flUnitsBacnet.FormattingEnabled = True
        Me.cmbo_flUnitsBacnet.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5"})
        Me.cmbo_flUnitsBacnet.Location = New System.Drawing.Point(126, 294)
        Me.cmbo_flUnitsBacnet.Name = "cmbo_flUnitsBacnet"
        Me.cmbo_flUnitsBacnet.Size = New System.Drawing.Size(125, 21)
        Me.cmbo_flUnitsBacnet.TabIndex = 165
        '
        'cmbo_flUnitsDisplay
        '
        Me.cmbo_flUnitsDisplay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbo_flUnitsDisplay.FormattingEnabled = True
        Me.cmbo_flUnitsDisplay.Items.AddRange(New Object() {"0", "1", "2"})
        Me.cmbo_flUnitsDisplay.Location = New System.Drawing.Point(257, 294)
        Me.cmbo_flUnitsDisplay.Name = "cmbo_flUnitsDisplay"
        Me.cmbo_flUnitsDisplay.Size = New System.Drawing.Size(125, 21)
        Me.cmbo_flUnitsDisplay.TabIndex = 166
        '
        'btn_Write_lfecCut
        '
        Me.btn_Write_lfecCut.Enabled = False
        Me.btn_Write_lfecCut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Write_lfecCut.ForeColor = System.Drawing.Color.Red
        Me.btn_Write_lfecCut.Location = New System.Drawing.Point(80, 358)
        Me.btn_Write_lfecCut.Name = "btn_Write_lfecCut"
        Me.btn_Write_lfecCut.Size = New System.Drawing.Size(40, 23)
        Me.btn_Write_lfecCut.TabIndex = 167
        Me.btn_Write_lfecCut.TabStop = False
        Me.btn_Write_lfecCut.Text = "Write"
        Me.btn_Write_lfecCut.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FILEToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1197, 24)
        Me.MenuStrip1.TabIndex = 168
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FILEToolStripMenuItem
        '
        Me.FILEToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseToolStripMenuItem})
        Me.FILEToolStripMenuItem.Name = "FILEToolStripMenuItem"
        Me.FILEToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.FILEToolStripMenuItem.Text = "FILE"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CloseToolStripMenuItem.Text = "Exit"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabValveCommands)
        Me.TabControl1.Controls.Add(Me.tabAimCommands)
        Me.TabControl1.Location = New System.Drawing.Point(7, 27)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1187, 577)
        Me.TabControl1.TabIndex = 171
        '
        'tabValveCommands
        '
        Me.tabValveCommands.BackColor = System.Drawing.Color.OldLace
        Me.tabValveCommands.Controls.Add(Me.cmbo_AoCfg1Units)
        Me.tabValveCommands.Controls.Add(Me.btn_actCh)
        Me.tabValveCommands.Controls.Add(Me.txt_maxCfmSystem)
        Me.tabValveCommands.Controls.Add(Me.btn_aoCfg)
        Me.tabValveCommands.Controls.Add(Me.txt_maxCfmLocal)
        Me.tabValveCommands.Controls.Add(Me.btn_aoScale)
        Me.tabValveCommands.Controls.Add(Me.btn_Write_lfecCut)
        Me.tabValveCommands.Controls.Add(Me.btn_adjCfm)
        Me.tabValveCommands.Controls.Add(Me.cmbo_flUnitsDisplay)
        Me.tabValveCommands.Controls.Add(Me.btn_bacBaud)
        Me.tabValveCommands.Controls.Add(Me.cmbo_flUnitsBacnet)
        Me.tabValveCommands.Controls.Add(Me.btn_bacDevId)
        Me.tabValveCommands.Controls.Add(Me.cmbo_CfmCal1)
        Me.tabValveCommands.Controls.Add(Me.btn_cfmCal_0)
        Me.tabValveCommands.Controls.Add(Me.cmbo_CfmCal0)
        Me.tabValveCommands.Controls.Add(Me.btn_cfmCal_1)
        Me.tabValveCommands.Controls.Add(Me.cmbo_AoCfg1Mode)
        Me.tabValveCommands.Controls.Add(Me.btn_eSn)
        Me.tabValveCommands.Controls.Add(Me.cmbo_AoCfg1)
        Me.tabValveCommands.Controls.Add(Me.btn_fArea)
        Me.tabValveCommands.Controls.Add(Me.cmbo_BACnetSpeed)
        Me.tabValveCommands.Controls.Add(Me.btn_macAddr)
        Me.tabValveCommands.Controls.Add(Me.cmbo_actCh)
        Me.tabValveCommands.Controls.Add(Me.btn_MaxCfm)
        Me.tabValveCommands.Controls.Add(Me.btn_fCut)
        Me.tabValveCommands.Controls.Add(Me.btn_Write_filtc)
        Me.tabValveCommands.Controls.Add(Me.btn_flshCnt)
        Me.tabValveCommands.Controls.Add(Me.btn_Write_flUnits)
        Me.tabValveCommands.Controls.Add(Me.btn_lfecCut)
        Me.tabValveCommands.Controls.Add(Me.btn_Write_mfrDate)
        Me.tabValveCommands.Controls.Add(Me.btn_lfecOff)
        Me.tabValveCommands.Controls.Add(Me.btn_Write_modelString)
        Me.tabValveCommands.Controls.Add(Me.btn_lfecOn)
        Me.tabValveCommands.Controls.Add(Me.btn_Write_ftune)
        Me.tabValveCommands.Controls.Add(Me.btn_tagString)
        Me.tabValveCommands.Controls.Add(Me.btn_Write_tagString)
        Me.tabValveCommands.Controls.Add(Me.btn_ftune)
        Me.tabValveCommands.Controls.Add(Me.btn_Write_lfecOff)
        Me.tabValveCommands.Controls.Add(Me.btn_modelString)
        Me.tabValveCommands.Controls.Add(Me.btn_Write_lfecOn)
        Me.tabValveCommands.Controls.Add(Me.btn_mfrDate)
        Me.tabValveCommands.Controls.Add(Me.btn_Write_flshCnt)
        Me.tabValveCommands.Controls.Add(Me.btn_flUnits)
        Me.tabValveCommands.Controls.Add(Me.btn_Write_fCut)
        Me.tabValveCommands.Controls.Add(Me.btn_filtc)
        Me.tabValveCommands.Controls.Add(Me.btn_Write_maxCfm)
        Me.tabValveCommands.Controls.Add(Me.txt_lfecCut1)
        Me.tabValveCommands.Controls.Add(Me.btn_Write_macAddr)
        Me.tabValveCommands.Controls.Add(Me.txt_lfecCut2)
        Me.tabValveCommands.Controls.Add(Me.btn_Write_fArea)
        Me.tabValveCommands.Controls.Add(Me.txt_lfecCut3)
        Me.tabValveCommands.Controls.Add(Me.btn_Write_eSn)
        Me.tabValveCommands.Controls.Add(Me.txt_lfecCut4)
        Me.tabValveCommands.Controls.Add(Me.btn_Write_cfmCal_1)
        Me.tabValveCommands.Controls.Add(Me.txt_lfecCut5)
        Me.tabValveCommands.Controls.Add(Me.btn_Write_cfmCal_0)
        Me.tabValveCommands.Controls.Add(Me.txt_lfecCut6)
        Me.tabValveCommands.Controls.Add(Me.btn_Write_actCh)
        Me.tabValveCommands.Controls.Add(Me.txt_AoScale1)
        Me.tabValveCommands.Controls.Add(Me.btn_Write_BacDevId)
        Me.tabValveCommands.Controls.Add(Me.txt_AoScale1FullScaleOutput)
        Me.tabValveCommands.Controls.Add(Me.btn_Write_bacBaud)
        Me.tabValveCommands.Controls.Add(Me.txt_AoScale1Cal1x)
        Me.tabValveCommands.Controls.Add(Me.btn_Write_adjCfm)
        Me.tabValveCommands.Controls.Add(Me.txt_AoScale1Cal1y)
        Me.tabValveCommands.Controls.Add(Me.btn_Write_aoScale)
        Me.tabValveCommands.Controls.Add(Me.txt_AoScale1Cal2x)
        Me.tabValveCommands.Controls.Add(Me.btn_Write_aoCfg)
        Me.tabValveCommands.Controls.Add(Me.txt_AoScale1Cal2y)
        Me.tabValveCommands.Controls.Add(Me.txt_AoScale1MinOutput)
        Me.tabValveCommands.Controls.Add(Me.txt_DevTagString)
        Me.tabValveCommands.Controls.Add(Me.txt_AoScale1MaxOutput)
        Me.tabValveCommands.Controls.Add(Me.txt_DevModelString)
        Me.tabValveCommands.Controls.Add(Me.txt_FlashCount)
        Me.tabValveCommands.Controls.Add(Me.txt_DevMfrDate)
        Me.tabValveCommands.Controls.Add(Me.txt_adjCfm0)
        Me.tabValveCommands.Controls.Add(Me.txt_maxCfm3_4)
        Me.tabValveCommands.Controls.Add(Me.txt_adjCfm1)
        Me.tabValveCommands.Controls.Add(Me.txt_maxCfm1_2)
        Me.tabValveCommands.Controls.Add(Me.txt_lfecOn4)
        Me.tabValveCommands.Controls.Add(Me.txt_AoCfg1UserSetting)
        Me.tabValveCommands.Controls.Add(Me.txt_lfecOn3)
        Me.tabValveCommands.Controls.Add(Me.txt_BACnetDeviceObjectName)
        Me.tabValveCommands.Controls.Add(Me.txt_lfecOn2)
        Me.tabValveCommands.Controls.Add(Me.txt_BACnetDeviceObjectDescription)
        Me.tabValveCommands.Controls.Add(Me.txt_lfecOn1)
        Me.tabValveCommands.Controls.Add(Me.txt_BACnetDeviceId)
        Me.tabValveCommands.Controls.Add(Me.txt_lfecOff4)
        Me.tabValveCommands.Controls.Add(Me.txt_CfmCal0Ch1_2LowHz)
        Me.tabValveCommands.Controls.Add(Me.txt_lfecOff3)
        Me.tabValveCommands.Controls.Add(Me.txt_CfmCal0Ch1_2LowCfm)
        Me.tabValveCommands.Controls.Add(Me.txt_lfecOff2)
        Me.tabValveCommands.Controls.Add(Me.txt_CfmCal0Ch1_2HighHz)
        Me.tabValveCommands.Controls.Add(Me.txt_lfecOff1)
        Me.tabValveCommands.Controls.Add(Me.txt_CfmCal0Ch1_2HighCfm)
        Me.tabValveCommands.Controls.Add(Me.txt_macAddress)
        Me.tabValveCommands.Controls.Add(Me.txt_CfmCal1Ch3_4LowHz)
        Me.tabValveCommands.Controls.Add(Me.txt_FtunefAtFilterMax)
        Me.tabValveCommands.Controls.Add(Me.txt_CfmCal1Ch3_4LowCfm)
        Me.tabValveCommands.Controls.Add(Me.txt_FtuneFilterMax)
        Me.tabValveCommands.Controls.Add(Me.txt_CfmCal1Ch3_4HighHz)
        Me.tabValveCommands.Controls.Add(Me.txt_AO1Filter)
        Me.tabValveCommands.Controls.Add(Me.txt_CfmCal1Ch3_4HighCfm)
        Me.tabValveCommands.Controls.Add(Me.txt_CfmFilter)
        Me.tabValveCommands.Controls.Add(Me.txt_ElecSerialNumber)
        Me.tabValveCommands.Controls.Add(Me.txt_MinFreq3_4)
        Me.tabValveCommands.Controls.Add(Me.txt_DuctArea)
        Me.tabValveCommands.Controls.Add(Me.txt_MinFreq1_2)
        Me.tabValveCommands.Controls.Add(Me.txt_Hi_LoCutoffRatio1_2)
        Me.tabValveCommands.Controls.Add(Me.txt_Hi_LoCutoffRatio3_4)
        Me.tabValveCommands.Location = New System.Drawing.Point(4, 22)
        Me.tabValveCommands.Name = "tabValveCommands"
        Me.tabValveCommands.Padding = New System.Windows.Forms.Padding(3)
        Me.tabValveCommands.Size = New System.Drawing.Size(1179, 551)
        Me.tabValveCommands.TabIndex = 0
        Me.tabValveCommands.Text = "Valve Commands"
        '
        'tabAimCommands
        '
        Me.tabAimCommands.BackColor = System.Drawing.Color.OldLace
        Me.tabAimCommands.Controls.Add(Me.Button8)
        Me.tabAimCommands.Controls.Add(Me.Button7)
        Me.tabAimCommands.Controls.Add(Me.Button6)
        Me.tabAimCommands.Controls.Add(Me.txtAimNodeMap4)
        Me.tabAimCommands.Controls.Add(Me.txtAimNodeMap3)
        Me.tabAimCommands.Controls.Add(Me.txtAimNodeMap2)
        Me.tabAimCommands.Controls.Add(Me.txtAimSum2)
        Me.tabAimCommands.Controls.Add(Me.txtAimProbeV3)
        Me.tabAimCommands.Controls.Add(Me.txtAimSum1)
        Me.tabAimCommands.Controls.Add(Me.Button5)
        Me.tabAimCommands.Controls.Add(Me.Button4)
        Me.tabAimCommands.Controls.Add(Me.Button3)
        Me.tabAimCommands.Controls.Add(Me.Button2)
        Me.tabAimCommands.Controls.Add(Me.Button1)
        Me.tabAimCommands.Controls.Add(Me.btnAimSum)
        Me.tabAimCommands.Controls.Add(Me.btnAimTotalizer)
        Me.tabAimCommands.Controls.Add(Me.btnAimNodeMap)
        Me.tabAimCommands.Controls.Add(Me.btnAimVarOut)
        Me.tabAimCommands.Controls.Add(Me.btnAimAccunetId)
        Me.tabAimCommands.Controls.Add(Me.btnAimProbe)
        Me.tabAimCommands.Controls.Add(Me.btnAimName)
        Me.tabAimCommands.Controls.Add(Me.btnAimCpuType)
        Me.tabAimCommands.Controls.Add(Me.btnAimFlshCnt)
        Me.tabAimCommands.Controls.Add(Me.btnAimFlDirty)
        Me.tabAimCommands.Controls.Add(Me.btnAimCpuId)
        Me.tabAimCommands.Controls.Add(Me.btnAimHostEsn)
        Me.tabAimCommands.Controls.Add(Me.btnAimVersion)
        Me.tabAimCommands.Controls.Add(Me.btnAimEsn)
        Me.tabAimCommands.Controls.Add(Me.cmboAimTotalizerMode)
        Me.tabAimCommands.Controls.Add(Me.btnWriteAimTotalizer)
        Me.tabAimCommands.Controls.Add(Me.btnWriteAimName)
        Me.tabAimCommands.Controls.Add(Me.btnWriteAimHostEsn)
        Me.tabAimCommands.Controls.Add(Me.btnWriteAimAccunetId)
        Me.tabAimCommands.Controls.Add(Me.txtAimEsn)
        Me.tabAimCommands.Controls.Add(Me.btnWriteAimFlshCnt)
        Me.tabAimCommands.Controls.Add(Me.btnWriteAimEsn)
        Me.tabAimCommands.Controls.Add(Me.txtAimCpuType)
        Me.tabAimCommands.Controls.Add(Me.txtAimAccunetId)
        Me.tabAimCommands.Controls.Add(Me.txtAimVarOut)
        Me.tabAimCommands.Controls.Add(Me.txtAimCpuId)
        Me.tabAimCommands.Controls.Add(Me.txtAimFlDirty)
        Me.tabAimCommands.Controls.Add(Me.txtAimHostEsn)
        Me.tabAimCommands.Controls.Add(Me.txtAimFlshCnt)
        Me.tabAimCommands.Controls.Add(Me.txtAimVersion)
        Me.tabAimCommands.Controls.Add(Me.txtAimName)
        Me.tabAimCommands.Controls.Add(Me.txtAimProbeV2)
        Me.tabAimCommands.Controls.Add(Me.txtAimTotalizerMode1)
        Me.tabAimCommands.Controls.Add(Me.txtAimNodeMap1)
        Me.tabAimCommands.Controls.Add(Me.txtAimTotalizerMode2)
        Me.tabAimCommands.Controls.Add(Me.txtAimProbeV1)
        Me.tabAimCommands.Location = New System.Drawing.Point(4, 22)
        Me.tabAimCommands.Name = "tabAimCommands"
        Me.tabAimCommands.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAimCommands.Size = New System.Drawing.Size(1179, 551)
        Me.tabAimCommands.TabIndex = 1
        Me.tabAimCommands.Text = "AIM Commands"
        '
        'Button8
        '
        Me.Button8.Enabled = False
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Red
        Me.Button8.Location = New System.Drawing.Point(85, 440)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(40, 23)
        Me.Button8.TabIndex = 312
        Me.Button8.TabStop = False
        Me.Button8.UseVisualStyleBackColor = True
        Me.Button8.Visible = False
        '
        'Button7
        '
        Me.Button7.Enabled = False
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Red
        Me.Button7.Location = New System.Drawing.Point(85, 264)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(40, 23)
        Me.Button7.TabIndex = 311
        Me.Button7.TabStop = False
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Enabled = False
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Red
        Me.Button6.Location = New System.Drawing.Point(85, 220)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(40, 23)
        Me.Button6.TabIndex = 310
        Me.Button6.TabStop = False
        Me.Button6.UseVisualStyleBackColor = True
        '
        'txtAimNodeMap4
        '
        Me.txtAimNodeMap4.Location = New System.Drawing.Point(521, 200)
        Me.txtAimNodeMap4.Name = "txtAimNodeMap4"
        Me.txtAimNodeMap4.ReadOnly = True
        Me.txtAimNodeMap4.Size = New System.Drawing.Size(125, 20)
        Me.txtAimNodeMap4.TabIndex = 309
        '
        'txtAimNodeMap3
        '
        Me.txtAimNodeMap3.Location = New System.Drawing.Point(390, 200)
        Me.txtAimNodeMap3.Name = "txtAimNodeMap3"
        Me.txtAimNodeMap3.ReadOnly = True
        Me.txtAimNodeMap3.Size = New System.Drawing.Size(125, 20)
        Me.txtAimNodeMap3.TabIndex = 308
        '
        'txtAimNodeMap2
        '
        Me.txtAimNodeMap2.Location = New System.Drawing.Point(259, 200)
        Me.txtAimNodeMap2.Name = "txtAimNodeMap2"
        Me.txtAimNodeMap2.ReadOnly = True
        Me.txtAimNodeMap2.Size = New System.Drawing.Size(125, 20)
        Me.txtAimNodeMap2.TabIndex = 307
        '
        'Button5
        '
        Me.Button5.Enabled = False
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Red
        Me.Button5.Location = New System.Drawing.Point(85, 286)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(40, 23)
        Me.Button5.TabIndex = 302
        Me.Button5.TabStop = False
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Enabled = False
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Red
        Me.Button4.Location = New System.Drawing.Point(85, 198)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(40, 23)
        Me.Button4.TabIndex = 301
        Me.Button4.TabStop = False
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(85, 110)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(40, 23)
        Me.Button3.TabIndex = 300
        Me.Button3.TabStop = False
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(85, 66)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(40, 23)
        Me.Button2.TabIndex = 299
        Me.Button2.TabStop = False
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(85, 44)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 23)
        Me.Button1.TabIndex = 298
        Me.Button1.TabStop = False
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnAimSum
        '
        Me.btnAimSum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimSum.ForeColor = System.Drawing.Color.Green
        Me.btnAimSum.Location = New System.Drawing.Point(3, 220)
        Me.btnAimSum.Name = "btnAimSum"
        Me.btnAimSum.Size = New System.Drawing.Size(81, 23)
        Me.btnAimSum.TabIndex = 291
        Me.btnAimSum.TabStop = False
        Me.btnAimSum.Text = "AimSum"
        Me.btnAimSum.UseVisualStyleBackColor = True
        '
        'btnAimTotalizer
        '
        Me.btnAimTotalizer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimTotalizer.ForeColor = System.Drawing.Color.Maroon
        Me.btnAimTotalizer.Location = New System.Drawing.Point(3, 242)
        Me.btnAimTotalizer.Name = "btnAimTotalizer"
        Me.btnAimTotalizer.Size = New System.Drawing.Size(81, 23)
        Me.btnAimTotalizer.TabIndex = 290
        Me.btnAimTotalizer.TabStop = False
        Me.btnAimTotalizer.Text = "AimTotalizer"
        Me.btnAimTotalizer.UseVisualStyleBackColor = True
        '
        'btnAimNodeMap
        '
        Me.btnAimNodeMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimNodeMap.ForeColor = System.Drawing.Color.Green
        Me.btnAimNodeMap.Location = New System.Drawing.Point(3, 198)
        Me.btnAimNodeMap.Name = "btnAimNodeMap"
        Me.btnAimNodeMap.Size = New System.Drawing.Size(81, 23)
        Me.btnAimNodeMap.TabIndex = 289
        Me.btnAimNodeMap.TabStop = False
        Me.btnAimNodeMap.Text = "AimNodeMap"
        Me.btnAimNodeMap.UseVisualStyleBackColor = True
        '
        'btnAimVarOut
        '
        Me.btnAimVarOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimVarOut.ForeColor = System.Drawing.Color.Green
        Me.btnAimVarOut.Location = New System.Drawing.Point(3, 264)
        Me.btnAimVarOut.Name = "btnAimVarOut"
        Me.btnAimVarOut.Size = New System.Drawing.Size(81, 23)
        Me.btnAimVarOut.TabIndex = 285
        Me.btnAimVarOut.TabStop = False
        Me.btnAimVarOut.Text = "AimVarOut"
        Me.btnAimVarOut.UseVisualStyleBackColor = True
        '
        'btnAimAccunetId
        '
        Me.btnAimAccunetId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimAccunetId.ForeColor = System.Drawing.Color.Green
        Me.btnAimAccunetId.Location = New System.Drawing.Point(3, 22)
        Me.btnAimAccunetId.Name = "btnAimAccunetId"
        Me.btnAimAccunetId.Size = New System.Drawing.Size(81, 23)
        Me.btnAimAccunetId.TabIndex = 295
        Me.btnAimAccunetId.TabStop = False
        Me.btnAimAccunetId.Text = "AimAccunetId"
        Me.btnAimAccunetId.UseVisualStyleBackColor = True
        '
        'btnAimProbe
        '
        Me.btnAimProbe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimProbe.ForeColor = System.Drawing.Color.Green
        Me.btnAimProbe.Location = New System.Drawing.Point(3, 440)
        Me.btnAimProbe.Name = "btnAimProbe"
        Me.btnAimProbe.Size = New System.Drawing.Size(81, 23)
        Me.btnAimProbe.TabIndex = 288
        Me.btnAimProbe.TabStop = False
        Me.btnAimProbe.Text = "AimProbe"
        Me.btnAimProbe.UseVisualStyleBackColor = True
        Me.btnAimProbe.Visible = False
        '
        'btnAimName
        '
        Me.btnAimName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimName.ForeColor = System.Drawing.Color.Green
        Me.btnAimName.Location = New System.Drawing.Point(3, 176)
        Me.btnAimName.Name = "btnAimName"
        Me.btnAimName.Size = New System.Drawing.Size(81, 23)
        Me.btnAimName.TabIndex = 287
        Me.btnAimName.TabStop = False
        Me.btnAimName.Text = "AimName"
        Me.btnAimName.UseVisualStyleBackColor = True
        '
        'btnAimCpuType
        '
        Me.btnAimCpuType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimCpuType.ForeColor = System.Drawing.Color.Green
        Me.btnAimCpuType.Location = New System.Drawing.Point(3, 66)
        Me.btnAimCpuType.Name = "btnAimCpuType"
        Me.btnAimCpuType.Size = New System.Drawing.Size(81, 23)
        Me.btnAimCpuType.TabIndex = 294
        Me.btnAimCpuType.TabStop = False
        Me.btnAimCpuType.Text = "AimCpuType"
        Me.btnAimCpuType.UseVisualStyleBackColor = True
        '
        'btnAimFlshCnt
        '
        Me.btnAimFlshCnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimFlshCnt.ForeColor = System.Drawing.Color.Green
        Me.btnAimFlshCnt.Location = New System.Drawing.Point(3, 132)
        Me.btnAimFlshCnt.Name = "btnAimFlshCnt"
        Me.btnAimFlshCnt.Size = New System.Drawing.Size(81, 23)
        Me.btnAimFlshCnt.TabIndex = 293
        Me.btnAimFlshCnt.TabStop = False
        Me.btnAimFlshCnt.Text = "AimFlshCnt"
        Me.btnAimFlshCnt.UseVisualStyleBackColor = True
        '
        'btnAimFlDirty
        '
        Me.btnAimFlDirty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimFlDirty.ForeColor = System.Drawing.Color.Green
        Me.btnAimFlDirty.Location = New System.Drawing.Point(3, 110)
        Me.btnAimFlDirty.Name = "btnAimFlDirty"
        Me.btnAimFlDirty.Size = New System.Drawing.Size(81, 23)
        Me.btnAimFlDirty.TabIndex = 286
        Me.btnAimFlDirty.TabStop = False
        Me.btnAimFlDirty.Text = "AimFlDirty"
        Me.btnAimFlDirty.UseVisualStyleBackColor = True
        '
        'btnAimCpuId
        '
        Me.btnAimCpuId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimCpuId.ForeColor = System.Drawing.Color.Green
        Me.btnAimCpuId.Location = New System.Drawing.Point(3, 44)
        Me.btnAimCpuId.Name = "btnAimCpuId"
        Me.btnAimCpuId.Size = New System.Drawing.Size(81, 23)
        Me.btnAimCpuId.TabIndex = 284
        Me.btnAimCpuId.TabStop = False
        Me.btnAimCpuId.Text = "AimCpuId"
        Me.btnAimCpuId.UseVisualStyleBackColor = True
        '
        'btnAimHostEsn
        '
        Me.btnAimHostEsn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimHostEsn.ForeColor = System.Drawing.Color.Green
        Me.btnAimHostEsn.Location = New System.Drawing.Point(3, 154)
        Me.btnAimHostEsn.Name = "btnAimHostEsn"
        Me.btnAimHostEsn.Size = New System.Drawing.Size(81, 23)
        Me.btnAimHostEsn.TabIndex = 292
        Me.btnAimHostEsn.TabStop = False
        Me.btnAimHostEsn.Text = "AimHostEsn"
        Me.btnAimHostEsn.UseVisualStyleBackColor = True
        '
        'btnAimVersion
        '
        Me.btnAimVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimVersion.ForeColor = System.Drawing.Color.Green
        Me.btnAimVersion.Location = New System.Drawing.Point(3, 286)
        Me.btnAimVersion.Name = "btnAimVersion"
        Me.btnAimVersion.Size = New System.Drawing.Size(81, 23)
        Me.btnAimVersion.TabIndex = 283
        Me.btnAimVersion.TabStop = False
        Me.btnAimVersion.Text = "AimVersion"
        Me.btnAimVersion.UseVisualStyleBackColor = True
        '
        'btnAimEsn
        '
        Me.btnAimEsn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimEsn.ForeColor = System.Drawing.Color.Green
        Me.btnAimEsn.Location = New System.Drawing.Point(3, 88)
        Me.btnAimEsn.Name = "btnAimEsn"
        Me.btnAimEsn.Size = New System.Drawing.Size(81, 23)
        Me.btnAimEsn.TabIndex = 282
        Me.btnAimEsn.TabStop = False
        Me.btnAimEsn.Text = "AimEsn"
        Me.btnAimEsn.UseVisualStyleBackColor = True
        '
        'btnWriteAimTotalizer
        '
        Me.btnWriteAimTotalizer.Enabled = False
        Me.btnWriteAimTotalizer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWriteAimTotalizer.ForeColor = System.Drawing.Color.Red
        Me.btnWriteAimTotalizer.Location = New System.Drawing.Point(85, 242)
        Me.btnWriteAimTotalizer.Name = "btnWriteAimTotalizer"
        Me.btnWriteAimTotalizer.Size = New System.Drawing.Size(40, 23)
        Me.btnWriteAimTotalizer.TabIndex = 222
        Me.btnWriteAimTotalizer.TabStop = False
        Me.btnWriteAimTotalizer.Text = "Write"
        Me.btnWriteAimTotalizer.UseVisualStyleBackColor = True
        '
        'btnWriteAimName
        '
        Me.btnWriteAimName.Enabled = False
        Me.btnWriteAimName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWriteAimName.ForeColor = System.Drawing.Color.Red
        Me.btnWriteAimName.Location = New System.Drawing.Point(85, 176)
        Me.btnWriteAimName.Name = "btnWriteAimName"
        Me.btnWriteAimName.Size = New System.Drawing.Size(40, 23)
        Me.btnWriteAimName.TabIndex = 214
        Me.btnWriteAimName.TabStop = False
        Me.btnWriteAimName.Text = "Write"
        Me.btnWriteAimName.UseVisualStyleBackColor = True
        '
        'btnWriteAimHostEsn
        '
        Me.btnWriteAimHostEsn.Enabled = False
        Me.btnWriteAimHostEsn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWriteAimHostEsn.ForeColor = System.Drawing.Color.Red
        Me.btnWriteAimHostEsn.Location = New System.Drawing.Point(85, 154)
        Me.btnWriteAimHostEsn.Name = "btnWriteAimHostEsn"
        Me.btnWriteAimHostEsn.Size = New System.Drawing.Size(40, 23)
        Me.btnWriteAimHostEsn.TabIndex = 207
        Me.btnWriteAimHostEsn.TabStop = False
        Me.btnWriteAimHostEsn.Text = "Write"
        Me.btnWriteAimHostEsn.UseVisualStyleBackColor = True
        '
        'btnWriteAimAccunetId
        '
        Me.btnWriteAimAccunetId.Enabled = False
        Me.btnWriteAimAccunetId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWriteAimAccunetId.ForeColor = System.Drawing.Color.Red
        Me.btnWriteAimAccunetId.Location = New System.Drawing.Point(85, 22)
        Me.btnWriteAimAccunetId.Name = "btnWriteAimAccunetId"
        Me.btnWriteAimAccunetId.Size = New System.Drawing.Size(40, 23)
        Me.btnWriteAimAccunetId.TabIndex = 173
        Me.btnWriteAimAccunetId.TabStop = False
        Me.btnWriteAimAccunetId.Text = "Write"
        Me.btnWriteAimAccunetId.UseVisualStyleBackColor = True
        '
        'btnWriteAimFlshCnt
        '
        Me.btnWriteAimFlshCnt.Enabled = False
        Me.btnWriteAimFlshCnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWriteAimFlshCnt.ForeColor = System.Drawing.Color.Red
        Me.btnWriteAimFlshCnt.Location = New System.Drawing.Point(85, 132)
        Me.btnWriteAimFlshCnt.Name = "btnWriteAimFlshCnt"
        Me.btnWriteAimFlshCnt.Size = New System.Drawing.Size(40, 23)
        Me.btnWriteAimFlshCnt.TabIndex = 200
        Me.btnWriteAimFlshCnt.TabStop = False
        Me.btnWriteAimFlshCnt.Text = "Write"
        Me.btnWriteAimFlshCnt.UseVisualStyleBackColor = True
        '
        'btnWriteAimEsn
        '
        Me.btnWriteAimEsn.Enabled = False
        Me.btnWriteAimEsn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWriteAimEsn.ForeColor = System.Drawing.Color.Red
        Me.btnWriteAimEsn.Location = New System.Drawing.Point(85, 88)
        Me.btnWriteAimEsn.Name = "btnWriteAimEsn"
        Me.btnWriteAimEsn.Size = New System.Drawing.Size(40, 23)
        Me.btnWriteAimEsn.TabIndex = 192
        Me.btnWriteAimEsn.TabStop = False
        Me.btnWriteAimEsn.Text = "Write"
        Me.btnWriteAimEsn.UseVisualStyleBackColor = True
        '
        'txtAimVarOut
        '
        Me.txtAimVarOut.Location = New System.Drawing.Point(128, 266)
        Me.txtAimVarOut.Name = "txtAimVarOut"
        Me.txtAimVarOut.ReadOnly = True
        Me.txtAimVarOut.Size = New System.Drawing.Size(125, 20)
        Me.txtAimVarOut.TabIndex = 215
        '
        'txtAimFlshCnt
        '
        Me.txtAimFlshCnt.Location = New System.Drawing.Point(128, 134)
        Me.txtAimFlshCnt.Name = "txtAimFlshCnt"
        Me.txtAimFlshCnt.Size = New System.Drawing.Size(125, 20)
        Me.txtAimFlshCnt.TabIndex = 193
        '
        'txtAimNodeMap1
        '
        Me.txtAimNodeMap1.Location = New System.Drawing.Point(128, 200)
        Me.txtAimNodeMap1.Name = "txtAimNodeMap1"
        Me.txtAimNodeMap1.ReadOnly = True
        Me.txtAimNodeMap1.Size = New System.Drawing.Size(125, 20)
        Me.txtAimNodeMap1.TabIndex = 205
        '
        'frmViewAll
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.OldLace
        Me.ClientSize = New System.Drawing.Size(1197, 646)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnClearAll)
        Me.Controls.Add(Me.btnGetAll)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmViewAll"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GARVIDEX3000 Master Parameter Window"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.tabValveCommands.ResumeLayout(False)
        Me.tabValveCommands.PerformLayout()
        Me.tabAimCommands.ResumeLayout(False)
        Me.tabAimCommands.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
