Partial Class frmAVCCloner
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAVCCloner))
        Me.cbaoCfg1 = New System.Windows.Forms.CheckBox()
        Me.cbaoCfg2 = New System.Windows.Forms.CheckBox()
        Me.cbaoCfg3 = New System.Windows.Forms.CheckBox()
        Me.cbaoCfg4 = New System.Windows.Forms.CheckBox()
        Me.cbBACnetFHSetpoint = New System.Windows.Forms.CheckBox()
        Me.cbFlshCnt = New System.Windows.Forms.CheckBox()
        Me.cbDevAlrm = New System.Windows.Forms.CheckBox()
        Me.cbVavCfg0 = New System.Windows.Forms.CheckBox()
        Me.cbVavCfg1 = New System.Windows.Forms.CheckBox()
        Me.cbVavCfg2 = New System.Windows.Forms.CheckBox()
        Me.cbVavCfg3 = New System.Windows.Forms.CheckBox()
        Me.cbCavSetName1 = New System.Windows.Forms.CheckBox()
        Me.cbCavSetName2 = New System.Windows.Forms.CheckBox()
        Me.cbCavSetName3 = New System.Windows.Forms.CheckBox()
        Me.cbavSet = New System.Windows.Forms.CheckBox()
        Me.cbCavSetName0 = New System.Windows.Forms.CheckBox()
        Me.cbCavSet = New System.Windows.Forms.CheckBox()
        Me.cbflPid = New System.Windows.Forms.CheckBox()
        Me.cbFlUnits = New System.Windows.Forms.CheckBox()
        Me.cbflFact = New System.Windows.Forms.CheckBox()
        Me.cbfArea = New System.Windows.Forms.CheckBox()
        Me.cbActCh = New System.Windows.Forms.CheckBox()
        Me.cbaoScale4 = New System.Windows.Forms.CheckBox()
        Me.cbflSafeSet = New System.Windows.Forms.CheckBox()
        Me.cbMaxCfm = New System.Windows.Forms.CheckBox()
        Me.cbActLimit = New System.Windows.Forms.CheckBox()
        Me.cbaoScale3 = New System.Windows.Forms.CheckBox()
        Me.cbaoScale2 = New System.Windows.Forms.CheckBox()
        Me.cbaoScale1 = New System.Windows.Forms.CheckBox()
        Me.cbaiScale4 = New System.Windows.Forms.CheckBox()
        Me.cbaiScale3 = New System.Windows.Forms.CheckBox()
        Me.cbaiScale2 = New System.Windows.Forms.CheckBox()
        Me.cbAiScale1 = New System.Windows.Forms.CheckBox()
        Me.cbPurgeCfg = New System.Windows.Forms.CheckBox()
        Me.cbdiCfg0 = New System.Windows.Forms.CheckBox()
        Me.cbdiCfg1 = New System.Windows.Forms.CheckBox()
        Me.cbFiltc = New System.Windows.Forms.CheckBox()
        Me.cbSashDef = New System.Windows.Forms.CheckBox()
        Me.cbVlvId2 = New System.Windows.Forms.CheckBox()
        Me.cbVlvId1 = New System.Windows.Forms.CheckBox()
        Me.cbCfmBiasSet = New System.Windows.Forms.CheckBox()
        Me.cbActOvr = New System.Windows.Forms.CheckBox()
        Me.lblHeaderLabel = New System.Windows.Forms.Label()
        Me.btnCreateFile = New System.Windows.Forms.Button()
        Me.cbSelectAll = New System.Windows.Forms.CheckBox()
        Me.cbSelectNone = New System.Windows.Forms.CheckBox()
        Me.gbSelectBoxes = New System.Windows.Forms.GroupBox()
        Me.lblCheckCount = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.gbAO = New System.Windows.Forms.GroupBox()
        Me.gbAI = New System.Windows.Forms.GroupBox()
        Me.gbVAV = New System.Windows.Forms.GroupBox()
        Me.gbCAV = New System.Windows.Forms.GroupBox()
        Me.gbDI = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cbdoSet = New System.Windows.Forms.CheckBox()
        Me.lblModeLabel = New System.Windows.Forms.Label()
        Me.lblMode = New System.Windows.Forms.Label()
        Me.gbSelectBoxes.SuspendLayout()
        Me.gbAO.SuspendLayout()
        Me.gbAI.SuspendLayout()
        Me.gbVAV.SuspendLayout()
        Me.gbCAV.SuspendLayout()
        Me.gbDI.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'cbaoCfg1
        '
        Me.cbaoCfg1.AutoSize = True
        Me.cbaoCfg1.Checked = True
        Me.cbaoCfg1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbaoCfg1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbaoCfg1.Location = New System.Drawing.Point(6, 19)
        Me.cbaoCfg1.Name = "cbaoCfg1"
        Me.cbaoCfg1.Size = New System.Drawing.Size(83, 17)
        Me.cbaoCfg1.TabIndex = 0
        Me.cbaoCfg1.Text = "AO 1 Config"
        Me.cbaoCfg1.UseVisualStyleBackColor = True
        '
        'cbaoCfg2
        '
        Me.cbaoCfg2.AutoSize = True
        Me.cbaoCfg2.Checked = True
        Me.cbaoCfg2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbaoCfg2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbaoCfg2.Location = New System.Drawing.Point(6, CHECKBOXTOTAL)
        Me.cbaoCfg2.Name = "cbaoCfg2"
        Me.cbaoCfg2.Size = New System.Drawing.Size(83, 17)
        Me.cbaoCfg2.TabIndex = 1
        Me.cbaoCfg2.Text = "AO 2 Config"
        Me.cbaoCfg2.UseVisualStyleBackColor = True
        '
        'cbaoCfg3
        '
        Me.cbaoCfg3.AutoSize = True
        Me.cbaoCfg3.Checked = True
        Me.cbaoCfg3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbaoCfg3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbaoCfg3.Location = New System.Drawing.Point(6, 65)
        Me.cbaoCfg3.Name = "cbaoCfg3"
        Me.cbaoCfg3.Size = New System.Drawing.Size(83, 17)
        Me.cbaoCfg3.TabIndex = 2
        Me.cbaoCfg3.Text = "AO 3 Config"
        Me.cbaoCfg3.UseVisualStyleBackColor = True
        '
        'cbaoCfg4
        '
        Me.cbaoCfg4.AutoSize = True
        Me.cbaoCfg4.Checked = True
        Me.cbaoCfg4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbaoCfg4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbaoCfg4.Location = New System.Drawing.Point(6, 88)
        Me.cbaoCfg4.Name = "cbaoCfg4"
        Me.cbaoCfg4.Size = New System.Drawing.Size(83, 17)
        Me.cbaoCfg4.TabIndex = 3
        Me.cbaoCfg4.Text = "AO 4 Config"
        Me.cbaoCfg4.UseVisualStyleBackColor = True
        '
        'cbBACnetFHSetpoint
        '
        Me.cbBACnetFHSetpoint.AutoSize = True
        Me.cbBACnetFHSetpoint.Checked = True
        Me.cbBACnetFHSetpoint.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbBACnetFHSetpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbBACnetFHSetpoint.Location = New System.Drawing.Point(6, 19)
        Me.cbBACnetFHSetpoint.Name = "cbBACnetFHSetpoint"
        Me.cbBACnetFHSetpoint.Size = New System.Drawing.Size(127, 17)
        Me.cbBACnetFHSetpoint.TabIndex = 4
        Me.cbBACnetFHSetpoint.Text = "BACnet Configuration"
        Me.cbBACnetFHSetpoint.UseVisualStyleBackColor = True
        '
        'cbFlshCnt
        '
        Me.cbFlshCnt.AutoSize = True
        Me.cbFlshCnt.Location = New System.Drawing.Point(922, 28)
        Me.cbFlshCnt.Name = "cbFlshCnt"
        Me.cbFlshCnt.Size = New System.Drawing.Size(82, 17)
        Me.cbFlshCnt.TabIndex = 5
        Me.cbFlshCnt.Text = "Flash Count"
        Me.cbFlshCnt.UseVisualStyleBackColor = True
        Me.cbFlshCnt.Visible = False
        '
        'cbDevAlrm
        '
        Me.cbDevAlrm.AutoSize = True
        Me.cbDevAlrm.Checked = True
        Me.cbDevAlrm.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbDevAlrm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDevAlrm.Location = New System.Drawing.Point(6, 65)
        Me.cbDevAlrm.Name = "cbDevAlrm"
        Me.cbDevAlrm.Size = New System.Drawing.Size(100, 17)
        Me.cbDevAlrm.TabIndex = 6
        Me.cbDevAlrm.Text = "Deviation Alarm"
        Me.cbDevAlrm.UseVisualStyleBackColor = True
        '
        'cbVavCfg0
        '
        Me.cbVavCfg0.AutoSize = True
        Me.cbVavCfg0.Checked = True
        Me.cbVavCfg0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbVavCfg0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVavCfg0.Location = New System.Drawing.Point(6, 19)
        Me.cbVavCfg0.Name = "cbVavCfg0"
        Me.cbVavCfg0.Size = New System.Drawing.Size(89, 17)
        Me.cbVavCfg0.TabIndex = 10
        Me.cbVavCfg0.Text = "VAV Config 0"
        Me.cbVavCfg0.UseVisualStyleBackColor = True
        '
        'cbVavCfg1
        '
        Me.cbVavCfg1.AutoSize = True
        Me.cbVavCfg1.Checked = True
        Me.cbVavCfg1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbVavCfg1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVavCfg1.Location = New System.Drawing.Point(6, CHECKBOXTOTAL)
        Me.cbVavCfg1.Name = "cbVavCfg1"
        Me.cbVavCfg1.Size = New System.Drawing.Size(89, 17)
        Me.cbVavCfg1.TabIndex = 9
        Me.cbVavCfg1.Text = "VAV Config 1"
        Me.cbVavCfg1.UseVisualStyleBackColor = True
        '
        'cbVavCfg2
        '
        Me.cbVavCfg2.AutoSize = True
        Me.cbVavCfg2.Checked = True
        Me.cbVavCfg2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbVavCfg2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVavCfg2.Location = New System.Drawing.Point(6, 65)
        Me.cbVavCfg2.Name = "cbVavCfg2"
        Me.cbVavCfg2.Size = New System.Drawing.Size(89, 17)
        Me.cbVavCfg2.TabIndex = 8
        Me.cbVavCfg2.Text = "VAV Config 2"
        Me.cbVavCfg2.UseVisualStyleBackColor = True
        '
        'cbVavCfg3
        '
        Me.cbVavCfg3.AutoSize = True
        Me.cbVavCfg3.Checked = True
        Me.cbVavCfg3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbVavCfg3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVavCfg3.Location = New System.Drawing.Point(6, 88)
        Me.cbVavCfg3.Name = "cbVavCfg3"
        Me.cbVavCfg3.Size = New System.Drawing.Size(89, 17)
        Me.cbVavCfg3.TabIndex = 7
        Me.cbVavCfg3.Text = "VAV Config 3"
        Me.cbVavCfg3.UseVisualStyleBackColor = True
        '
        'cbCavSetName1
        '
        Me.cbCavSetName1.AutoSize = True
        Me.cbCavSetName1.Checked = True
        Me.cbCavSetName1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbCavSetName1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCavSetName1.Location = New System.Drawing.Point(101, CHECKBOXTOTAL)
        Me.cbCavSetName1.Name = "cbCavSetName1"
        Me.cbCavSetName1.Size = New System.Drawing.Size(129, 17)
        Me.cbCavSetName1.TabIndex = 21
        Me.cbCavSetName1.Text = "CAV Setpoint 1 Name"
        Me.cbCavSetName1.UseVisualStyleBackColor = True
        '
        'cbCavSetName2
        '
        Me.cbCavSetName2.AutoSize = True
        Me.cbCavSetName2.Checked = True
        Me.cbCavSetName2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbCavSetName2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCavSetName2.Location = New System.Drawing.Point(101, 65)
        Me.cbCavSetName2.Name = "cbCavSetName2"
        Me.cbCavSetName2.Size = New System.Drawing.Size(129, 17)
        Me.cbCavSetName2.TabIndex = 20
        Me.cbCavSetName2.Text = "CAV Setpoint 2 Name"
        Me.cbCavSetName2.UseVisualStyleBackColor = True
        '
        'cbCavSetName3
        '
        Me.cbCavSetName3.AutoSize = True
        Me.cbCavSetName3.Checked = True
        Me.cbCavSetName3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbCavSetName3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCavSetName3.Location = New System.Drawing.Point(101, 88)
        Me.cbCavSetName3.Name = "cbCavSetName3"
        Me.cbCavSetName3.Size = New System.Drawing.Size(129, 17)
        Me.cbCavSetName3.TabIndex = 19
        Me.cbCavSetName3.Text = "CAV Setpoint 3 Name"
        Me.cbCavSetName3.UseVisualStyleBackColor = True
        '
        'cbavSet
        '
        Me.cbavSet.AutoSize = True
        Me.cbavSet.Location = New System.Drawing.Point(922, 44)
        Me.cbavSet.Name = "cbavSet"
        Me.cbavSet.Size = New System.Drawing.Size(167, 17)
        Me.cbavSet.TabIndex = 18
        Me.cbavSet.Text = "Airflow Volume Setpoint Mode"
        Me.cbavSet.UseVisualStyleBackColor = True
        Me.cbavSet.Visible = False
        '
        'cbCavSetName0
        '
        Me.cbCavSetName0.AutoSize = True
        Me.cbCavSetName0.Checked = True
        Me.cbCavSetName0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbCavSetName0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCavSetName0.Location = New System.Drawing.Point(101, 19)
        Me.cbCavSetName0.Name = "cbCavSetName0"
        Me.cbCavSetName0.Size = New System.Drawing.Size(129, 17)
        Me.cbCavSetName0.TabIndex = 17
        Me.cbCavSetName0.Text = "CAV Setpoint 0 Name"
        Me.cbCavSetName0.UseVisualStyleBackColor = True
        '
        'cbCavSet
        '
        Me.cbCavSet.AutoSize = True
        Me.cbCavSet.Checked = True
        Me.cbCavSet.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbCavSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCavSet.Location = New System.Drawing.Point(6, 19)
        Me.cbCavSet.Name = "cbCavSet"
        Me.cbCavSet.Size = New System.Drawing.Size(89, 17)
        Me.cbCavSet.TabIndex = 16
        Me.cbCavSet.Text = "CAV Setpoint"
        Me.cbCavSet.UseVisualStyleBackColor = True
        '
        'cbflPid
        '
        Me.cbflPid.AutoSize = True
        Me.cbflPid.Location = New System.Drawing.Point(813, 120)
        Me.cbflPid.Name = "cbflPid"
        Me.cbflPid.Size = New System.Drawing.Size(115, 17)
        Me.cbflPid.TabIndex = 15
        Me.cbflPid.Text = "Flow PID Variables"
        Me.cbflPid.UseVisualStyleBackColor = True
        Me.cbflPid.Visible = False
        '
        'cbFlUnits
        '
        Me.cbFlUnits.AutoSize = True
        Me.cbFlUnits.Checked = True
        Me.cbFlUnits.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbFlUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFlUnits.Location = New System.Drawing.Point(6, CHECKBOXTOTAL)
        Me.cbFlUnits.Name = "cbFlUnits"
        Me.cbFlUnits.Size = New System.Drawing.Size(75, 17)
        Me.cbFlUnits.TabIndex = 14
        Me.cbFlUnits.Text = "Flow Units"
        Me.cbFlUnits.UseVisualStyleBackColor = True
        '
        'cbflFact
        '
        Me.cbflFact.AutoSize = True
        Me.cbflFact.Location = New System.Drawing.Point(813, 74)
        Me.cbflFact.Name = "cbflFact"
        Me.cbflFact.Size = New System.Drawing.Size(81, 17)
        Me.cbflFact.TabIndex = 13
        Me.cbflFact.Text = "Flow Factor"
        Me.cbflFact.UseVisualStyleBackColor = True
        Me.cbflFact.Visible = False
        '
        'cbfArea
        '
        Me.cbfArea.AutoSize = True
        Me.cbfArea.Location = New System.Drawing.Point(813, 51)
        Me.cbfArea.Name = "cbfArea"
        Me.cbfArea.Size = New System.Drawing.Size(74, 17)
        Me.cbfArea.TabIndex = 12
        Me.cbfArea.Text = "Duct Area"
        Me.cbfArea.UseVisualStyleBackColor = True
        Me.cbfArea.Visible = False
        '
        'cbActCh
        '
        Me.cbActCh.AutoSize = True
        Me.cbActCh.Location = New System.Drawing.Point(813, 28)
        Me.cbActCh.Name = "cbActCh"
        Me.cbActCh.Size = New System.Drawing.Size(103, 17)
        Me.cbActCh.TabIndex = 11
        Me.cbActCh.Text = "Active Channels"
        Me.cbActCh.UseVisualStyleBackColor = True
        Me.cbActCh.Visible = False
        '
        'cbaoScale4
        '
        Me.cbaoScale4.AutoSize = True
        Me.cbaoScale4.Checked = True
        Me.cbaoScale4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbaoScale4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbaoScale4.Location = New System.Drawing.Point(95, 88)
        Me.cbaoScale4.Name = "cbaoScale4"
        Me.cbaoScale4.Size = New System.Drawing.Size(88, 17)
        Me.cbaoScale4.TabIndex = 32
        Me.cbaoScale4.Text = "AO 4 Scaling"
        Me.cbaoScale4.UseVisualStyleBackColor = True
        '
        'cbflSafeSet
        '
        Me.cbflSafeSet.AutoSize = True
        Me.cbflSafeSet.Location = New System.Drawing.Point(922, 64)
        Me.cbflSafeSet.Name = "cbflSafeSet"
        Me.cbflSafeSet.Size = New System.Drawing.Size(166, 17)
        Me.cbflSafeSet.TabIndex = 31
        Me.cbflSafeSet.Text = "Default BACnet Flow Setpoint"
        Me.cbflSafeSet.UseVisualStyleBackColor = True
        Me.cbflSafeSet.Visible = False
        '
        'cbMaxCfm
        '
        Me.cbMaxCfm.AutoSize = True
        Me.cbMaxCfm.Location = New System.Drawing.Point(922, 87)
        Me.cbMaxCfm.Name = "cbMaxCfm"
        Me.cbMaxCfm.Size = New System.Drawing.Size(104, 17)
        Me.cbMaxCfm.TabIndex = 30
        Me.cbMaxCfm.Text = "Maximum Airflow"
        Me.cbMaxCfm.UseVisualStyleBackColor = True
        Me.cbMaxCfm.Visible = False
        '
        'cbActLimit
        '
        Me.cbActLimit.AutoSize = True
        Me.cbActLimit.Checked = True
        Me.cbActLimit.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbActLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbActLimit.Location = New System.Drawing.Point(139, 19)
        Me.cbActLimit.Name = "cbActLimit"
        Me.cbActLimit.Size = New System.Drawing.Size(90, 17)
        Me.cbActLimit.TabIndex = 29
        Me.cbActLimit.Text = "Actuator Limit"
        Me.cbActLimit.UseVisualStyleBackColor = True
        '
        'cbaoScale3
        '
        Me.cbaoScale3.AutoSize = True
        Me.cbaoScale3.Checked = True
        Me.cbaoScale3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbaoScale3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbaoScale3.Location = New System.Drawing.Point(95, 65)
        Me.cbaoScale3.Name = "cbaoScale3"
        Me.cbaoScale3.Size = New System.Drawing.Size(88, 17)
        Me.cbaoScale3.TabIndex = 28
        Me.cbaoScale3.Text = "AO 3 Scaling"
        Me.cbaoScale3.UseVisualStyleBackColor = True
        '
        'cbaoScale2
        '
        Me.cbaoScale2.AutoSize = True
        Me.cbaoScale2.Checked = True
        Me.cbaoScale2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbaoScale2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbaoScale2.Location = New System.Drawing.Point(95, CHECKBOXTOTAL)
        Me.cbaoScale2.Name = "cbaoScale2"
        Me.cbaoScale2.Size = New System.Drawing.Size(88, 17)
        Me.cbaoScale2.TabIndex = 27
        Me.cbaoScale2.Text = "AO 2 Scaling"
        Me.cbaoScale2.UseVisualStyleBackColor = True
        '
        'cbaoScale1
        '
        Me.cbaoScale1.AutoSize = True
        Me.cbaoScale1.Checked = True
        Me.cbaoScale1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbaoScale1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbaoScale1.Location = New System.Drawing.Point(95, 19)
        Me.cbaoScale1.Name = "cbaoScale1"
        Me.cbaoScale1.Size = New System.Drawing.Size(88, 17)
        Me.cbaoScale1.TabIndex = 26
        Me.cbaoScale1.Text = "AO 1 Scaling"
        Me.cbaoScale1.UseVisualStyleBackColor = True
        '
        'cbaiScale4
        '
        Me.cbaiScale4.AutoSize = True
        Me.cbaiScale4.Checked = True
        Me.cbaiScale4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbaiScale4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbaiScale4.Location = New System.Drawing.Point(6, 88)
        Me.cbaiScale4.Name = "cbaiScale4"
        Me.cbaiScale4.Size = New System.Drawing.Size(83, 17)
        Me.cbaiScale4.TabIndex = 25
        Me.cbaiScale4.Text = "AI 4 Scaling"
        Me.cbaiScale4.UseVisualStyleBackColor = True
        '
        'cbaiScale3
        '
        Me.cbaiScale3.AutoSize = True
        Me.cbaiScale3.Checked = True
        Me.cbaiScale3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbaiScale3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbaiScale3.Location = New System.Drawing.Point(6, 65)
        Me.cbaiScale3.Name = "cbaiScale3"
        Me.cbaiScale3.Size = New System.Drawing.Size(83, 17)
        Me.cbaiScale3.TabIndex = 24
        Me.cbaiScale3.Text = "AI 3 Scaling"
        Me.cbaiScale3.UseVisualStyleBackColor = True
        '
        'cbaiScale2
        '
        Me.cbaiScale2.AutoSize = True
        Me.cbaiScale2.Checked = True
        Me.cbaiScale2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbaiScale2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbaiScale2.Location = New System.Drawing.Point(6, CHECKBOXTOTAL)
        Me.cbaiScale2.Name = "cbaiScale2"
        Me.cbaiScale2.Size = New System.Drawing.Size(83, 17)
        Me.cbaiScale2.TabIndex = 23
        Me.cbaiScale2.Text = "AI 2 Scaling"
        Me.cbaiScale2.UseVisualStyleBackColor = True
        '
        'cbAiScale1
        '
        Me.cbAiScale1.AutoSize = True
        Me.cbAiScale1.Checked = True
        Me.cbAiScale1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbAiScale1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAiScale1.Location = New System.Drawing.Point(6, 19)
        Me.cbAiScale1.Name = "cbAiScale1"
        Me.cbAiScale1.Size = New System.Drawing.Size(83, 17)
        Me.cbAiScale1.TabIndex = 22
        Me.cbAiScale1.Text = "AI 1 Scaling"
        Me.cbAiScale1.UseVisualStyleBackColor = True
        '
        'cbPurgeCfg
        '
        Me.cbPurgeCfg.AutoSize = True
        Me.cbPurgeCfg.Checked = True
        Me.cbPurgeCfg.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbPurgeCfg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPurgeCfg.Location = New System.Drawing.Point(139, 65)
        Me.cbPurgeCfg.Name = "cbPurgeCfg"
        Me.cbPurgeCfg.Size = New System.Drawing.Size(95, 17)
        Me.cbPurgeCfg.TabIndex = 43
        Me.cbPurgeCfg.Text = "Purge Settings"
        Me.cbPurgeCfg.UseVisualStyleBackColor = True
        '
        'cbdiCfg0
        '
        Me.cbdiCfg0.AutoSize = True
        Me.cbdiCfg0.Checked = True
        Me.cbdiCfg0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbdiCfg0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbdiCfg0.Location = New System.Drawing.Point(6, 19)
        Me.cbdiCfg0.Name = "cbdiCfg0"
        Me.cbdiCfg0.Size = New System.Drawing.Size(79, 17)
        Me.cbdiCfg0.TabIndex = CHECKBOXTOTAL
        Me.cbdiCfg0.Text = "DI 0 Config"
        Me.cbdiCfg0.UseVisualStyleBackColor = True
        '
        'cbdiCfg1
        '
        Me.cbdiCfg1.AutoSize = True
        Me.cbdiCfg1.Checked = True
        Me.cbdiCfg1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbdiCfg1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbdiCfg1.Location = New System.Drawing.Point(6, CHECKBOXTOTAL)
        Me.cbdiCfg1.Name = "cbdiCfg1"
        Me.cbdiCfg1.Size = New System.Drawing.Size(79, 17)
        Me.cbdiCfg1.TabIndex = 41
        Me.cbdiCfg1.Text = "DI 1 Config"
        Me.cbdiCfg1.UseVisualStyleBackColor = True
        '
        'cbFiltc
        '
        Me.cbFiltc.AutoSize = True
        Me.cbFiltc.Checked = True
        Me.cbFiltc.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbFiltc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFiltc.Location = New System.Drawing.Point(6, 88)
        Me.cbFiltc.Name = "cbFiltc"
        Me.cbFiltc.Size = New System.Drawing.Size(53, 17)
        Me.cbFiltc.TabIndex = 40
        Me.cbFiltc.Text = "Filters"
        Me.cbFiltc.UseVisualStyleBackColor = True
        '
        'cbSashDef
        '
        Me.cbSashDef.AutoSize = True
        Me.cbSashDef.Checked = True
        Me.cbSashDef.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbSashDef.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSashDef.Location = New System.Drawing.Point(139, CHECKBOXTOTAL)
        Me.cbSashDef.Name = "cbSashDef"
        Me.cbSashDef.Size = New System.Drawing.Size(122, 17)
        Me.cbSashDef.TabIndex = 39
        Me.cbSashDef.Text = "Fume Hood Settings"
        Me.cbSashDef.UseVisualStyleBackColor = True
        '
        'cbVlvId2
        '
        Me.cbVlvId2.AutoSize = True
        Me.cbVlvId2.Location = New System.Drawing.Point(922, 156)
        Me.cbVlvId2.Name = "cbVlvId2"
        Me.cbVlvId2.Size = New System.Drawing.Size(76, 17)
        Me.cbVlvId2.TabIndex = 38
        Me.cbVlvId2.Text = "Valve 2 ID"
        Me.cbVlvId2.UseVisualStyleBackColor = True
        Me.cbVlvId2.Visible = False
        '
        'cbVlvId1
        '
        Me.cbVlvId1.AutoSize = True
        Me.cbVlvId1.Location = New System.Drawing.Point(922, 133)
        Me.cbVlvId1.Name = "cbVlvId1"
        Me.cbVlvId1.Size = New System.Drawing.Size(76, 17)
        Me.cbVlvId1.TabIndex = 37
        Me.cbVlvId1.Text = "Valve 1 ID"
        Me.cbVlvId1.UseVisualStyleBackColor = True
        Me.cbVlvId1.Visible = False
        '
        'cbCfmBiasSet
        '
        Me.cbCfmBiasSet.AutoSize = True
        Me.cbCfmBiasSet.Checked = True
        Me.cbCfmBiasSet.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbCfmBiasSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCfmBiasSet.Location = New System.Drawing.Point(6, CHECKBOXTOTAL)
        Me.cbCfmBiasSet.Name = "cbCfmBiasSet"
        Me.cbCfmBiasSet.Size = New System.Drawing.Size(88, 17)
        Me.cbCfmBiasSet.TabIndex = 36
        Me.cbCfmBiasSet.Text = "Setpoint Bias"
        Me.cbCfmBiasSet.UseVisualStyleBackColor = True
        '
        'cbActOvr
        '
        Me.cbActOvr.AutoSize = True
        Me.cbActOvr.Location = New System.Drawing.Point(922, 110)
        Me.cbActOvr.Name = "cbActOvr"
        Me.cbActOvr.Size = New System.Drawing.Size(109, 17)
        Me.cbActOvr.TabIndex = 35
        Me.cbActOvr.Text = "Actuator Override"
        Me.cbActOvr.UseVisualStyleBackColor = True
        Me.cbActOvr.Visible = False
        '
        'lblHeaderLabel
        '
        Me.lblHeaderLabel.AutoSize = True
        Me.lblHeaderLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeaderLabel.Location = New System.Drawing.Point(9, 9)
        Me.lblHeaderLabel.Name = "lblHeaderLabel"
        Me.lblHeaderLabel.Size = New System.Drawing.Size(239, 17)
        Me.lblHeaderLabel.TabIndex = 44
        Me.lblHeaderLabel.Text = "Select the Parameters to Clone:"
        '
        'btnCreateFile
        '
        Me.btnCreateFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreateFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreateFile.Location = New System.Drawing.Point(287, 386)
        Me.btnCreateFile.Name = "btnCreateFile"
        Me.btnCreateFile.Size = New System.Drawing.Size(136, 27)
        Me.btnCreateFile.TabIndex = 45
        Me.btnCreateFile.Text = "Generate Clone"
        Me.btnCreateFile.UseVisualStyleBackColor = True
        '
        'cbSelectAll
        '
        Me.cbSelectAll.AutoSize = True
        Me.cbSelectAll.Checked = True
        Me.cbSelectAll.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbSelectAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSelectAll.Location = New System.Drawing.Point(6, 18)
        Me.cbSelectAll.Name = "cbSelectAll"
        Me.cbSelectAll.Size = New System.Drawing.Size(37, 17)
        Me.cbSelectAll.TabIndex = 46
        Me.cbSelectAll.Text = "All"
        Me.cbSelectAll.UseVisualStyleBackColor = True
        '
        'cbSelectNone
        '
        Me.cbSelectNone.AutoSize = True
        Me.cbSelectNone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSelectNone.Location = New System.Drawing.Point(6, 36)
        Me.cbSelectNone.Name = "cbSelectNone"
        Me.cbSelectNone.Size = New System.Drawing.Size(52, 17)
        Me.cbSelectNone.TabIndex = 47
        Me.cbSelectNone.Text = "None"
        Me.cbSelectNone.UseVisualStyleBackColor = True
        '
        'gbSelectBoxes
        '
        Me.gbSelectBoxes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbSelectBoxes.Controls.Add(Me.cbSelectAll)
        Me.gbSelectBoxes.Controls.Add(Me.cbSelectNone)
        Me.gbSelectBoxes.Controls.Add(Me.lblCheckCount)
        Me.gbSelectBoxes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbSelectBoxes.Location = New System.Drawing.Point(287, 289)
        Me.gbSelectBoxes.Name = "gbSelectBoxes"
        Me.gbSelectBoxes.Size = New System.Drawing.Size(136, 82)
        Me.gbSelectBoxes.TabIndex = 48
        Me.gbSelectBoxes.TabStop = False
        Me.gbSelectBoxes.Text = "Select:"
        '
        'lblCheckCount
        '
        Me.lblCheckCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCheckCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCheckCount.Location = New System.Drawing.Point(27, 65)
        Me.lblCheckCount.Name = "lblCheckCount"
        Me.lblCheckCount.Size = New System.Drawing.Size(103, 13)
        Me.lblCheckCount.TabIndex = 49
        Me.lblCheckCount.Text = "32/32 Selected"
        Me.lblCheckCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbAO
        '
        Me.gbAO.Controls.Add(Me.cbaoCfg1)
        Me.gbAO.Controls.Add(Me.cbaoCfg2)
        Me.gbAO.Controls.Add(Me.cbaoCfg3)
        Me.gbAO.Controls.Add(Me.cbaoCfg4)
        Me.gbAO.Controls.Add(Me.cbaoScale1)
        Me.gbAO.Controls.Add(Me.cbaoScale2)
        Me.gbAO.Controls.Add(Me.cbaoScale3)
        Me.gbAO.Controls.Add(Me.cbaoScale4)
        Me.gbAO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAO.Location = New System.Drawing.Point(219, 29)
        Me.gbAO.Name = "gbAO"
        Me.gbAO.Size = New System.Drawing.Size(203, 124)
        Me.gbAO.TabIndex = 50
        Me.gbAO.TabStop = False
        Me.gbAO.Text = "Analog Output"
        '
        'gbAI
        '
        Me.gbAI.Controls.Add(Me.cbAiScale1)
        Me.gbAI.Controls.Add(Me.cbaiScale2)
        Me.gbAI.Controls.Add(Me.cbaiScale3)
        Me.gbAI.Controls.Add(Me.cbaiScale4)
        Me.gbAI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAI.Location = New System.Drawing.Point(116, 29)
        Me.gbAI.Name = "gbAI"
        Me.gbAI.Size = New System.Drawing.Size(97, 124)
        Me.gbAI.TabIndex = 51
        Me.gbAI.TabStop = False
        Me.gbAI.Text = "Analog Input"
        '
        'gbVAV
        '
        Me.gbVAV.Controls.Add(Me.cbVavCfg0)
        Me.gbVAV.Controls.Add(Me.cbVavCfg3)
        Me.gbVAV.Controls.Add(Me.cbVavCfg2)
        Me.gbVAV.Controls.Add(Me.cbVavCfg1)
        Me.gbVAV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbVAV.Location = New System.Drawing.Point(259, 159)
        Me.gbVAV.Name = "gbVAV"
        Me.gbVAV.Size = New System.Drawing.Size(163, 124)
        Me.gbVAV.TabIndex = 52
        Me.gbVAV.TabStop = False
        Me.gbVAV.Text = "Variable Airflow Volume"
        '
        'gbCAV
        '
        Me.gbCAV.Controls.Add(Me.cbCavSetName0)
        Me.gbCAV.Controls.Add(Me.cbCavSetName3)
        Me.gbCAV.Controls.Add(Me.cbCavSet)
        Me.gbCAV.Controls.Add(Me.cbCavSetName1)
        Me.gbCAV.Controls.Add(Me.cbCavSetName2)
        Me.gbCAV.Controls.Add(Me.cbCfmBiasSet)
        Me.gbCAV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbCAV.Location = New System.Drawing.Point(12, 159)
        Me.gbCAV.Name = "gbCAV"
        Me.gbCAV.Size = New System.Drawing.Size(241, 124)
        Me.gbCAV.TabIndex = 53
        Me.gbCAV.TabStop = False
        Me.gbCAV.Text = "Constant Airflow Volume"
        '
        'gbDI
        '
        Me.gbDI.Controls.Add(Me.cbdiCfg0)
        Me.gbDI.Controls.Add(Me.cbdiCfg1)
        Me.gbDI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbDI.Location = New System.Drawing.Point(12, 29)
        Me.gbDI.Name = "gbDI"
        Me.gbDI.Size = New System.Drawing.Size(98, 124)
        Me.gbDI.TabIndex = 54
        Me.gbDI.TabStop = False
        Me.gbDI.Text = "Digital Inputs"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cbdoSet)
        Me.GroupBox2.Controls.Add(Me.cbBACnetFHSetpoint)
        Me.GroupBox2.Controls.Add(Me.cbDevAlrm)
        Me.GroupBox2.Controls.Add(Me.cbFlUnits)
        Me.GroupBox2.Controls.Add(Me.cbFiltc)
        Me.GroupBox2.Controls.Add(Me.cbActLimit)
        Me.GroupBox2.Controls.Add(Me.cbSashDef)
        Me.GroupBox2.Controls.Add(Me.cbPurgeCfg)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 289)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(269, 124)
        Me.GroupBox2.TabIndex = 55
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Other Settings"
        '
        'cbdoSet
        '
        Me.cbdoSet.AutoSize = True
        Me.cbdoSet.Checked = True
        Me.cbdoSet.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbdoSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbdoSet.Location = New System.Drawing.Point(139, 88)
        Me.cbdoSet.Name = "cbdoSet"
        Me.cbdoSet.Size = New System.Drawing.Size(94, 17)
        Me.cbdoSet.TabIndex = 44
        Me.cbdoSet.Text = "Alarm ReBeep"
        Me.cbdoSet.UseVisualStyleBackColor = True
        '
        'lblModeLabel
        '
        Me.lblModeLabel.AutoSize = True
        Me.lblModeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModeLabel.Location = New System.Drawing.Point(12, 420)
        Me.lblModeLabel.Name = "lblModeLabel"
        Me.lblModeLabel.Size = New System.Drawing.Size(91, 13)
        Me.lblModeLabel.TabIndex = 56
        Me.lblModeLabel.Text = "Current Mode: "
        '
        'lblMode
        '
        Me.lblMode.AutoSize = True
        Me.lblMode.Location = New System.Drawing.Point(96, 420)
        Me.lblMode.Name = "lblMode"
        Me.lblMode.Size = New System.Drawing.Size(62, 13)
        Me.lblMode.TabIndex = 57
        Me.lblMode.Text = "Fume Hood"
        '
        'frmAVCCloner
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Cornsilk
        Me.ClientSize = New System.Drawing.Size(440, 441)
        Me.Controls.Add(Me.lblMode)
        Me.Controls.Add(Me.lblModeLabel)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.gbDI)
        Me.Controls.Add(Me.gbCAV)
        Me.Controls.Add(Me.gbVAV)
        Me.Controls.Add(Me.gbAI)
        Me.Controls.Add(Me.gbAO)
        Me.Controls.Add(Me.gbSelectBoxes)
        Me.Controls.Add(Me.btnCreateFile)
        Me.Controls.Add(Me.lblHeaderLabel)
        Me.Controls.Add(Me.cbVlvId2)
        Me.Controls.Add(Me.cbVlvId1)
        Me.Controls.Add(Me.cbActOvr)
        Me.Controls.Add(Me.cbflSafeSet)
        Me.Controls.Add(Me.cbMaxCfm)
        Me.Controls.Add(Me.cbavSet)
        Me.Controls.Add(Me.cbflPid)
        Me.Controls.Add(Me.cbflFact)
        Me.Controls.Add(Me.cbfArea)
        Me.Controls.Add(Me.cbActCh)
        Me.Controls.Add(Me.cbFlshCnt)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmAVCCloner"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Clone Utility"
        Me.gbSelectBoxes.ResumeLayout(False)
        Me.gbSelectBoxes.PerformLayout()
        Me.gbAO.ResumeLayout(False)
        Me.gbAO.PerformLayout()
        Me.gbAI.ResumeLayout(False)
        Me.gbAI.PerformLayout()
        Me.gbVAV.ResumeLayout(False)
        Me.gbVAV.PerformLayout()
        Me.gbCAV.ResumeLayout(False)
        Me.gbCAV.PerformLayout()
        Me.gbDI.ResumeLayout(False)
        Me.gbDI.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
