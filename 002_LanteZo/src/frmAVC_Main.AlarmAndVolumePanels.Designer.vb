Partial Class frmAVC_Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.lblDtuneActiveI.TabIndex = 119
        Me.lblDtuneActiveI.Text = "Dynamic"
        Me.lblDtuneActiveI.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.lblDtuneActiveI, "Dynamic Tuning Active")
        Me.lblDtuneActiveI.Visible = False
        '
        'lblDtuneActive
        '
        Me.lblDtuneActive.AutoSize = True
        Me.lblDtuneActive.BackColor = System.Drawing.Color.Transparent
        Me.lblDtuneActive.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDtuneActive.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblDtuneActive.Location = New System.Drawing.Point(372, 116)
        Me.lblDtuneActive.Name = "lblDtuneActive"
        Me.lblDtuneActive.Size = New System.Drawing.Size(139, 13)
        Me.lblDtuneActive.TabIndex = 118
        Me.lblDtuneActive.Text = "Dynamic Tune Running"
        Me.lblDtuneActive.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblDtuneActive.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.OldLace
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(284, 131)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(192, 17)
        Me.Label10.TabIndex = 117
        Me.Label10.Text = "CONTROL PARAMETERS"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtPidD
        '
        Me.txtPidD.BackColor = System.Drawing.Color.Silver
        Me.txtPidD.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPidD.Location = New System.Drawing.Point(300, 120)
        Me.txtPidD.Name = "txtPidD"
        Me.txtPidD.ReadOnly = True
        Me.txtPidD.Size = New System.Drawing.Size(68, 23)
        Me.txtPidD.TabIndex = 0
        Me.txtPidD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPidD.Visible = False
        '
        'lblPriorityLevelRelinquished
        '
        Me.lblPriorityLevelRelinquished.AutoSize = True
        Me.lblPriorityLevelRelinquished.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPriorityLevelRelinquished.ForeColor = System.Drawing.Color.Red
        Me.lblPriorityLevelRelinquished.Location = New System.Drawing.Point(640, 108)
        Me.lblPriorityLevelRelinquished.Name = "lblPriorityLevelRelinquished"
        Me.lblPriorityLevelRelinquished.Size = New System.Drawing.Size(84, 39)
        Me.lblPriorityLevelRelinquished.TabIndex = 111
        Me.lblPriorityLevelRelinquished.Text = "BACnet AO-1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "priority level" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Relinquished."
        Me.lblPriorityLevelRelinquished.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblPriorityLevelRelinquished, "Double Click to access settings.")
        Me.lblPriorityLevelRelinquished.Visible = False
        '
        'btnDisplayDtune
        '
        Me.btnDisplayDtune.Location = New System.Drawing.Point(412, 132)
        Me.btnDisplayDtune.Name = "btnDisplayDtune"
        Me.btnDisplayDtune.Size = New System.Drawing.Size(140, 20)
        Me.btnDisplayDtune.TabIndex = 109
        Me.btnDisplayDtune.Text = "Display Dynamic Tune"
        Me.btnDisplayDtune.UseVisualStyleBackColor = True
        Me.btnDisplayDtune.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = My.Resources.Resources.CONTROL_LOGIC_2
        Me.PictureBox1.Location = New System.Drawing.Point(4, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(720, 156)
        Me.PictureBox1.TabIndex = 73
        Me.PictureBox1.TabStop = False
        '
        'PanelAlarmControl
        '
        Me.PanelAlarmControl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelAlarmControl.Controls.Add(Me.pnlFumehoodAlarms)
        Me.PanelAlarmControl.Controls.Add(Me.pnlSetpointModeAlarms)
        Me.PanelAlarmControl.Controls.Add(Me.cmdConfigAlarms)
        Me.PanelAlarmControl.Controls.Add(Me.pbAlarmRelayStateCo)
        Me.PanelAlarmControl.Controls.Add(Me.lblAlarmSelect)
        Me.PanelAlarmControl.Controls.Add(Me.Label4)
        Me.PanelAlarmControl.Controls.Add(Me.pbAlarmRelayStateOc)
        Me.PanelAlarmControl.Location = New System.Drawing.Point(736, 467)
        Me.PanelAlarmControl.Name = "PanelAlarmControl"
        Me.PanelAlarmControl.Size = New System.Drawing.Size(348, 72)
        Me.PanelAlarmControl.TabIndex = 88
        '
        'pnlFumehoodAlarms
        '
        Me.pnlFumehoodAlarms.Controls.Add(Me.pnlSashModeAlarmsActive)
        Me.pnlFumehoodAlarms.Controls.Add(Me.pbVolAlarmRed)
        Me.pnlFumehoodAlarms.Controls.Add(Me.pbVolAlarmGreen)
        Me.pnlFumehoodAlarms.Controls.Add(Me.pbVolAlarmBlack)
        Me.pnlFumehoodAlarms.Controls.Add(Me.lblCfmAlarmCondition)
        Me.pnlFumehoodAlarms.Location = New System.Drawing.Point(204, 1)
        Me.pnlFumehoodAlarms.Name = "pnlFumehoodAlarms"
        Me.pnlFumehoodAlarms.Size = New System.Drawing.Size(128, 68)
        Me.pnlFumehoodAlarms.TabIndex = 114
        '
        'pnlSashModeAlarmsActive
        '
        Me.pnlSashModeAlarmsActive.Controls.Add(Me.pbVelAlarmRed)
        Me.pnlSashModeAlarmsActive.Controls.Add(Me.pbSashAlarmRed)
        Me.pnlSashModeAlarmsActive.Controls.Add(Me.lblSashAlarmCondition)
        Me.pnlSashModeAlarmsActive.Controls.Add(Me.pbSashAlarmGreen)
        Me.pnlSashModeAlarmsActive.Controls.Add(Me.lblFVAlarmCondition)
        Me.pnlSashModeAlarmsActive.Controls.Add(Me.pbSashAlarmBlack)
        Me.pnlSashModeAlarmsActive.Controls.Add(Me.pbVelAlarmBlack)
        Me.pnlSashModeAlarmsActive.Controls.Add(Me.pbVelAlarmGreen)
        Me.pnlSashModeAlarmsActive.Location = New System.Drawing.Point(12, 24)
        Me.pnlSashModeAlarmsActive.Name = "pnlSashModeAlarmsActive"
        Me.pnlSashModeAlarmsActive.Size = New System.Drawing.Size(116, 40)
        Me.pnlSashModeAlarmsActive.TabIndex = 137
        Me.pnlSashModeAlarmsActive.Visible = False
        '
        'pbVelAlarmRed
        '
        Me.pbVelAlarmRed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbVelAlarmRed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbVelAlarmRed.Image = My.Resources.Resources.LEDred
        Me.pbVelAlarmRed.Location = New System.Drawing.Point(4, 0)
        Me.pbVelAlarmRed.Name = "pbVelAlarmRed"
        Me.pbVelAlarmRed.Size = New System.Drawing.Size(20, 20)
        Me.pbVelAlarmRed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbVelAlarmRed.TabIndex = 132
        Me.pbVelAlarmRed.TabStop = False
        '
        'pbSashAlarmRed
        '
        Me.pbSashAlarmRed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbSashAlarmRed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbSashAlarmRed.Image = My.Resources.Resources.LEDred
        Me.pbSashAlarmRed.Location = New System.Drawing.Point(4, 20)
        Me.pbSashAlarmRed.Name = "pbSashAlarmRed"
        Me.pbSashAlarmRed.Size = New System.Drawing.Size(20, 20)
        Me.pbSashAlarmRed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbSashAlarmRed.TabIndex = 135
        Me.pbSashAlarmRed.TabStop = False
        '
        'lblSashAlarmCondition
        '
        Me.lblSashAlarmCondition.AutoSize = True
        Me.lblSashAlarmCondition.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSashAlarmCondition.ForeColor = System.Drawing.Color.Black
        Me.lblSashAlarmCondition.Location = New System.Drawing.Point(28, 24)
        Me.lblSashAlarmCondition.Name = "lblSashAlarmCondition"
        Me.lblSashAlarmCondition.Size = New System.Drawing.Size(82, 13)
        Me.lblSashAlarmCondition.TabIndex = 127
        Me.lblSashAlarmCondition.Text = "Sash % Open"
        '
        'pbSashAlarmGreen
        '
        Me.pbSashAlarmGreen.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbSashAlarmGreen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbSashAlarmGreen.Image = My.Resources.Resources.LEDgreen
        Me.pbSashAlarmGreen.Location = New System.Drawing.Point(4, 20)
        Me.pbSashAlarmGreen.Name = "pbSashAlarmGreen"
        Me.pbSashAlarmGreen.Size = New System.Drawing.Size(20, 20)
        Me.pbSashAlarmGreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbSashAlarmGreen.TabIndex = 136
        Me.pbSashAlarmGreen.TabStop = False
        '
        'lblFVAlarmCondition
        '
        Me.lblFVAlarmCondition.AutoSize = True
        Me.lblFVAlarmCondition.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFVAlarmCondition.ForeColor = System.Drawing.Color.Black
        Me.lblFVAlarmCondition.Location = New System.Drawing.Point(28, 4)
        Me.lblFVAlarmCondition.Name = "lblFVAlarmCondition"
        Me.lblFVAlarmCondition.Size = New System.Drawing.Size(84, 13)
        Me.lblFVAlarmCondition.TabIndex = 126
        Me.lblFVAlarmCondition.Text = "Face Velocity"
        '
        'pbSashAlarmBlack
        '
        Me.pbSashAlarmBlack.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbSashAlarmBlack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbSashAlarmBlack.Image = My.Resources.Resources.LEDblack
        Me.pbSashAlarmBlack.Location = New System.Drawing.Point(4, 20)
        Me.pbSashAlarmBlack.Name = "pbSashAlarmBlack"
        Me.pbSashAlarmBlack.Size = New System.Drawing.Size(20, 20)
        Me.pbSashAlarmBlack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbSashAlarmBlack.TabIndex = 134
        Me.pbSashAlarmBlack.TabStop = False
        '
        'pbVelAlarmBlack
        '
        Me.pbVelAlarmBlack.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbVelAlarmBlack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbVelAlarmBlack.Image = My.Resources.Resources.LEDblack
        Me.pbVelAlarmBlack.Location = New System.Drawing.Point(4, 0)
        Me.pbVelAlarmBlack.Name = "pbVelAlarmBlack"
        Me.pbVelAlarmBlack.Size = New System.Drawing.Size(20, 20)
        Me.pbVelAlarmBlack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbVelAlarmBlack.TabIndex = 131
        Me.pbVelAlarmBlack.TabStop = False
        '
        'pbVelAlarmGreen
        '
        Me.pbVelAlarmGreen.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbVelAlarmGreen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbVelAlarmGreen.Image = My.Resources.Resources.LEDgreen
        Me.pbVelAlarmGreen.Location = New System.Drawing.Point(4, 0)
        Me.pbVelAlarmGreen.Name = "pbVelAlarmGreen"
        Me.pbVelAlarmGreen.Size = New System.Drawing.Size(20, 20)
        Me.pbVelAlarmGreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbVelAlarmGreen.TabIndex = 133
        Me.pbVelAlarmGreen.TabStop = False
        '
        'pbVolAlarmRed
        '
        Me.pbVolAlarmRed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbVolAlarmRed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbVolAlarmRed.Image = My.Resources.Resources.LEDred
        Me.pbVolAlarmRed.Location = New System.Drawing.Point(16, 4)
        Me.pbVolAlarmRed.Name = "pbVolAlarmRed"
        Me.pbVolAlarmRed.Size = New System.Drawing.Size(20, 20)
        Me.pbVolAlarmRed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbVolAlarmRed.TabIndex = 129
        Me.pbVolAlarmRed.TabStop = False
        '
        'pbVolAlarmGreen
        '
        Me.pbVolAlarmGreen.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbVolAlarmGreen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbVolAlarmGreen.Image = My.Resources.Resources.LEDgreen
        Me.pbVolAlarmGreen.Location = New System.Drawing.Point(16, 4)
        Me.pbVolAlarmGreen.Name = "pbVolAlarmGreen"
        Me.pbVolAlarmGreen.Size = New System.Drawing.Size(20, 20)
        Me.pbVolAlarmGreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbVolAlarmGreen.TabIndex = 130
        Me.pbVolAlarmGreen.TabStop = False
        '
        'pbVolAlarmBlack
        '
        Me.pbVolAlarmBlack.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbVolAlarmBlack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbVolAlarmBlack.Image = My.Resources.Resources.LEDblack
        Me.pbVolAlarmBlack.Location = New System.Drawing.Point(16, 4)
        Me.pbVolAlarmBlack.Name = "pbVolAlarmBlack"
        Me.pbVolAlarmBlack.Size = New System.Drawing.Size(20, 20)
        Me.pbVolAlarmBlack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbVolAlarmBlack.TabIndex = 128
        Me.pbVolAlarmBlack.TabStop = False
        '
        'lblCfmAlarmCondition
        '
        Me.lblCfmAlarmCondition.AutoSize = True
        Me.lblCfmAlarmCondition.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCfmAlarmCondition.Location = New System.Drawing.Point(40, 8)
        Me.lblCfmAlarmCondition.Name = "lblCfmAlarmCondition"
        Me.lblCfmAlarmCondition.Size = New System.Drawing.Size(48, 13)
        Me.lblCfmAlarmCondition.TabIndex = 125
        Me.lblCfmAlarmCondition.Text = "Volume"
        '
        'pnlSetpointModeAlarms
        '
        Me.pnlSetpointModeAlarms.Controls.Add(Me.Label19)
        Me.pnlSetpointModeAlarms.Controls.Add(Me.Label20)
        Me.pnlSetpointModeAlarms.Controls.Add(Me.pbCfmLEDred)
        Me.pnlSetpointModeAlarms.Controls.Add(Me.lblDevAlarmStatus)
        Me.pnlSetpointModeAlarms.Controls.Add(Me.pbCfmLEDgreen)
        Me.pnlSetpointModeAlarms.Controls.Add(Me.pbDevLEDred)
        Me.pnlSetpointModeAlarms.Controls.Add(Me.pbDevLEDblack)
        Me.pnlSetpointModeAlarms.Controls.Add(Me.lblCfmAlarmStatus)
        Me.pnlSetpointModeAlarms.Controls.Add(Me.pbCfmLEDblack)
        Me.pnlSetpointModeAlarms.Controls.Add(Me.pbDevLEDgreen)
        Me.pnlSetpointModeAlarms.Location = New System.Drawing.Point(228, 0)
        Me.pnlSetpointModeAlarms.Name = "pnlSetpointModeAlarms"
        Me.pnlSetpointModeAlarms.Size = New System.Drawing.Size(104, 72)
        Me.pnlSetpointModeAlarms.TabIndex = 115
        Me.pnlSetpointModeAlarms.Visible = False
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(54, 1)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 16)
        Me.Label19.TabIndex = 127
        Me.Label19.Text = "DEV"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(2, 1)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(52, 16)
        Me.Label20.TabIndex = 126
        Me.Label20.Text = "CFM"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbCfmLEDred
        '
        Me.pbCfmLEDred.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbCfmLEDred.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbCfmLEDred.Image = My.Resources.Resources.LEDred
        Me.pbCfmLEDred.Location = New System.Drawing.Point(14, 21)
        Me.pbCfmLEDred.Name = "pbCfmLEDred"
        Me.pbCfmLEDred.Size = New System.Drawing.Size(28, 28)
        Me.pbCfmLEDred.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbCfmLEDred.TabIndex = 71
        Me.pbCfmLEDred.TabStop = False
        '
        'lblDevAlarmStatus
        '
        Me.lblDevAlarmStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDevAlarmStatus.ForeColor = System.Drawing.Color.Black
        Me.lblDevAlarmStatus.Location = New System.Drawing.Point(54, 53)
        Me.lblDevAlarmStatus.Name = "lblDevAlarmStatus"
        Me.lblDevAlarmStatus.Size = New System.Drawing.Size(48, 16)
        Me.lblDevAlarmStatus.TabIndex = 113
        Me.lblDevAlarmStatus.Text = "Norm"
        Me.lblDevAlarmStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbCfmLEDgreen
        '
        Me.pbCfmLEDgreen.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbCfmLEDgreen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbCfmLEDgreen.Image = My.Resources.Resources.LEDgreen
        Me.pbCfmLEDgreen.Location = New System.Drawing.Point(14, 21)
        Me.pbCfmLEDgreen.Name = "pbCfmLEDgreen"
        Me.pbCfmLEDgreen.Size = New System.Drawing.Size(28, 28)
        Me.pbCfmLEDgreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbCfmLEDgreen.TabIndex = 72
        Me.pbCfmLEDgreen.TabStop = False
        '
        'pbDevLEDred
        '
        Me.pbDevLEDred.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbDevLEDred.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbDevLEDred.Image = My.Resources.Resources.LEDred
        Me.pbDevLEDred.Location = New System.Drawing.Point(62, 21)
        Me.pbDevLEDred.Name = "pbDevLEDred"
        Me.pbDevLEDred.Size = New System.Drawing.Size(28, 28)
        Me.pbDevLEDred.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbDevLEDred.TabIndex = 111
        Me.pbDevLEDred.TabStop = False
        '
        'pbDevLEDblack
        '
        Me.pbDevLEDblack.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbDevLEDblack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbDevLEDblack.Image = My.Resources.Resources.LEDblack
        Me.pbDevLEDblack.Location = New System.Drawing.Point(62, 21)
        Me.pbDevLEDblack.Name = "pbDevLEDblack"
        Me.pbDevLEDblack.Size = New System.Drawing.Size(28, 28)
        Me.pbDevLEDblack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbDevLEDblack.TabIndex = 110
        Me.pbDevLEDblack.TabStop = False
        '
        'pbCfmLEDblack
        '
        Me.pbCfmLEDblack.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbCfmLEDblack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbCfmLEDblack.Image = My.Resources.Resources.LEDblack
        Me.pbCfmLEDblack.Location = New System.Drawing.Point(14, 21)
        Me.pbCfmLEDblack.Name = "pbCfmLEDblack"
        Me.pbCfmLEDblack.Size = New System.Drawing.Size(28, 28)
        Me.pbCfmLEDblack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbCfmLEDblack.TabIndex = 70
        Me.pbCfmLEDblack.TabStop = False
        '
        'pbDevLEDgreen
        '
        Me.pbDevLEDgreen.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbDevLEDgreen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbDevLEDgreen.Image = My.Resources.Resources.LEDgreen
        Me.pbDevLEDgreen.Location = New System.Drawing.Point(62, 21)
        Me.pbDevLEDgreen.Name = "pbDevLEDgreen"
        Me.pbDevLEDgreen.Size = New System.Drawing.Size(28, 28)
        Me.pbDevLEDgreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbDevLEDgreen.TabIndex = 112
        Me.pbDevLEDgreen.TabStop = False
        '
        'cmdConfigAlarms
        '
        Me.cmdConfigAlarms.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdConfigAlarms.Location = New System.Drawing.Point(3, 36)
        Me.cmdConfigAlarms.Name = "cmdConfigAlarms"
        Me.cmdConfigAlarms.Size = New System.Drawing.Size(76, 24)
        Me.cmdConfigAlarms.TabIndex = 125
        Me.cmdConfigAlarms.Text = "CONFIG"
        Me.cmdConfigAlarms.UseVisualStyleBackColor = True
        '
        'pbAlarmRelayStateCo
        '
        Me.pbAlarmRelayStateCo.BackColor = System.Drawing.Color.Transparent
        Me.pbAlarmRelayStateCo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbAlarmRelayStateCo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbAlarmRelayStateCo.Image = My.Resources.Resources.alarm10
        Me.pbAlarmRelayStateCo.Location = New System.Drawing.Point(84, 12)
        Me.pbAlarmRelayStateCo.Name = "pbAlarmRelayStateCo"
        Me.pbAlarmRelayStateCo.Size = New System.Drawing.Size(116, 48)
        Me.pbAlarmRelayStateCo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbAlarmRelayStateCo.TabIndex = 61
        Me.pbAlarmRelayStateCo.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbAlarmRelayStateCo, "Relay Status")
        '
        'pbAlarmRelayStateOc
        '
        Me.pbAlarmRelayStateOc.BackColor = System.Drawing.Color.Transparent
        Me.pbAlarmRelayStateOc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbAlarmRelayStateOc.Image = My.Resources.Resources.alarm01
        Me.pbAlarmRelayStateOc.Location = New System.Drawing.Point(84, 12)
        Me.pbAlarmRelayStateOc.Name = "pbAlarmRelayStateOc"
        Me.pbAlarmRelayStateOc.Size = New System.Drawing.Size(116, 48)
        Me.pbAlarmRelayStateOc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbAlarmRelayStateOc.TabIndex = 60
        Me.pbAlarmRelayStateOc.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbAlarmRelayStateOc, "Relay Status")
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.switchAlarm)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Location = New System.Drawing.Point(736, 639)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(104, 68)
        Me.Panel2.TabIndex = 75
        Me.Panel2.Visible = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(40, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 20)
        Me.Label8.TabIndex = 74
        Me.Label8.Text = "Enable"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(40, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 20)
        Me.Label3.TabIndex = 73
        Me.Label3.Text = "Disable"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelAirflowSetpoint
        '
        Me.PanelAirflowSetpoint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelAirflowSetpoint.Controls.Add(Me.Label6)
        Me.PanelAirflowSetpoint.Controls.Add(Me.lblSetpointSource)
        Me.PanelAirflowSetpoint.Controls.Add(Me.cmdAirflowSetpointSource)
        Me.PanelAirflowSetpoint.Controls.Add(Me.lblControlSetpoint)
        Me.PanelAirflowSetpoint.Controls.Add(Me.Label7)
        Me.PanelAirflowSetpoint.Controls.Add(Me.GaugeControlSetpoint)
        Me.PanelAirflowSetpoint.Location = New System.Drawing.Point(736, 27)
        Me.PanelAirflowSetpoint.Name = "PanelAirflowSetpoint"
        Me.PanelAirflowSetpoint.Size = New System.Drawing.Size(172, 216)
        Me.PanelAirflowSetpoint.TabIndex = 89
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(8, 164)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(159, 17)
        Me.Label6.TabIndex = 125
        Me.Label6.Text = "AIRFLOW SETPOINT"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSetpointSource
        '
        Me.lblSetpointSource.BackColor = System.Drawing.Color.Gainsboro
        Me.lblSetpointSource.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSetpointSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetpointSource.Location = New System.Drawing.Point(96, 190)
        Me.lblSetpointSource.Name = "lblSetpointSource"
        Me.lblSetpointSource.Size = New System.Drawing.Size(72, 21)
        Me.lblSetpointSource.TabIndex = 124
        Me.lblSetpointSource.Text = "DIGITAL"
        Me.lblSetpointSource.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdAirflowSetpointSource
        '
        Me.cmdAirflowSetpointSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAirflowSetpointSource.Location = New System.Drawing.Point(12, 188)
        Me.cmdAirflowSetpointSource.Name = "cmdAirflowSetpointSource"
        Me.cmdAirflowSetpointSource.Size = New System.Drawing.Size(80, 24)
        Me.cmdAirflowSetpointSource.TabIndex = 123
        Me.cmdAirflowSetpointSource.Text = "MODE"
        Me.cmdAirflowSetpointSource.UseVisualStyleBackColor = True
        '
        'GaugeValvePosition
        '
        Me.GaugeValvePosition.DialColor = System.Drawing.Color.White
        Me.GaugeValvePosition.Location = New System.Drawing.Point(4, 4)
        Me.GaugeValvePosition.Name = "GaugeValvePosition"
        Me.GaugeValvePosition.Range = New NationalInstruments.UI.Range(0.0R, 100.0R)
        Me.GaugeValvePosition.ScaleArc = New NationalInstruments.UI.Arc(200.0!, -220.0!)
        Me.GaugeValvePosition.Size = New System.Drawing.Size(164, 164)
        Me.GaugeValvePosition.TabIndex = 91
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(16, 164)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(135, 17)
        Me.Label11.TabIndex = 92
        Me.Label11.Text = "VALVE POSITION"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(56, 116)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(62, 17)
        Me.Label13.TabIndex = 94
        Me.Label13.Text = "% open"
        '
        'PanelValvePosition
        '
        Me.PanelValvePosition.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelValvePosition.Controls.Add(Me.Label11)
        Me.PanelValvePosition.Controls.Add(Me.CloseValvePositionGauge)
        Me.PanelValvePosition.Controls.Add(Me.Label13)
        Me.PanelValvePosition.Controls.Add(Me.lblValvePosition)
        Me.PanelValvePosition.Controls.Add(Me.GaugeValvePosition)
        Me.PanelValvePosition.Location = New System.Drawing.Point(912, 247)
        Me.PanelValvePosition.Name = "PanelValvePosition"
        Me.PanelValvePosition.Size = New System.Drawing.Size(172, 216)
        Me.PanelValvePosition.TabIndex = 95
        '
        'CloseValvePositionGauge
        '
        Me.CloseValvePositionGauge.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CloseValvePositionGauge.Image = My.Resources.Resources.Close
        Me.CloseValvePositionGauge.Location = New System.Drawing.Point(160, 0)
        Me.CloseValvePositionGauge.Name = "CloseValvePositionGauge"
        Me.CloseValvePositionGauge.Size = New System.Drawing.Size(10, 10)
        Me.CloseValvePositionGauge.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CloseValvePositionGauge.TabIndex = 109
        Me.CloseValvePositionGauge.TabStop = False
        '
        'PanelAirflowVolume
        '
        Me.PanelAirflowVolume.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelAirflowVolume.Controls.Add(Me.pbMainGaugeLabel)
        Me.PanelAirflowVolume.Controls.Add(Me.lblResetCounters)
        Me.PanelAirflowVolume.Controls.Add(Me.DEBUGGINGACTUALDROPS)
        Me.PanelAirflowVolume.Controls.Add(Me.lblActualDrops)
        Me.PanelAirflowVolume.Controls.Add(Me.DEBUGGINGREPORTEDDROPS)
        Me.PanelAirflowVolume.Controls.Add(Me.lblReportedDrops)
        Me.PanelAirflowVolume.Controls.Add(Me.DEBUGGINGDROPOFFLABEL4)
        Me.PanelAirflowVolume.Controls.Add(Me.DEBUGGINGDROPOFFLABEL2)
        Me.PanelAirflowVolume.Controls.Add(Me.DEBUGGINGDROPOFFLABEL3)
        Me.PanelAirflowVolume.Controls.Add(Me.DEBUGGINGDROPOFFLABEL1)
        Me.PanelAirflowVolume.Controls.Add(Me.gbDIIndicators)
        Me.PanelAirflowVolume.Controls.Add(Me.lblDemoMode)
        Me.PanelAirflowVolume.Controls.Add(Me.lblHibernateModeActiveWarning)
        Me.PanelAirflowVolume.Controls.Add(Me.lblMandatory)
        Me.PanelAirflowVolume.Controls.Add(Me.Label18)
        Me.PanelAirflowVolume.Controls.Add(Me.Label17)
        Me.PanelAirflowVolume.Controls.Add(Me.lblMeasurement)
        Me.PanelAirflowVolume.Controls.Add(Me.lblDebugModeActive)
        Me.PanelAirflowVolume.Controls.Add(Me.chkUseCfmAvg)
        Me.PanelAirflowVolume.Controls.Add(Me.lblCfmAvgNotActive)
        Me.PanelAirflowVolume.Controls.Add(Me.Label9)
        Me.PanelAirflowVolume.Controls.Add(Me.lblDisplaySetpoint)
        Me.PanelAirflowVolume.Controls.Add(Me.Label5)
        Me.PanelAirflowVolume.Controls.Add(Me.nimAirflow)
        Me.PanelAirflowVolume.Location = New System.Drawing.Point(0, 27)
        Me.PanelAirflowVolume.Name = "PanelAirflowVolume"
        Me.PanelAirflowVolume.Size = New System.Drawing.Size(732, 340)
        Me.PanelAirflowVolume.TabIndex = 97
        '
        'pbMainGaugeLabel
        '
        Me.pbMainGaugeLabel.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pbMainGaugeLabel.BackgroundImage = My.Resources.Resources.AVC6
        Me.pbMainGaugeLabel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pbMainGaugeLabel.Location = New System.Drawing.Point(312, 116)
        Me.pbMainGaugeLabel.Name = "pbMainGaugeLabel"
        Me.pbMainGaugeLabel.Size = New System.Drawing.Size(102, 37)
        Me.pbMainGaugeLabel.TabIndex = 138
        Me.pbMainGaugeLabel.TabStop = False
        '
        'lblResetCounters
        '
        Me.lblResetCounters.AutoSize = True
        Me.lblResetCounters.Location = New System.Drawing.Point(9, 103)
        Me.lblResetCounters.Name = "lblResetCounters"
        Me.lblResetCounters.Size = New System.Drawing.Size(49, 13)
        Me.lblResetCounters.TabIndex = 137
        Me.lblResetCounters.Text = "Reset All"
        Me.lblResetCounters.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblResetCounters.Visible = False
        '
        'DEBUGGINGACTUALDROPS
        '
        Me.DEBUGGINGACTUALDROPS.AutoSize = True
        Me.DEBUGGINGACTUALDROPS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DEBUGGINGACTUALDROPS.Location = New System.Drawing.Point(85, 71)
        Me.DEBUGGINGACTUALDROPS.Name = "DEBUGGINGACTUALDROPS"
        Me.DEBUGGINGACTUALDROPS.Size = New System.Drawing.Size(15, 15)
        Me.DEBUGGINGACTUALDROPS.TabIndex = 136
        Me.DEBUGGINGACTUALDROPS.Text = "0"
        Me.DEBUGGINGACTUALDROPS.Visible = False
        '
        'lblActualDrops
        '
        Me.lblActualDrops.AutoSize = True
        Me.lblActualDrops.Location = New System.Drawing.Point(83, 53)
        Me.lblActualDrops.Name = "lblActualDrops"
        Me.lblActualDrops.Size = New System.Drawing.Size(68, 13)
        Me.lblActualDrops.TabIndex = 135
        Me.lblActualDrops.Text = "Actual Drops"
        Me.lblActualDrops.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblActualDrops.Visible = False
        '
        'DEBUGGINGREPORTEDDROPS
        '
        Me.DEBUGGINGREPORTEDDROPS.AutoSize = True
        Me.DEBUGGINGREPORTEDDROPS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DEBUGGINGREPORTEDDROPS.Location = New System.Drawing.Point(85, 24)
        Me.DEBUGGINGREPORTEDDROPS.Name = "DEBUGGINGREPORTEDDROPS"
        Me.DEBUGGINGREPORTEDDROPS.Size = New System.Drawing.Size(15, 15)
        Me.DEBUGGINGREPORTEDDROPS.TabIndex = 134
        Me.DEBUGGINGREPORTEDDROPS.Text = "0"
        Me.DEBUGGINGREPORTEDDROPS.Visible = False
        '
        'lblReportedDrops
        '
        Me.lblReportedDrops.AutoSize = True
        Me.lblReportedDrops.Location = New System.Drawing.Point(83, 6)
        Me.lblReportedDrops.Name = "lblReportedDrops"
        Me.lblReportedDrops.Size = New System.Drawing.Size(82, 13)
        Me.lblReportedDrops.TabIndex = 133
        Me.lblReportedDrops.Text = "Reported Drops"
        Me.lblReportedDrops.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblReportedDrops.Visible = False
        '
        'DEBUGGINGDROPOFFLABEL4
        '
        Me.DEBUGGINGDROPOFFLABEL4.AutoSize = True
        Me.DEBUGGINGDROPOFFLABEL4.Location = New System.Drawing.Point(9, 77)
        Me.DEBUGGINGDROPOFFLABEL4.Name = "DEBUGGINGDROPOFFLABEL4"
        Me.DEBUGGINGDROPOFFLABEL4.Size = New System.Drawing.Size(13, 13)
        Me.DEBUGGINGDROPOFFLABEL4.TabIndex = 132
        Me.DEBUGGINGDROPOFFLABEL4.Text = "0"
        Me.DEBUGGINGDROPOFFLABEL4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DEBUGGINGDROPOFFLABEL4.Visible = False
        '
        'DEBUGGINGDROPOFFLABEL2
        '
        Me.DEBUGGINGDROPOFFLABEL2.AutoSize = True
        Me.DEBUGGINGDROPOFFLABEL2.Location = New System.Drawing.Point(9, 29)
        Me.DEBUGGINGDROPOFFLABEL2.Name = "DEBUGGINGDROPOFFLABEL2"
        Me.DEBUGGINGDROPOFFLABEL2.Size = New System.Drawing.Size(13, 13)
        Me.DEBUGGINGDROPOFFLABEL2.TabIndex = 131
        Me.DEBUGGINGDROPOFFLABEL2.Text = "0"
        Me.DEBUGGINGDROPOFFLABEL2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DEBUGGINGDROPOFFLABEL2.Visible = False
        '
        'DEBUGGINGDROPOFFLABEL3
        '
        Me.DEBUGGINGDROPOFFLABEL3.AutoSize = True
        Me.DEBUGGINGDROPOFFLABEL3.Location = New System.Drawing.Point(9, 53)
        Me.DEBUGGINGDROPOFFLABEL3.Name = "DEBUGGINGDROPOFFLABEL3"
        Me.DEBUGGINGDROPOFFLABEL3.Size = New System.Drawing.Size(13, 13)
        Me.DEBUGGINGDROPOFFLABEL3.TabIndex = 130
        Me.DEBUGGINGDROPOFFLABEL3.Text = "0"
        Me.DEBUGGINGDROPOFFLABEL3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DEBUGGINGDROPOFFLABEL3.Visible = False
        '
        'DEBUGGINGDROPOFFLABEL1
        '
        Me.DEBUGGINGDROPOFFLABEL1.AutoSize = True
        Me.DEBUGGINGDROPOFFLABEL1.Location = New System.Drawing.Point(9, 6)
        Me.DEBUGGINGDROPOFFLABEL1.Name = "DEBUGGINGDROPOFFLABEL1"
        Me.DEBUGGINGDROPOFFLABEL1.Size = New System.Drawing.Size(13, 13)
        Me.DEBUGGINGDROPOFFLABEL1.TabIndex = 129
        Me.DEBUGGINGDROPOFFLABEL1.Text = "0"
        Me.DEBUGGINGDROPOFFLABEL1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DEBUGGINGDROPOFFLABEL1.Visible = False
        '
        'gbDIIndicators
        '
        Me.gbDIIndicators.Controls.Add(Me.lblDI1OnOff)
        Me.gbDIIndicators.Controls.Add(Me.lblDI0OnOff)
        Me.gbDIIndicators.Controls.Add(Me.lblDI1Indicator)
        Me.gbDIIndicators.Controls.Add(Me.lblDI0Indicator)
        Me.gbDIIndicators.Location = New System.Drawing.Point(10, 253)
        Me.gbDIIndicators.Name = "gbDIIndicators"
        Me.gbDIIndicators.Size = New System.Drawing.Size(100, 53)
        Me.gbDIIndicators.TabIndex = 128
        Me.gbDIIndicators.TabStop = False
        Me.gbDIIndicators.Text = "Digital Inputs"
        '
        'lblDI1OnOff
        '
        Me.lblDI1OnOff.AutoSize = True
        Me.lblDI1OnOff.BackColor = System.Drawing.Color.Transparent
        Me.lblDI1OnOff.Location = New System.Drawing.Point(42, 33)
        Me.lblDI1OnOff.Name = "lblDI1OnOff"
        Me.lblDI1OnOff.Size = New System.Drawing.Size(33, 13)
        Me.lblDI1OnOff.TabIndex = 118
        Me.lblDI1OnOff.Text = "Open"
        '
        'lblDI0OnOff
        '
        Me.lblDI0OnOff.AutoSize = True
        Me.lblDI0OnOff.BackColor = System.Drawing.Color.Transparent
        Me.lblDI0OnOff.Location = New System.Drawing.Point(42, 16)
        Me.lblDI0OnOff.Name = "lblDI0OnOff"
        Me.lblDI0OnOff.Size = New System.Drawing.Size(33, 13)
        Me.lblDI0OnOff.TabIndex = 117
        Me.lblDI0OnOff.Text = "Open"
        '
        'lblDI1Indicator
        '
        Me.lblDI1Indicator.AutoSize = True
        Me.lblDI1Indicator.BackColor = System.Drawing.Color.Transparent
        Me.lblDI1Indicator.Location = New System.Drawing.Point(6, 33)
        Me.lblDI1Indicator.Name = "lblDI1Indicator"
        Me.lblDI1Indicator.Size = New System.Drawing.Size(30, 13)
        Me.lblDI1Indicator.TabIndex = 116
        Me.lblDI1Indicator.Text = "DI-2:"
        '
        'lblDI0Indicator
        '
        Me.lblDI0Indicator.AutoSize = True
        Me.lblDI0Indicator.BackColor = System.Drawing.Color.Transparent
        Me.lblDI0Indicator.Location = New System.Drawing.Point(6, 16)
        Me.lblDI0Indicator.Name = "lblDI0Indicator"
        Me.lblDI0Indicator.Size = New System.Drawing.Size(30, 13)
        Me.lblDI0Indicator.TabIndex = 115
        Me.lblDI0Indicator.Text = "DI-1:"
        '
        'lblDemoMode
        '
        Me.lblDemoMode.AutoSize = True
        Me.lblDemoMode.BackColor = System.Drawing.Color.Black
        Me.lblDemoMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDemoMode.ForeColor = System.Drawing.Color.Red
        Me.lblDemoMode.Location = New System.Drawing.Point(280, 112)
        Me.lblDemoMode.Name = "lblDemoMode"
        Me.lblDemoMode.Size = New System.Drawing.Size(184, 36)
        Me.lblDemoMode.TabIndex = 127
        Me.lblDemoMode.Text = "Demo Mode"
        Me.lblDemoMode.Visible = False
        '
        'lblHibernateModeActiveWarning
        '
        Me.lblHibernateModeActiveWarning.BackColor = System.Drawing.Color.Black
        Me.lblHibernateModeActiveWarning.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHibernateModeActiveWarning.ForeColor = System.Drawing.Color.Red
        Me.lblHibernateModeActiveWarning.Location = New System.Drawing.Point(168, 152)
        Me.lblHibernateModeActiveWarning.Name = "lblHibernateModeActiveWarning"
        Me.lblHibernateModeActiveWarning.Size = New System.Drawing.Size(384, 48)
        Me.lblHibernateModeActiveWarning.TabIndex = 126
        Me.lblHibernateModeActiveWarning.Text = "Hibernate Mode Active"
        Me.lblHibernateModeActiveWarning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblHibernateModeActiveWarning.Visible = False
        '
        'lblMandatory
        '
        Me.lblMandatory.BackColor = System.Drawing.Color.Transparent
        Me.lblMandatory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMandatory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMandatory.ForeColor = System.Drawing.Color.Red
        Me.lblMandatory.Location = New System.Drawing.Point(540, 4)
        Me.lblMandatory.Name = "lblMandatory"
        Me.lblMandatory.Size = New System.Drawing.Size(188, 84)
        Me.lblMandatory.TabIndex = 125
        Me.lblMandatory.Text = "A MANDATORY CONTROLLER UPDATE IS REQUIRED" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please Contact The Factory." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "555-010-0199" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Error Code: 001"
        Me.lblMandatory.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMandatory.UseCompatibleTextRendering = True
        Me.lblMandatory.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(596, 316)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(127, 13)
        Me.Label18.TabIndex = 124
        Me.Label18.Text = "Forced Reboot = 100"
        Me.ToolTip1.SetToolTip(Me.Label18, "The controller was forced " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to Reboot.")
        Me.Label18.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Red
        Me.Label17.Location = New System.Drawing.Point(496, 316)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(91, 13)
        Me.Label17.TabIndex = 123
        Me.Label17.Text = "Update FLASH"
        Me.ToolTip1.SetToolTip(Me.Label17, "WARNING:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RAM NOT SAVED to Non-Volatile FLASH Memory." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Double-Click to jump to the System Utilities Window")
        Me.Label17.Visible = False
        '
        'lblDebugModeActive
        '
        Me.lblDebugModeActive.AutoSize = True
        Me.lblDebugModeActive.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDebugModeActive.ForeColor = System.Drawing.Color.Red
        Me.lblDebugModeActive.Location = New System.Drawing.Point(56, 316)
        Me.lblDebugModeActive.Name = "lblDebugModeActive"
        Me.lblDebugModeActive.Size = New System.Drawing.Size(180, 20)
        Me.lblDebugModeActive.TabIndex = 122
        Me.lblDebugModeActive.Text = "Debug Mode ACTIVE"
        Me.lblDebugModeActive.Visible = False
        '
        'chkUseCfmAvg
        '
        Me.chkUseCfmAvg.AutoSize = True
        Me.chkUseCfmAvg.Location = New System.Drawing.Point(612, 288)
        Me.chkUseCfmAvg.Name = "chkUseCfmAvg"
        Me.chkUseCfmAvg.Size = New System.Drawing.Size(113, 17)
        Me.chkUseCfmAvg.TabIndex = 109
        Me.chkUseCfmAvg.Text = "Use CFM Average"
        Me.chkUseCfmAvg.UseVisualStyleBackColor = True
        Me.chkUseCfmAvg.Visible = False
        '
        'lblCfmAvgNotActive
        '
        Me.lblCfmAvgNotActive.AutoSize = True
        Me.lblCfmAvgNotActive.BackColor = System.Drawing.Color.Transparent
        Me.lblCfmAvgNotActive.ForeColor = System.Drawing.Color.Red
        Me.lblCfmAvgNotActive.Location = New System.Drawing.Point(456, 316)
        Me.lblCfmAvgNotActive.Name = "lblCfmAvgNotActive"
        Me.lblCfmAvgNotActive.Size = New System.Drawing.Size(11, 13)
        Me.lblCfmAvgNotActive.TabIndex = 121
        Me.lblCfmAvgNotActive.Text = "*"
        '
        'lblDisplaySetpoint
        '
        Me.lblDisplaySetpoint.BackColor = System.Drawing.Color.DimGray
        Me.lblDisplaySetpoint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDisplaySetpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDisplaySetpoint.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblDisplaySetpoint.Location = New System.Drawing.Point(272, 264)
        Me.lblDisplaySetpoint.Name = "lblDisplaySetpoint"
        Me.lblDisplaySetpoint.Size = New System.Drawing.Size(184, 24)
        Me.lblDisplaySetpoint.TabIndex = 60
        Me.lblDisplaySetpoint.Text = "Setpoint: 123456"
        Me.lblDisplaySetpoint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lblDisplaySetpoint.UseCompatibleTextRendering = True
        Me.lblDisplaySetpoint.Visible = False
        '
        'nimAirflow
        '
        Me.nimAirflow.CaptionVisible = False
        Me.nimAirflow.ContextMenuStrip = Me.cmsMainGaugeColors
        Me.nimAirflow.DialColor = System.Drawing.Color.Black
        Me.nimAirflow.Font = New System.Drawing.Font("Franklin Gothic Medium Cond", 17.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nimAirflow.Location = New System.Drawing.Point(8, 4)
        Me.nimAirflow.MajorDivisions.LineWidth = 2.0!
        Me.nimAirflow.MajorDivisions.TickLength = 15.0!
        Me.nimAirflow.MinorDivisions.TickLength = 10.0!
        Me.nimAirflow.Name = "nimAirflow"
        Me.nimAirflow.PointerColor = System.Drawing.Color.Lime
        Me.nimAirflow.Range = New NationalInstruments.UI.Range(0.0R, 850.0R)
        Dim ScaleRangeFill1 As NationalInstruments.UI.ScaleRangeFill = New NationalInstruments.UI.ScaleRangeFill()
        ScaleRangeFill1.Range = New NationalInstruments.UI.Range(325.0R, 425.0R)
        ScaleRangeFill1.Style = NationalInstruments.UI.ScaleRangeFillStyle.CreateSolidStyle(System.Drawing.Color.Purple)
        ScaleRangeFill1.Width = 10.0!
        Dim ScaleRangeFill2 As NationalInstruments.UI.ScaleRangeFill = New NationalInstruments.UI.ScaleRangeFill()
        ScaleRangeFill2.Range = New NationalInstruments.UI.Range(0.0R, 250.0R)
        ScaleRangeFill2.Style = NationalInstruments.UI.ScaleRangeFillStyle.CreateSolidStyle(System.Drawing.Color.Red)
        ScaleRangeFill2.Width = 5.0!
        Dim ScaleRangeFill3 As NationalInstruments.UI.ScaleRangeFill = New NationalInstruments.UI.ScaleRangeFill()
        ScaleRangeFill3.Range = New NationalInstruments.UI.Range(500.0R, 850.0R)
        ScaleRangeFill3.Style = NationalInstruments.UI.ScaleRangeFillStyle.CreateSolidStyle(System.Drawing.Color.Red)
        ScaleRangeFill3.Width = 5.0!
        Dim ScaleRangeFill4 As NationalInstruments.UI.ScaleRangeFill = New NationalInstruments.UI.ScaleRangeFill()
        ScaleRangeFill4.Range = New NationalInstruments.UI.Range(365.0R, 385.0R)
        ScaleRangeFill4.Style = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.VerticalGradient, System.Drawing.Color.Aqua)
        ScaleRangeFill4.Width = 15.0!
        Me.nimAirflow.RangeFills.AddRange(New NationalInstruments.UI.ScaleRangeFill() {ScaleRangeFill1, ScaleRangeFill2, ScaleRangeFill3, ScaleRangeFill4})
        Me.nimAirflow.ScaleLogBase = 5.0R
        Me.nimAirflow.Size = New System.Drawing.Size(708, 308)
        Me.nimAirflow.SpindleColor = System.Drawing.Color.DimGray
        Me.nimAirflow.TabIndex = 57
        Me.nimAirflow.TabStop = False
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.lblStripChartSeconds)
        Me.Panel11.Controls.Add(Me.Panel4)
        Me.Panel11.Controls.Add(Me.Panel3)
        Me.Panel11.Controls.Add(Me.Label15)
        Me.Panel11.Controls.Add(Me.Label1)
        Me.Panel11.Controls.Add(Me.chkAutoYaxisScale)
        Me.Panel11.Controls.Add(Me.lblYaxisScaleMax)
        Me.Panel11.Controls.Add(Me.lblYaxisScaleMin)
        Me.Panel11.Controls.Add(Me.Graph1)
        Me.Panel11.Location = New System.Drawing.Point(0, 371)
        Me.Panel11.Name = "Panel11"
    End Sub

End Class
