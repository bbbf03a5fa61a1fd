Partial Class frmCommunications
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCommunications))
        '
        'btnAVC5_vavCfg
        '
        Me.btnAVC5_vavCfg.Name = "btnAVC5_vavCfg"
        Me.btnAVC5_vavCfg.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_vavCfg.TabIndex = 87
        Me.btnAVC5_vavCfg.TabStop = False
        Me.btnAVC5_vavCfg.Text = "vavCfg"
        Me.btnAVC5_vavCfg.UseVisualStyleBackColor = False
        '
        'btnAVC5_setClk
        '
        Me.btnAVC5_setClk.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_setClk.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_setClk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_setClk.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_setClk.Location = New System.Drawing.Point(566, 15)
        Me.btnAVC5_setClk.Name = "btnAVC5_setClk"
        Me.btnAVC5_setClk.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_setClk.TabIndex = 86
        Me.btnAVC5_setClk.TabStop = False
        Me.btnAVC5_setClk.Text = "setClk"
        Me.btnAVC5_setClk.UseVisualStyleBackColor = False
        '
        'btnAVC5_purgeCfg
        '
        Me.btnAVC5_purgeCfg.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_purgeCfg.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_purgeCfg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_purgeCfg.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_purgeCfg.Location = New System.Drawing.Point(474, 177)
        Me.btnAVC5_purgeCfg.Name = "btnAVC5_purgeCfg"
        Me.btnAVC5_purgeCfg.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_purgeCfg.TabIndex = 85
        Me.btnAVC5_purgeCfg.TabStop = False
        Me.btnAVC5_purgeCfg.Text = "purgeCfg"
        Me.btnAVC5_purgeCfg.UseVisualStyleBackColor = False
        '
        'btnAVC5_sashDef
        '
        Me.btnAVC5_sashDef.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_sashDef.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_sashDef.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_sashDef.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_sashDef.Location = New System.Drawing.Point(474, 231)
        Me.btnAVC5_sashDef.Name = "btnAVC5_sashDef"
        Me.btnAVC5_sashDef.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_sashDef.TabIndex = 84
        Me.btnAVC5_sashDef.TabStop = False
        Me.btnAVC5_sashDef.Text = "sashDef"
        Me.btnAVC5_sashDef.UseVisualStyleBackColor = False
        '
        'btnAVC5_KpCal
        '
        Me.btnAVC5_KpCal.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_KpCal.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_KpCal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_KpCal.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_KpCal.Location = New System.Drawing.Point(382, 178)
        Me.btnAVC5_KpCal.Name = "btnAVC5_KpCal"
        Me.btnAVC5_KpCal.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_KpCal.TabIndex = 83
        Me.btnAVC5_KpCal.TabStop = False
        Me.btnAVC5_KpCal.Text = "KpCal"
        Me.btnAVC5_KpCal.UseVisualStyleBackColor = False
        '
        'btnAVC5_KiCal
        '
        Me.btnAVC5_KiCal.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_KiCal.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_KiCal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_KiCal.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_KiCal.Location = New System.Drawing.Point(382, 150)
        Me.btnAVC5_KiCal.Name = "btnAVC5_KiCal"
        Me.btnAVC5_KiCal.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_KiCal.TabIndex = 82
        Me.btnAVC5_KiCal.TabStop = False
        Me.btnAVC5_KiCal.Text = "KiCal"
        Me.btnAVC5_KiCal.UseVisualStyleBackColor = False
        '
        'btnAVC5_cavSetName
        '
        Me.btnAVC5_cavSetName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_cavSetName.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_cavSetName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_cavSetName.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_cavSetName.Location = New System.Drawing.Point(107, 204)
        Me.btnAVC5_cavSetName.Name = "btnAVC5_cavSetName"
        Me.btnAVC5_cavSetName.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_cavSetName.TabIndex = 81
        Me.btnAVC5_cavSetName.TabStop = False
        Me.btnAVC5_cavSetName.Text = "cavSetName"
        Me.btnAVC5_cavSetName.UseVisualStyleBackColor = False
        '
        'btnAVC5_vlvId
        '
        Me.btnAVC5_vlvId.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_vlvId.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_vlvId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_vlvId.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_vlvId.Location = New System.Drawing.Point(566, 178)
        Me.btnAVC5_vlvId.Name = "btnAVC5_vlvId"
        Me.btnAVC5_vlvId.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_vlvId.TabIndex = 80
        Me.btnAVC5_vlvId.TabStop = False
        Me.btnAVC5_vlvId.Text = "vlvId"
        Me.btnAVC5_vlvId.UseVisualStyleBackColor = False
        '
        'btnAVC5_aiScale
        '
        Me.btnAVC5_aiScale.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_aiScale.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_aiScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_aiScale.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_aiScale.Location = New System.Drawing.Point(14, 150)
        Me.btnAVC5_aiScale.Name = "btnAVC5_aiScale"
        Me.btnAVC5_aiScale.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_aiScale.TabIndex = 79
        Me.btnAVC5_aiScale.TabStop = False
        Me.btnAVC5_aiScale.Text = "aiScale"
        Me.btnAVC5_aiScale.UseVisualStyleBackColor = False
        '
        'btnAVC5_cfmBiasSet
        '
        Me.btnAVC5_cfmBiasSet.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_cfmBiasSet.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_cfmBiasSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_cfmBiasSet.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_cfmBiasSet.Location = New System.Drawing.Point(199, 15)
        Me.btnAVC5_cfmBiasSet.Name = "btnAVC5_cfmBiasSet"
        Me.btnAVC5_cfmBiasSet.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_cfmBiasSet.TabIndex = 78
        Me.btnAVC5_cfmBiasSet.TabStop = False
        Me.btnAVC5_cfmBiasSet.Text = "cfmBiasSet"
        Me.btnAVC5_cfmBiasSet.UseVisualStyleBackColor = False
        '
        'btnAVC5_devAlrm
        '
        Me.btnAVC5_devAlrm.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_devAlrm.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_devAlrm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_devAlrm.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_devAlrm.Location = New System.Drawing.Point(198, 177)
        Me.btnAVC5_devAlrm.Name = "btnAVC5_devAlrm"
        Me.btnAVC5_devAlrm.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_devAlrm.TabIndex = 77
        Me.btnAVC5_devAlrm.TabStop = False
        Me.btnAVC5_devAlrm.Text = "devAlrm"
        Me.btnAVC5_devAlrm.UseVisualStyleBackColor = False
        '
        'btnAVC5_cfmAlrm
        '
        Me.btnAVC5_cfmAlrm.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_cfmAlrm.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_cfmAlrm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_cfmAlrm.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_cfmAlrm.Location = New System.Drawing.Point(107, 231)
        Me.btnAVC5_cfmAlrm.Name = "btnAVC5_cfmAlrm"
        Me.btnAVC5_cfmAlrm.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_cfmAlrm.TabIndex = 76
        Me.btnAVC5_cfmAlrm.TabStop = False
        Me.btnAVC5_cfmAlrm.Text = "cfmAlrm"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_cfmAlrm, "Toggle random ")
        Me.btnAVC5_cfmAlrm.UseVisualStyleBackColor = False
        '
        'btnAVC5_actOvr
        '
        Me.btnAVC5_actOvr.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_actOvr.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_actOvr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_actOvr.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_actOvr.Location = New System.Drawing.Point(14, 69)
        Me.btnAVC5_actOvr.Name = "btnAVC5_actOvr"
        Me.btnAVC5_actOvr.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_actOvr.TabIndex = 75
        Me.btnAVC5_actOvr.TabStop = False
        Me.btnAVC5_actOvr.Text = "actOvr"
        Me.btnAVC5_actOvr.UseVisualStyleBackColor = False
        '
        'btnAVC5_actLimit
        '
        Me.btnAVC5_actLimit.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_actLimit.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_actLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_actLimit.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_actLimit.Location = New System.Drawing.Point(14, 42)
        Me.btnAVC5_actLimit.Name = "btnAVC5_actLimit"
        Me.btnAVC5_actLimit.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_actLimit.TabIndex = 74
        Me.btnAVC5_actLimit.TabStop = False
        Me.btnAVC5_actLimit.Text = "actLimit"
        Me.btnAVC5_actLimit.UseVisualStyleBackColor = False
        '
        'btnAVC5_cavSet
        '
        Me.btnAVC5_cavSet.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_cavSet.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_cavSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_cavSet.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_cavSet.Location = New System.Drawing.Point(106, 177)
        Me.btnAVC5_cavSet.Name = "btnAVC5_cavSet"
        Me.btnAVC5_cavSet.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_cavSet.TabIndex = 73
        Me.btnAVC5_cavSet.TabStop = False
        Me.btnAVC5_cavSet.Text = "cavSet"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_cavSet, "Set Mac Address over Insight." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnAVC5_cavSet.UseVisualStyleBackColor = False
        '
        'btnAVC5_flPid
        '
        Me.btnAVC5_flPid.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_flPid.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_flPid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_flPid.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_flPid.Location = New System.Drawing.Point(383, 15)
        Me.btnAVC5_flPid.Name = "btnAVC5_flPid"
        Me.btnAVC5_flPid.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_flPid.TabIndex = 72
        Me.btnAVC5_flPid.TabStop = False
        Me.btnAVC5_flPid.Text = "flPid"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_flPid, "Set Mac Address over Insight." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnAVC5_flPid.UseVisualStyleBackColor = False
        '
        'btnACV5_macAddr
        '
        Me.btnACV5_macAddr.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnACV5_macAddr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnACV5_macAddr.ForeColor = System.Drawing.Color.Green
        Me.btnACV5_macAddr.Location = New System.Drawing.Point(474, 42)
        Me.btnACV5_macAddr.Name = "btnACV5_macAddr"
        Me.btnACV5_macAddr.Size = New System.Drawing.Size(86, 23)
        Me.btnACV5_macAddr.TabIndex = 70
        Me.btnACV5_macAddr.TabStop = False
        Me.btnACV5_macAddr.Text = "macAddr"
        Me.ToolTip1.SetToolTip(Me.btnACV5_macAddr, "Set Mac Address over Insight." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnACV5_macAddr.UseVisualStyleBackColor = True
        '
        'btnAVC5_pidFlow
        '
        Me.btnAVC5_pidFlow.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_pidFlow.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_pidFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_pidFlow.ForeColor = System.Drawing.Color.Blue
        Me.btnAVC5_pidFlow.Location = New System.Drawing.Point(474, 150)
        Me.btnAVC5_pidFlow.Name = "btnAVC5_pidFlow"
        Me.btnAVC5_pidFlow.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_pidFlow.TabIndex = 69
        Me.btnAVC5_pidFlow.TabStop = False
        Me.btnAVC5_pidFlow.Text = "pidFlow"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_pidFlow, "Report the current CFM value" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnAVC5_pidFlow.UseVisualStyleBackColor = False
        '
        'btnAVC5_doSet
        '
        Me.btnAVC5_doSet.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_doSet.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_doSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_doSet.ForeColor = System.Drawing.Color.Blue
        Me.btnAVC5_doSet.Location = New System.Drawing.Point(291, 15)
        Me.btnAVC5_doSet.Name = "btnAVC5_doSet"
        Me.btnAVC5_doSet.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_doSet.TabIndex = 67
        Me.btnAVC5_doSet.TabStop = False
        Me.btnAVC5_doSet.Text = "doSet"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_doSet, "Read the CPU Type code")
        Me.btnAVC5_doSet.UseVisualStyleBackColor = False
        '
        'btnAVC5_diPoll
        '
        Me.btnAVC5_diPoll.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_diPoll.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_diPoll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_diPoll.ForeColor = System.Drawing.Color.Blue
        Me.btnAVC5_diPoll.Location = New System.Drawing.Point(199, 231)
        Me.btnAVC5_diPoll.Name = "btnAVC5_diPoll"
        Me.btnAVC5_diPoll.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_diPoll.TabIndex = 68
        Me.btnAVC5_diPoll.TabStop = False
        Me.btnAVC5_diPoll.Text = "diPoll"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_diPoll, "Read the CPU generated password")
        Me.btnAVC5_diPoll.UseVisualStyleBackColor = False
        '
        'btnAVC5aiPoll
        '
        Me.btnAVC5aiPoll.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5aiPoll.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5aiPoll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5aiPoll.ForeColor = System.Drawing.Color.Blue
        Me.btnAVC5aiPoll.Location = New System.Drawing.Point(14, 123)
        Me.btnAVC5aiPoll.Name = "btnAVC5aiPoll"
        Me.btnAVC5aiPoll.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5aiPoll.TabIndex = 66
        Me.btnAVC5aiPoll.TabStop = False
        Me.btnAVC5aiPoll.Text = "aiPoll"
        Me.ToolTip1.SetToolTip(Me.btnAVC5aiPoll, "Report the current CFM value" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnAVC5aiPoll.UseVisualStyleBackColor = False
        '
        'btnAVC5_avSet
        '
        Me.btnAVC5_avSet.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_avSet.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_avSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_avSet.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_avSet.Location = New System.Drawing.Point(106, 15)
        Me.btnAVC5_avSet.Name = "btnAVC5_avSet"
        Me.btnAVC5_avSet.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_avSet.TabIndex = 65
        Me.btnAVC5_avSet.TabStop = False
        Me.btnAVC5_avSet.Text = "avSet"
        Me.btnAVC5_avSet.UseVisualStyleBackColor = False
        '
        'btn_AVC5actCh
        '
        Me.btn_AVC5actCh.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btn_AVC5actCh.ContextMenuStrip = Me.cmsCommandButtons
        Me.btn_AVC5actCh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_AVC5actCh.ForeColor = System.Drawing.Color.Green
        Me.btn_AVC5actCh.Location = New System.Drawing.Point(14, 15)
        Me.btn_AVC5actCh.Name = "btn_AVC5actCh"
        Me.btn_AVC5actCh.Size = New System.Drawing.Size(86, 23)
        Me.btn_AVC5actCh.TabIndex = 33
        Me.btn_AVC5actCh.TabStop = False
        Me.btn_AVC5actCh.Text = "actCh"
        Me.ToolTip1.SetToolTip(Me.btn_AVC5actCh, "Set number of active Mic input channels <0 - 4>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_AVC5actCh.UseVisualStyleBackColor = False
        '
        'btnAVC5_bacDevId
        '
        Me.btnAVC5_bacDevId.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_bacDevId.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_bacDevId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_bacDevId.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_bacDevId.Location = New System.Drawing.Point(106, 69)
        Me.btnAVC5_bacDevId.Name = "btnAVC5_bacDevId"
        Me.btnAVC5_bacDevId.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_bacDevId.TabIndex = 28
        Me.btnAVC5_bacDevId.TabStop = False
        Me.btnAVC5_bacDevId.Text = "bacDevId"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_bacDevId, resources.GetString("btnAVC5_bacDevId.ToolTip"))
        Me.btnAVC5_bacDevId.UseVisualStyleBackColor = False
        '
        'btnAVC5_filtc
        '
        Me.btnAVC5_filtc.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_filtc.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_filtc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_filtc.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_filtc.Location = New System.Drawing.Point(291, 150)
        Me.btnAVC5_filtc.Name = "btnAVC5_filtc"
        Me.btnAVC5_filtc.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_filtc.TabIndex = 29
        Me.btnAVC5_filtc.TabStop = False
        Me.btnAVC5_filtc.Text = "filtc"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_filtc, resources.GetString("btnAVC5_filtc.ToolTip"))
        Me.btnAVC5_filtc.UseVisualStyleBackColor = False
        '
        'btnAVC5_bacBaud
        '
        Me.btnAVC5_bacBaud.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_bacBaud.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_bacBaud.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_bacBaud.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_bacBaud.Location = New System.Drawing.Point(106, 42)
        Me.btnAVC5_bacBaud.Name = "btnAVC5_bacBaud"
        Me.btnAVC5_bacBaud.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_bacBaud.TabIndex = 27
        Me.btnAVC5_bacBaud.TabStop = False
        Me.btnAVC5_bacBaud.Text = "bacBaud"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_bacBaud, resources.GetString("btnAVC5_bacBaud.ToolTip"))
        Me.btnAVC5_bacBaud.UseVisualStyleBackColor = False
        '
        'btnAVC5_flUnits
        '
        Me.btnAVC5_flUnits.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_flUnits.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_flUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_flUnits.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_flUnits.Location = New System.Drawing.Point(383, 96)
        Me.btnAVC5_flUnits.Name = "btnAVC5_flUnits"
        Me.btnAVC5_flUnits.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_flUnits.TabIndex = 30
        Me.btnAVC5_flUnits.TabStop = False
        Me.btnAVC5_flUnits.Text = "flUnits"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_flUnits, resources.GetString("btnAVC5_flUnits.ToolTip"))
        Me.btnAVC5_flUnits.UseVisualStyleBackColor = False
        '
        'btnAVC5_mfrDate
        '
        Me.btnAVC5_mfrDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_mfrDate.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_mfrDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_mfrDate.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_mfrDate.Location = New System.Drawing.Point(474, 96)
        Me.btnAVC5_mfrDate.Name = "btnAVC5_mfrDate"
        Me.btnAVC5_mfrDate.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_mfrDate.TabIndex = 26
        Me.btnAVC5_mfrDate.TabStop = False
        Me.btnAVC5_mfrDate.Text = "mfrDate"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_mfrDate, "Read/define Manufacture date for this device" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnAVC5_mfrDate.UseVisualStyleBackColor = False
        '
        'btnAVC5_modelString
        '
        Me.btnAVC5_modelString.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_modelString.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_modelString.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_modelString.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_modelString.Location = New System.Drawing.Point(474, 123)
        Me.btnAVC5_modelString.Name = "btnAVC5_modelString"
        Me.btnAVC5_modelString.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_modelString.TabIndex = 25
        Me.btnAVC5_modelString.TabStop = False
        Me.btnAVC5_modelString.Text = "modelString"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_modelString, "Read/define model string for this device" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnAVC5_modelString.UseVisualStyleBackColor = False
        '
        'btnAVC5_ftune
        '
        Me.btnAVC5_ftune.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_ftune.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_ftune.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_ftune.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_ftune.Location = New System.Drawing.Point(383, 123)
        Me.btnAVC5_ftune.Name = "btnAVC5_ftune"
        Me.btnAVC5_ftune.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_ftune.TabIndex = 32
        Me.btnAVC5_ftune.TabStop = False
        Me.btnAVC5_ftune.Text = "ftune"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_ftune, resources.GetString("btnAVC5_ftune.ToolTip"))
        Me.btnAVC5_ftune.UseVisualStyleBackColor = False
        '
        'btnAVC5_tagString
        '
        Me.btnAVC5_tagString.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_tagString.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_tagString.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_tagString.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_tagString.Location = New System.Drawing.Point(566, 69)
        Me.btnAVC5_tagString.Name = "btnAVC5_tagString"
        Me.btnAVC5_tagString.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_tagString.TabIndex = 24
        Me.btnAVC5_tagString.TabStop = False
        Me.btnAVC5_tagString.Text = "tagString"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_tagString, "Read/define tag string for this device" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnAVC5_tagString.UseVisualStyleBackColor = False
        '
        'btnAVC5_lfecOn
        '
        Me.btnAVC5_lfecOn.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_lfecOn.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_lfecOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_lfecOn.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_lfecOn.Location = New System.Drawing.Point(474, 15)
        Me.btnAVC5_lfecOn.Name = "btnAVC5_lfecOn"
        Me.btnAVC5_lfecOn.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_lfecOn.TabIndex = 54
        Me.btnAVC5_lfecOn.TabStop = False
        Me.btnAVC5_lfecOn.Text = "lfecOn"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_lfecOn, "Set the valid input frequency threshold for the 4 mic channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Parameters are" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<S" & _
                "1 Min Hz>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<S2 Min Hz>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<S3 Min Hz>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<S4 Min Hz>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnAVC5_lfecOn.UseVisualStyleBackColor = False
        '
        'btnAVC5_eSn
        '
        Me.btnAVC5_eSn.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_eSn.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_eSn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_eSn.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_eSn.Location = New System.Drawing.Point(291, 69)
        Me.btnAVC5_eSn.Name = "btnAVC5_eSn"
        Me.btnAVC5_eSn.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_eSn.TabIndex = 22
        Me.btnAVC5_eSn.TabStop = False
        Me.btnAVC5_eSn.Text = "eSn"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_eSn, "Maximum of 16 chars.")
        Me.btnAVC5_eSn.UseVisualStyleBackColor = False
        '
        'btnAVC5_lfecOff
        '
        Me.btnAVC5_lfecOff.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_lfecOff.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_lfecOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_lfecOff.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_lfecOff.Location = New System.Drawing.Point(382, 231)
        Me.btnAVC5_lfecOff.Name = "btnAVC5_lfecOff"
        Me.btnAVC5_lfecOff.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_lfecOff.TabIndex = 53
        Me.btnAVC5_lfecOff.TabStop = False
        Me.btnAVC5_lfecOff.Text = "lfecOff"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_lfecOff, "Set the LFEC frequency lower threshold for the 4 mic channels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Parameters are" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<S1" & _
                " Min Hz>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<S2 Min Hz>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<S3 Min Hz>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<S4 Min Hz>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnAVC5_lfecOff.UseVisualStyleBackColor = False
        '
        'btnAVC5_cpuType
        '
        Me.btnAVC5_cpuType.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_cpuType.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_cpuType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_cpuType.ForeColor = System.Drawing.Color.Blue
        Me.btnAVC5_cpuType.Location = New System.Drawing.Point(198, 150)
        Me.btnAVC5_cpuType.Name = "btnAVC5_cpuType"
        Me.btnAVC5_cpuType.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_cpuType.TabIndex = 21
        Me.btnAVC5_cpuType.TabStop = False
        Me.btnAVC5_cpuType.Text = "cpuType"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_cpuType, "Read the CPU Type code")
        Me.btnAVC5_cpuType.UseVisualStyleBackColor = False
        '
        'btnAVC5_lfecCut
        '
        Me.btnAVC5_lfecCut.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_lfecCut.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_lfecCut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_lfecCut.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_lfecCut.Location = New System.Drawing.Point(382, 204)
        Me.btnAVC5_lfecCut.Name = "btnAVC5_lfecCut"
        Me.btnAVC5_lfecCut.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_lfecCut.TabIndex = 55
        Me.btnAVC5_lfecCut.TabStop = False
        Me.btnAVC5_lfecCut.Text = "lfecCut"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_lfecCut, resources.GetString("btnAVC5_lfecCut.ToolTip"))
        Me.btnAVC5_lfecCut.UseVisualStyleBackColor = False
        '
        'btnAVC5_flshCnt
        '
        Me.btnAVC5_flshCnt.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_flshCnt.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_flshCnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_flshCnt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAVC5_flshCnt.Location = New System.Drawing.Point(383, 42)
        Me.btnAVC5_flshCnt.Name = "btnAVC5_flshCnt"
        Me.btnAVC5_flshCnt.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_flshCnt.TabIndex = 19
        Me.btnAVC5_flshCnt.TabStop = False
        Me.btnAVC5_flshCnt.Text = "flshCnt"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_flshCnt, "Set the total number of flash writes written")
        Me.btnAVC5_flshCnt.UseVisualStyleBackColor = False
        '
        'btnAVC5_fCut
        '
        Me.btnAVC5_fCut.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_fCut.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_fCut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_fCut.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_fCut.Location = New System.Drawing.Point(291, 123)
        Me.btnAVC5_fCut.Name = "btnAVC5_fCut"
        Me.btnAVC5_fCut.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_fCut.TabIndex = 53
        Me.btnAVC5_fCut.TabStop = False
        Me.btnAVC5_fCut.Text = "fCut"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_fCut, "Set hi/lo cutoff ratio for 1st,2nd channel pairs." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This command takes two float arguments which define the cutoff" & _
                " ratios" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the 1/2 and 3/4 mic input pairs." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnAVC5_fCut.UseVisualStyleBackColor = False
        '
        'btnAVC5_flow
        '
        Me.btnAVC5_flow.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_flow.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_flow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_flow.ForeColor = System.Drawing.Color.Blue
        Me.btnAVC5_flow.Location = New System.Drawing.Point(291, 231)
        Me.btnAVC5_flow.Name = "btnAVC5_flow"
        Me.btnAVC5_flow.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_flow.TabIndex = 18
        Me.btnAVC5_flow.TabStop = False
        Me.btnAVC5_flow.Text = "flow"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_flow, "Report the current CFM value" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnAVC5_flow.UseVisualStyleBackColor = False
        '
        'btnAVC5_MaxCfm
        '
        Me.btnAVC5_MaxCfm.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_MaxCfm.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_MaxCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_MaxCfm.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_MaxCfm.Location = New System.Drawing.Point(474, 69)
        Me.btnAVC5_MaxCfm.Name = "btnAVC5_MaxCfm"
        Me.btnAVC5_MaxCfm.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_MaxCfm.TabIndex = 53
        Me.btnAVC5_MaxCfm.TabStop = False
        Me.btnAVC5_MaxCfm.Text = "maxCfm"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_MaxCfm, "Set full scale flow (CFM) for each mic input pair." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<max1>    - Maximum flow values for th" & _
                "e 1/2 pairs." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<max2>    - Maximum flow values for the 3/4 pairs" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnAVC5_MaxCfm.UseVisualStyleBackColor = False
        '
        'btnAVC5_usbStatus
        '
        Me.btnAVC5_usbStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_usbStatus.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_usbStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_usbStatus.ForeColor = System.Drawing.Color.Blue
        Me.btnAVC5_usbStatus.Location = New System.Drawing.Point(566, 96)
        Me.btnAVC5_usbStatus.Name = "btnAVC5_usbStatus"
        Me.btnAVC5_usbStatus.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_usbStatus.TabIndex = 17
        Me.btnAVC5_usbStatus.TabStop = False
        Me.btnAVC5_usbStatus.Text = "usbStatus"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_usbStatus, "Retrieve USB UI interface performance status" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<field 1> - Valid frames" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<field 2>" & Global.Microsoft.VisualBasic.ChrW(32) & "- Inva" & _
                "lid frames" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnAVC5_usbStatus.UseVisualStyleBackColor = False
        '
        'btnAVC5_cfmCal_1
        '
        Me.btnAVC5_cfmCal_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_cfmCal_1.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_cfmCal_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_cfmCal_1.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_cfmCal_1.Location = New System.Drawing.Point(198, 69)
        Me.btnAVC5_cfmCal_1.Name = "btnAVC5_cfmCal_1"
        Me.btnAVC5_cfmCal_1.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_cfmCal_1.TabIndex = 55
        Me.btnAVC5_cfmCal_1.TabStop = False
        Me.btnAVC5_cfmCal_1.Text = "cfmCal=1"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_cfmCal_1, resources.GetString("btnAVC5_cfmCal_1.ToolTip"))
        Me.btnAVC5_cfmCal_1.UseVisualStyleBackColor = False
        '
        'btnAVC5_flDirty
        '
        Me.btnAVC5_flDirty.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_flDirty.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_flDirty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_flDirty.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_flDirty.Location = New System.Drawing.Point(291, 177)
        Me.btnAVC5_flDirty.Name = "btnAVC5_flDirty"
        Me.btnAVC5_flDirty.Size = New System.Drawing.Size(86, 27)
        Me.btnAVC5_flDirty.TabIndex = 16
        Me.btnAVC5_flDirty.TabStop = False
        Me.btnAVC5_flDirty.Text = "flDirty"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_flDirty, "See if flash config data == ram config." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = ram == flash" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = ram != flash, update/copy required" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnAVC5_flDirty.UseVisualStyleBackColor = False
        '
        'btn_AVC5adjCfm
        '
        Me.btn_AVC5adjCfm.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btn_AVC5adjCfm.ContextMenuStrip = Me.cmsCommandButtons
        Me.btn_AVC5adjCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_AVC5adjCfm.ForeColor = System.Drawing.Color.Green
        Me.btn_AVC5adjCfm.Location = New System.Drawing.Point(14, 96)
        Me.btn_AVC5adjCfm.Name = "btn_AVC5adjCfm"
        Me.btn_AVC5adjCfm.Size = New System.Drawing.Size(86, 23)
        Me.btn_AVC5adjCfm.TabIndex = 56
        Me.btn_AVC5adjCfm.TabStop = False
        Me.btn_AVC5adjCfm.Text = "adjCfm"
        Me.ToolTip1.SetToolTip(Me.btn_AVC5adjCfm, "Set/Report the user adjustments for each channel pair.   We allow +/- 20%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a" & _
                "djustment range." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_AVC5adjCfm.UseVisualStyleBackColor = False
        '
        'btnAVC5_flFact
        '
        Me.btnAVC5_flFact.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_flFact.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_flFact.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_flFact.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_flFact.Location = New System.Drawing.Point(291, 205)
        Me.btnAVC5_flFact.Name = "btnAVC5_flFact"
        Me.btnAVC5_flFact.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_flFact.TabIndex = 41
        Me.btnAVC5_flFact.TabStop = False
        Me.btnAVC5_flFact.Text = "flFact"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_flFact, "Set Mac Address over Insight." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnAVC5_flFact.UseVisualStyleBackColor = False
        '
        'btnAVC5_cfmCal_0
        '
        Me.btnAVC5_cfmCal_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_cfmCal_0.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_cfmCal_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_cfmCal_0.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_cfmCal_0.Location = New System.Drawing.Point(198, 42)
        Me.btnAVC5_cfmCal_0.Name = "btnAVC5_cfmCal_0"
        Me.btnAVC5_cfmCal_0.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_cfmCal_0.TabIndex = 54
        Me.btnAVC5_cfmCal_0.TabStop = False
        Me.btnAVC5_cfmCal_0.Text = "cfmCal=0"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_cfmCal_0, resources.GetString("btnAVC5_cfmCal_0.ToolTip"))
        Me.btnAVC5_cfmCal_0.UseVisualStyleBackColor = False
        '
        'btnAVC5_bacStatus
        '
        Me.btnAVC5_bacStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_bacStatus.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_bacStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_bacStatus.ForeColor = System.Drawing.Color.Blue
        Me.btnAVC5_bacStatus.Location = New System.Drawing.Point(106, 123)
        Me.btnAVC5_bacStatus.Name = "btnAVC5_bacStatus"
        Me.btnAVC5_bacStatus.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_bacStatus.TabIndex = 15
        Me.btnAVC5_bacStatus.TabStop = False
        Me.btnAVC5_bacStatus.Text = "bacStatus"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_bacStatus, resources.GetString("btnAVC5_bacStatus.ToolTip"))
        Me.btnAVC5_bacStatus.UseVisualStyleBackColor = False
        '
        'btnAVC5_aoScale
        '
        Me.btnAVC5_aoScale.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_aoScale.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_aoScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_aoScale.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_aoScale.Location = New System.Drawing.Point(14, 231)
        Me.btnAVC5_aoScale.Name = "btnAVC5_aoScale"
        Me.btnAVC5_aoScale.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_aoScale.TabIndex = 14
        Me.btnAVC5_aoScale.TabStop = False
        Me.btnAVC5_aoScale.Text = "aoScale"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_aoScale, resources.GetString("btnAVC5_aoScale.ToolTip"))
        Me.btnAVC5_aoScale.UseVisualStyleBackColor = False
        '
        'btnAVC5_fArea
        '
        Me.btnAVC5_fArea.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_fArea.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_fArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_fArea.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_fArea.Location = New System.Drawing.Point(291, 96)
        Me.btnAVC5_fArea.Name = "btnAVC5_fArea"
        Me.btnAVC5_fArea.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_fArea.TabIndex = 43
        Me.btnAVC5_fArea.TabStop = False
        Me.btnAVC5_fArea.Text = "fArea"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_fArea, "Set Duct Area in prevailing engineering units" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnAVC5_fArea.UseVisualStyleBackColor = False
        '
        'btnAVC5_AoCfg
        '
        Me.btnAVC5_AoCfg.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_AoCfg.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_AoCfg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_AoCfg.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_AoCfg.Location = New System.Drawing.Point(14, 177)
        Me.btnAVC5_AoCfg.Name = "btnAVC5_AoCfg"
        Me.btnAVC5_AoCfg.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_AoCfg.TabIndex = 13
        Me.btnAVC5_AoCfg.TabStop = False
        Me.btnAVC5_AoCfg.Text = "aoCfg"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_AoCfg, resources.GetString("btnAVC5_AoCfg.ToolTip"))
        Me.btnAVC5_AoCfg.UseVisualStyleBackColor = False
        '
        'btnAVC5_cpuPass
        '
        Me.btnAVC5_cpuPass.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_cpuPass.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_cpuPass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_cpuPass.ForeColor = System.Drawing.Color.Blue
        Me.btnAVC5_cpuPass.Location = New System.Drawing.Point(198, 123)
        Me.btnAVC5_cpuPass.Name = "btnAVC5_cpuPass"
        Me.btnAVC5_cpuPass.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_cpuPass.TabIndex = 49
        Me.btnAVC5_cpuPass.TabStop = False
        Me.btnAVC5_cpuPass.Text = "cpuPass"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_cpuPass, "Read the CPU generated password")
        Me.btnAVC5_cpuPass.UseVisualStyleBackColor = False
        '
        'btnAVC5aoPoll
        '
        Me.btnAVC5aoPoll.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5aoPoll.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5aoPoll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5aoPoll.ForeColor = System.Drawing.Color.Blue
        Me.btnAVC5aoPoll.Location = New System.Drawing.Point(14, 204)
        Me.btnAVC5aoPoll.Name = "btnAVC5aoPoll"
        Me.btnAVC5aoPoll.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5aoPoll.TabIndex = 12
        Me.btnAVC5aoPoll.TabStop = False
        Me.btnAVC5aoPoll.Text = "aoPoll"
        Me.ToolTip1.SetToolTip(Me.btnAVC5aoPoll, resources.GetString("btnAVC5aoPoll.ToolTip"))
        Me.btnAVC5aoPoll.UseVisualStyleBackColor = False
        '
        'btnAVC5_cpuId
        '
        Me.btnAVC5_cpuId.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_cpuId.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_cpuId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_cpuId.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_cpuId.Location = New System.Drawing.Point(198, 96)
        Me.btnAVC5_cpuId.Name = "btnAVC5_cpuId"
        Me.btnAVC5_cpuId.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_cpuId.TabIndex = 7
        Me.btnAVC5_cpuId.TabStop = False
        Me.btnAVC5_cpuId.Text = "cpuId"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_cpuId, "Read the ID code")
        Me.btnAVC5_cpuId.UseVisualStyleBackColor = False
        '
        'btnAVC5_flSafeSet
        '
        Me.btnAVC5_flSafeSet.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_flSafeSet.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_flSafeSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_flSafeSet.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_flSafeSet.Location = New System.Drawing.Point(383, 69)
        Me.btnAVC5_flSafeSet.Name = "btnAVC5_flSafeSet"
        Me.btnAVC5_flSafeSet.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_flSafeSet.TabIndex = 45
        Me.btnAVC5_flSafeSet.TabStop = False
        Me.btnAVC5_flSafeSet.Text = "flSafeSet"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_flSafeSet, "Print status of system - is BAnet board attached, are we on USB Power," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is Accunet Board attached" & _
                ", is AC Power attached?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnAVC5_flSafeSet.UseVisualStyleBackColor = False
        '
        'btnAVC5RawHz
        '
        Me.btnAVC5RawHz.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5RawHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5RawHz.ForeColor = System.Drawing.Color.Blue
        Me.btnAVC5RawHz.Location = New System.Drawing.Point(474, 204)
        Me.btnAVC5RawHz.Name = "btnAVC5RawHz"
        Me.btnAVC5RawHz.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5RawHz.TabIndex = 8
        Me.btnAVC5RawHz.TabStop = False
        Me.btnAVC5RawHz.Text = "rawHz"
        Me.ToolTip1.SetToolTip(Me.btnAVC5RawHz, "Report data for the raw (but smoothed) hz measurements for all channels." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "These values are reported BE" & _
                "FORE application of the LFEC thresholds." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnAVC5RawHz.UseVisualStyleBackColor = True
        '
        'btnAVC5_version
        '
        Me.btnAVC5_version.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_version.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_version.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_version.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_version.Location = New System.Drawing.Point(566, 150)
        Me.btnAVC5_version.Name = "btnAVC5_version"
        Me.btnAVC5_version.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_version.TabIndex = 9
        Me.btnAVC5_version.TabStop = False
        Me.btnAVC5_version.Text = "version"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_version, """version="" call from UI must respond with this value to enable communications" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "must receive a non-" & _
                "zero value from UI ""version="" call before responding with version number")
        Me.btnAVC5_version.UseVisualStyleBackColor = False
        '
        'gbAVC6Calls
        '
        Me.gbAVC6Calls.Controls.Add(Me.btnAVC5_resetBluetooth)
        Me.gbAVC6Calls.Controls.Add(Me.btnTestFunction)
        Me.gbAVC6Calls.Controls.Add(Me.btnAVC5_flshRest)
        Me.gbAVC6Calls.Controls.Add(Me.btnAVC5_Mark)
        Me.gbAVC6Calls.Controls.Add(Me.btnAVC5_flshWrite)
        Me.gbAVC6Calls.Controls.Add(Me.btnAVC5_sysReset)
        Me.gbAVC6Calls.Controls.Add(Me.btnAVC5_dataDump)
        Me.gbAVC6Calls.Controls.Add(Me.btnAVC5_flshDflt)
        Me.gbAVC6Calls.Controls.Add(Me.btnAVC5_bslReq)
        Me.gbAVC6Calls.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAVC6Calls.Location = New System.Drawing.Point(682, 6)
        Me.gbAVC6Calls.Name = "gbAVC6Calls"
        Me.gbAVC6Calls.Size = New System.Drawing.Size(90, 269)
        Me.gbAVC6Calls.TabIndex = 68
        Me.gbAVC6Calls.TabStop = False
        Me.gbAVC6Calls.Text = "Valve Calls"
        '
        'btnAVC5_resetBluetooth
        '
        Me.btnAVC5_resetBluetooth.BackColor = System.Drawing.Color.White
        Me.btnAVC5_resetBluetooth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_resetBluetooth.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAVC5_resetBluetooth.Location = New System.Drawing.Point(7, 203)
        Me.btnAVC5_resetBluetooth.Name = "btnAVC5_resetBluetooth"
        Me.btnAVC5_resetBluetooth.Size = New System.Drawing.Size(77, 23)
        Me.btnAVC5_resetBluetooth.TabIndex = 65
        Me.btnAVC5_resetBluetooth.TabStop = False
        Me.btnAVC5_resetBluetooth.Text = "restBluetooth"
        Me.btnAVC5_resetBluetooth.UseVisualStyleBackColor = False
        '
        'btnTestFunction
        '
        Me.btnTestFunction.BackColor = System.Drawing.Color.White
        Me.btnTestFunction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTestFunction.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnTestFunction.Location = New System.Drawing.Point(6, 240)
        Me.btnTestFunction.Name = "btnTestFunction"
        Me.btnTestFunction.Size = New System.Drawing.Size(77, 23)
        Me.btnTestFunction.TabIndex = 64
        Me.btnTestFunction.TabStop = False
        Me.btnTestFunction.Text = "Test Funct"
        Me.btnTestFunction.UseVisualStyleBackColor = False
        '
        'btnAVC5_flshRest
        '
        Me.btnAVC5_flshRest.BackColor = System.Drawing.Color.White
        Me.btnAVC5_flshRest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_flshRest.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAVC5_flshRest.Location = New System.Drawing.Point(6, 28)
        Me.btnAVC5_flshRest.Name = "btnAVC5_flshRest"
        Me.btnAVC5_flshRest.Size = New System.Drawing.Size(77, 23)
        Me.btnAVC5_flshRest.TabIndex = 62
        Me.btnAVC5_flshRest.TabStop = False
        Me.btnAVC5_flshRest.Text = "flshRest"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_flshRest, "Restore previously saved flash operating parameters to RAM")
        Me.btnAVC5_flshRest.UseVisualStyleBackColor = False
        '
        'btnAVC5_Mark
        '
        Me.btnAVC5_Mark.BackColor = System.Drawing.Color.White
        Me.btnAVC5_Mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_Mark.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAVC5_Mark.Location = New System.Drawing.Point(6, 103)
        Me.btnAVC5_Mark.Name = "btnAVC5_Mark"
    End Sub

End Class
