<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAVC_Alarms
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAVC_Alarms))
        Me.txtFlowAlarmStatus = New System.Windows.Forms.TextBox()
        Me.cmboAlarmSelect = New System.Windows.Forms.ComboBox()
        Me.cmdUpdateController = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControllerInrofmationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmdUpdateScreen = New System.Windows.Forms.Button()
        Me.cmsReadWrite = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RefreshScreen = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateController = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtDevAlarmOutDelay = New System.Windows.Forms.TextBox()
        Me.txtDevAlarmPercentSetPoint = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtDevAlarmInDelay = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.chkFlowAlarmActive = New System.Windows.Forms.CheckBox()
        Me.cmboFlowAlarmPolarity = New System.Windows.Forms.ComboBox()
        Me.chkSetpointDeviationAlarmActive = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtFlowAlarmLowerThreshold = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtFlowAlarmUpperThreshold = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtFlowAlarmOutDelay = New System.Windows.Forms.TextBox()
        Me.txtFlowAlarmInDelay = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.gbSetpointDeviationAlarms = New System.Windows.Forms.GroupBox()
        Me.gbFlowAlarms = New System.Windows.Forms.GroupBox()
        Me.pnlAlarmSettings = New System.Windows.Forms.Panel()
        Me.gbActuatorFaultAlarmSettings = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.chkActuatorFaultAlarmEnable = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtActuatorFaultDev = New System.Windows.Forms.TextBox()
        Me.txtActuatorFaultInDelay = New System.Windows.Forms.TextBox()
        Me.gbRebeep = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.chkReBeepEnable = New System.Windows.Forms.CheckBox()
        Me.lblReBeepIntMins = New System.Windows.Forms.Label()
        Me.lblReBeepExpMins = New System.Windows.Forms.Label()
        Me.txtReBeepIntMins = New System.Windows.Forms.TextBox()
        Me.txtReBeepExpMins = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.cmsReadWrite.SuspendLayout()
        Me.gbSetpointDeviationAlarms.SuspendLayout()
        Me.gbFlowAlarms.SuspendLayout()
        Me.pnlAlarmSettings.SuspendLayout()
        Me.gbActuatorFaultAlarmSettings.SuspendLayout()
        Me.gbRebeep.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtFlowAlarmStatus
        '
        Me.txtFlowAlarmStatus.BackColor = System.Drawing.Color.LightGray
        Me.txtFlowAlarmStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFlowAlarmStatus.Location = New System.Drawing.Point(520, 309)
        Me.txtFlowAlarmStatus.Name = "txtFlowAlarmStatus"
        Me.txtFlowAlarmStatus.ReadOnly = True
        Me.txtFlowAlarmStatus.Size = New System.Drawing.Size(76, 26)
        Me.txtFlowAlarmStatus.TabIndex = 42
        Me.txtFlowAlarmStatus.TabStop = False
        Me.txtFlowAlarmStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtFlowAlarmStatus.Visible = False
        '
        'cmboAlarmSelect
        '
        Me.cmboAlarmSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmboAlarmSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboAlarmSelect.FormattingEnabled = True
        Me.cmboAlarmSelect.Items.AddRange(New Object() {"Disabled", "Enabled"})
        Me.cmboAlarmSelect.Location = New System.Drawing.Point(160, 279)
        Me.cmboAlarmSelect.Name = "cmboAlarmSelect"
        Me.cmboAlarmSelect.Size = New System.Drawing.Size(94, 28)
        Me.cmboAlarmSelect.TabIndex = 39
        Me.cmboAlarmSelect.TabStop = False
        '
        'cmdUpdateController
        '
        Me.cmdUpdateController.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateController.BackColor = System.Drawing.Color.Gold
        Me.cmdUpdateController.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateController.Location = New System.Drawing.Point(736, 412)
        Me.cmdUpdateController.Name = "cmdUpdateController"
        Me.cmdUpdateController.Size = New System.Drawing.Size(151, 27)
        Me.cmdUpdateController.TabIndex = 7
        Me.cmdUpdateController.Text = "Update Controller"
        Me.cmdUpdateController.UseVisualStyleBackColor = False
        Me.cmdUpdateController.Visible = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(20, 284)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(136, 20)
        Me.Label6.TabIndex = 50
        Me.Label6.Text = "Airflow Alarms:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ViewToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(512, 24)
        Me.MenuStrip1.TabIndex = 53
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
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RefreshToolStripMenuItem, Me.ToolStripSeparator1, Me.CloseToolStripMenuItem, Me.ControllerInrofmationToolStripMenuItem})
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
        'ControllerInrofmationToolStripMenuItem
        '
        Me.ControllerInrofmationToolStripMenuItem.Name = "ControllerInrofmationToolStripMenuItem"
        Me.ControllerInrofmationToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.ControllerInrofmationToolStripMenuItem.Text = "Controller Inrofmation"
        '
        'cmdUpdateScreen
        '
        Me.cmdUpdateScreen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateScreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateScreen.Location = New System.Drawing.Point(736, 380)
        Me.cmdUpdateScreen.Name = "cmdUpdateScreen"
        Me.cmdUpdateScreen.Size = New System.Drawing.Size(152, 28)
        Me.cmdUpdateScreen.TabIndex = 1
        Me.cmdUpdateScreen.Text = "Cancel Change"
        Me.cmdUpdateScreen.UseVisualStyleBackColor = True
        Me.cmdUpdateScreen.Visible = False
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
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(88, 229)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(267, 20)
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "Alarm Relay Normal Condition:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(4, 113)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(220, 20)
        Me.Label16.TabIndex = 64
        Me.Label16.Text = "Deviation Alarm outDelay:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(300, 116)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(68, 20)
        Me.Label13.TabIndex = 67
        Me.Label13.Text = "Seconds"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(300, 84)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(68, 20)
        Me.Label14.TabIndex = 66
        Me.Label14.Text = "Seconds"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtDevAlarmOutDelay
        '
        Me.txtDevAlarmOutDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDevAlarmOutDelay.Location = New System.Drawing.Point(224, 109)
        Me.txtDevAlarmOutDelay.Name = "txtDevAlarmOutDelay"
        Me.txtDevAlarmOutDelay.Size = New System.Drawing.Size(76, 26)
        Me.txtDevAlarmOutDelay.TabIndex = 61
        Me.txtDevAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDevAlarmPercentSetPoint
        '
        Me.txtDevAlarmPercentSetPoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDevAlarmPercentSetPoint.Location = New System.Drawing.Point(224, 45)
        Me.txtDevAlarmPercentSetPoint.Name = "txtDevAlarmPercentSetPoint"
        Me.txtDevAlarmPercentSetPoint.Size = New System.Drawing.Size(76, 26)
        Me.txtDevAlarmPercentSetPoint.TabIndex = 62
        Me.txtDevAlarmPercentSetPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(300, 52)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(132, 20)
        Me.Label12.TabIndex = 68
        Me.Label12.Text = "% of Set Point (+/-)"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(56, 48)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(167, 20)
        Me.Label15.TabIndex = 65
        Me.Label15.Text = "Set Point Deviation"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDevAlarmInDelay
        '
        Me.txtDevAlarmInDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDevAlarmInDelay.Location = New System.Drawing.Point(224, 77)
        Me.txtDevAlarmInDelay.Name = "txtDevAlarmInDelay"
        Me.txtDevAlarmInDelay.Size = New System.Drawing.Size(76, 26)
        Me.txtDevAlarmInDelay.TabIndex = 60
        Me.txtDevAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(16, 80)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(207, 20)
        Me.Label17.TabIndex = 63
        Me.Label17.Text = "Deviation Alarm inDelay:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkFlowAlarmActive
        '
        Me.chkFlowAlarmActive.AutoSize = True
        Me.chkFlowAlarmActive.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFlowAlarmActive.Location = New System.Drawing.Point(92, 180)
        Me.chkFlowAlarmActive.Name = "chkFlowAlarmActive"
        Me.chkFlowAlarmActive.Size = New System.Drawing.Size(252, 24)
        Me.chkFlowAlarmActive.TabIndex = 59
        Me.chkFlowAlarmActive.Text = "Airflow Volume Alarm Active"
        Me.chkFlowAlarmActive.UseVisualStyleBackColor = True
        '
        'cmboFlowAlarmPolarity
        '
        Me.cmboFlowAlarmPolarity.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmboFlowAlarmPolarity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmboFlowAlarmPolarity.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboFlowAlarmPolarity.FormattingEnabled = True
        Me.cmboFlowAlarmPolarity.Items.AddRange(New Object() {"Relay Not Energized", "Relay Energized"})
        Me.cmboFlowAlarmPolarity.Location = New System.Drawing.Point(356, 224)
        Me.cmboFlowAlarmPolarity.Name = "cmboFlowAlarmPolarity"
        Me.cmboFlowAlarmPolarity.Size = New System.Drawing.Size(192, 28)
        Me.cmboFlowAlarmPolarity.TabIndex = 59
        Me.cmboFlowAlarmPolarity.TabStop = False
        '
        'chkSetpointDeviationAlarmActive
        '
        Me.chkSetpointDeviationAlarmActive.AutoSize = True
        Me.chkSetpointDeviationAlarmActive.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSetpointDeviationAlarmActive.Location = New System.Drawing.Point(520, 180)
        Me.chkSetpointDeviationAlarmActive.Name = "chkSetpointDeviationAlarmActive"
        Me.chkSetpointDeviationAlarmActive.Size = New System.Drawing.Size(281, 24)
        Me.chkSetpointDeviationAlarmActive.TabIndex = 69
        Me.chkSetpointDeviationAlarmActive.Text = "Setpoint Deviation Alarm Active"
        Me.chkSetpointDeviationAlarmActive.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(68, 60)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(152, 20)
        Me.Label7.TabIndex = 52
        Me.Label7.Text = "Low Flow Alarm:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(297, 96)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(68, 20)
        Me.Label8.TabIndex = 55
        Me.Label8.Text = "Seconds"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtFlowAlarmLowerThreshold
        '
        Me.txtFlowAlarmLowerThreshold.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFlowAlarmLowerThreshold.Location = New System.Drawing.Point(221, 57)
        Me.txtFlowAlarmLowerThreshold.Name = "txtFlowAlarmLowerThreshold"
        Me.txtFlowAlarmLowerThreshold.Size = New System.Drawing.Size(76, 26)
        Me.txtFlowAlarmLowerThreshold.TabIndex = 4
        Me.txtFlowAlarmLowerThreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(297, 128)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(68, 20)
        Me.Label9.TabIndex = 56
        Me.Label9.Text = "Seconds"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(64, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(156, 20)
        Me.Label3.TabIndex = 47
        Me.Label3.Text = "High Flow Alarm:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(297, 32)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(47, 20)
        Me.Label11.TabIndex = 57
        Me.Label11.Text = "CFM"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtFlowAlarmUpperThreshold
        '
        Me.txtFlowAlarmUpperThreshold.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFlowAlarmUpperThreshold.Location = New System.Drawing.Point(221, 25)
        Me.txtFlowAlarmUpperThreshold.Name = "txtFlowAlarmUpperThreshold"
        Me.txtFlowAlarmUpperThreshold.Size = New System.Drawing.Size(76, 26)
        Me.txtFlowAlarmUpperThreshold.TabIndex = 3
        Me.txtFlowAlarmUpperThreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(41, 125)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(180, 20)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "Flow Alarm outDelay:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(297, 64)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(47, 20)
        Me.Label10.TabIndex = 58
        Me.Label10.Text = "CFM"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtFlowAlarmOutDelay
        '
        Me.txtFlowAlarmOutDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFlowAlarmOutDelay.Location = New System.Drawing.Point(221, 121)
        Me.txtFlowAlarmOutDelay.Name = "txtFlowAlarmOutDelay"
        Me.txtFlowAlarmOutDelay.Size = New System.Drawing.Size(76, 26)
        Me.txtFlowAlarmOutDelay.TabIndex = 2
        Me.txtFlowAlarmOutDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFlowAlarmInDelay
        '
        Me.txtFlowAlarmInDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFlowAlarmInDelay.Location = New System.Drawing.Point(221, 89)
        Me.txtFlowAlarmInDelay.Name = "txtFlowAlarmInDelay"
        Me.txtFlowAlarmInDelay.Size = New System.Drawing.Size(76, 26)
        Me.txtFlowAlarmInDelay.TabIndex = 1
        Me.txtFlowAlarmInDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(40, 92)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 20)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "Flow Alarm inDelay:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(352, 312)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(168, 20)
        Me.Label5.TabIndex = 43
        Me.Label5.Text = "Flow Alarm Status:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Visible = False
        '
        'gbSetpointDeviationAlarms
        '
        Me.gbSetpointDeviationAlarms.Controls.Add(Me.Label17)
        Me.gbSetpointDeviationAlarms.Controls.Add(Me.txtDevAlarmInDelay)
        Me.gbSetpointDeviationAlarms.Controls.Add(Me.Label15)
        Me.gbSetpointDeviationAlarms.Controls.Add(Me.Label12)
        Me.gbSetpointDeviationAlarms.Controls.Add(Me.txtDevAlarmPercentSetPoint)
        Me.gbSetpointDeviationAlarms.Controls.Add(Me.txtDevAlarmOutDelay)
        Me.gbSetpointDeviationAlarms.Controls.Add(Me.Label14)
        Me.gbSetpointDeviationAlarms.Controls.Add(Me.Label13)
        Me.gbSetpointDeviationAlarms.Controls.Add(Me.Label16)
        Me.gbSetpointDeviationAlarms.Enabled = False
        Me.gbSetpointDeviationAlarms.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbSetpointDeviationAlarms.Location = New System.Drawing.Point(448, 12)
        Me.gbSetpointDeviationAlarms.Name = "gbSetpointDeviationAlarms"
        Me.gbSetpointDeviationAlarms.Size = New System.Drawing.Size(436, 160)
        Me.gbSetpointDeviationAlarms.TabIndex = 71
        Me.gbSetpointDeviationAlarms.TabStop = False
        Me.gbSetpointDeviationAlarms.Text = "Setpoint Deviation Alarm Settings"
        '
        'gbFlowAlarms
        '
        Me.gbFlowAlarms.Controls.Add(Me.Label1)
        Me.gbFlowAlarms.Controls.Add(Me.txtFlowAlarmInDelay)
        Me.gbFlowAlarms.Controls.Add(Me.txtFlowAlarmOutDelay)
        Me.gbFlowAlarms.Controls.Add(Me.Label10)
        Me.gbFlowAlarms.Controls.Add(Me.Label2)
        Me.gbFlowAlarms.Controls.Add(Me.txtFlowAlarmUpperThreshold)
        Me.gbFlowAlarms.Controls.Add(Me.Label11)
        Me.gbFlowAlarms.Controls.Add(Me.Label3)
        Me.gbFlowAlarms.Controls.Add(Me.Label9)
        Me.gbFlowAlarms.Controls.Add(Me.txtFlowAlarmLowerThreshold)
        Me.gbFlowAlarms.Controls.Add(Me.Label8)
        Me.gbFlowAlarms.Controls.Add(Me.Label7)
        Me.gbFlowAlarms.Enabled = False
        Me.gbFlowAlarms.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFlowAlarms.Location = New System.Drawing.Point(12, 8)
        Me.gbFlowAlarms.Name = "gbFlowAlarms"
        Me.gbFlowAlarms.Size = New System.Drawing.Size(432, 164)
        Me.gbFlowAlarms.TabIndex = 70
        Me.gbFlowAlarms.TabStop = False
        Me.gbFlowAlarms.Text = "Airflow Volume Alarm Settings"
        '
        'pnlAlarmSettings
        '
        Me.pnlAlarmSettings.Controls.Add(Me.gbFlowAlarms)
        Me.pnlAlarmSettings.Controls.Add(Me.chkSetpointDeviationAlarmActive)
        Me.pnlAlarmSettings.Controls.Add(Me.cmboFlowAlarmPolarity)
        Me.pnlAlarmSettings.Controls.Add(Me.chkFlowAlarmActive)
        Me.pnlAlarmSettings.Controls.Add(Me.gbSetpointDeviationAlarms)
        Me.pnlAlarmSettings.Controls.Add(Me.Label4)
        Me.pnlAlarmSettings.Enabled = False
        Me.pnlAlarmSettings.Location = New System.Drawing.Point(4, 4)
        Me.pnlAlarmSettings.Name = "pnlAlarmSettings"
        Me.pnlAlarmSettings.Size = New System.Drawing.Size(900, 260)
        Me.pnlAlarmSettings.TabIndex = 72
        '
        'gbActuatorFaultAlarmSettings
        '
        Me.gbActuatorFaultAlarmSettings.Controls.Add(Me.Label21)
        Me.gbActuatorFaultAlarmSettings.Controls.Add(Me.chkActuatorFaultAlarmEnable)
        Me.gbActuatorFaultAlarmSettings.Controls.Add(Me.Label18)
        Me.gbActuatorFaultAlarmSettings.Controls.Add(Me.Label19)
        Me.gbActuatorFaultAlarmSettings.Controls.Add(Me.Label20)
        Me.gbActuatorFaultAlarmSettings.Controls.Add(Me.Label22)
        Me.gbActuatorFaultAlarmSettings.Controls.Add(Me.txtActuatorFaultDev)
        Me.gbActuatorFaultAlarmSettings.Controls.Add(Me.txtActuatorFaultInDelay)
        Me.gbActuatorFaultAlarmSettings.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbActuatorFaultAlarmSettings.Location = New System.Drawing.Point(312, 268)
        Me.gbActuatorFaultAlarmSettings.Name = "gbActuatorFaultAlarmSettings"
        Me.gbActuatorFaultAlarmSettings.Size = New System.Drawing.Size(264, 100)
        Me.gbActuatorFaultAlarmSettings.TabIndex = 152
        Me.gbActuatorFaultAlarmSettings.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(4, 12)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(156, 17)
        Me.Label21.TabIndex = 82
        Me.Label21.Text = "Actuator Fault Alarm"
        '
        'chkActuatorFaultAlarmEnable
        '
        Me.chkActuatorFaultAlarmEnable.AutoSize = True
        Me.chkActuatorFaultAlarmEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkActuatorFaultAlarmEnable.Location = New System.Drawing.Point(16, 32)
        Me.chkActuatorFaultAlarmEnable.Name = "chkActuatorFaultAlarmEnable"
        Me.chkActuatorFaultAlarmEnable.Size = New System.Drawing.Size(71, 21)
        Me.chkActuatorFaultAlarmEnable.TabIndex = 81
        Me.chkActuatorFaultAlarmEnable.Text = "Enable"
        Me.chkActuatorFaultAlarmEnable.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(72, 76)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(99, 17)
        Me.Label18.TabIndex = 80
        Me.Label18.Text = "Alarm inDelay:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(43, 52)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(128, 17)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Actuator Deviation:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(214, 77)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(34, 17)
        Me.Label20.TabIndex = 79
        Me.Label20.Text = "sec."
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(214, 53)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(20, 17)
        Me.Label22.TabIndex = 78
        Me.Label22.Text = "%"
        '
        'txtActuatorFaultDev
        '
        Me.txtActuatorFaultDev.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtActuatorFaultDev.Location = New System.Drawing.Point(174, 49)
        Me.txtActuatorFaultDev.Name = "txtActuatorFaultDev"
        Me.txtActuatorFaultDev.Size = New System.Drawing.Size(36, 23)
        Me.txtActuatorFaultDev.TabIndex = 2
        Me.txtActuatorFaultDev.Text = "999"
        '
        'txtActuatorFaultInDelay
        '
        Me.txtActuatorFaultInDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtActuatorFaultInDelay.Location = New System.Drawing.Point(174, 73)
        Me.txtActuatorFaultInDelay.Name = "txtActuatorFaultInDelay"
        Me.txtActuatorFaultInDelay.Size = New System.Drawing.Size(36, 23)
        Me.txtActuatorFaultInDelay.TabIndex = 3
        Me.txtActuatorFaultInDelay.Text = "9999"
        '
        'gbRebeep
        '
        Me.gbRebeep.Controls.Add(Me.Label23)
        Me.gbRebeep.Controls.Add(Me.chkReBeepEnable)
        Me.gbRebeep.Controls.Add(Me.lblReBeepIntMins)
        Me.gbRebeep.Controls.Add(Me.lblReBeepExpMins)
        Me.gbRebeep.Controls.Add(Me.txtReBeepIntMins)
        Me.gbRebeep.Controls.Add(Me.txtReBeepExpMins)
        Me.gbRebeep.Controls.Add(Me.Label24)
        Me.gbRebeep.Controls.Add(Me.Label25)
        Me.gbRebeep.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbRebeep.Location = New System.Drawing.Point(584, 268)
        Me.gbRebeep.Name = "gbRebeep"
        Me.gbRebeep.Size = New System.Drawing.Size(292, 100)
        Me.gbRebeep.TabIndex = 153
        Me.gbRebeep.TabStop = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(4, 12)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(265, 17)
        Me.Label23.TabIndex = 80
        Me.Label23.Text = "Alarm Mute Reminder Configuration"
        '
        'chkReBeepEnable
        '
        Me.chkReBeepEnable.AutoSize = True
        Me.chkReBeepEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkReBeepEnable.Location = New System.Drawing.Point(8, 32)
        Me.chkReBeepEnable.Name = "chkReBeepEnable"
        Me.chkReBeepEnable.Size = New System.Drawing.Size(71, 21)
        Me.chkReBeepEnable.TabIndex = 79
        Me.chkReBeepEnable.Text = "Enable"
        Me.chkReBeepEnable.UseVisualStyleBackColor = True
        '
        'lblReBeepIntMins
        '
        Me.lblReBeepIntMins.AutoSize = True
        Me.lblReBeepIntMins.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReBeepIntMins.Location = New System.Drawing.Point(36, 52)
        Me.lblReBeepIntMins.Name = "lblReBeepIntMins"
        Me.lblReBeepIntMins.Size = New System.Drawing.Size(123, 17)
        Me.lblReBeepIntMins.TabIndex = 2
        Me.lblReBeepIntMins.Text = "Reminder Interval:"
        '
        'lblReBeepExpMins
        '
        Me.lblReBeepExpMins.AutoSize = True
        Me.lblReBeepExpMins.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReBeepExpMins.Location = New System.Drawing.Point(20, 76)
        Me.lblReBeepExpMins.Name = "lblReBeepExpMins"
        Me.lblReBeepExpMins.Size = New System.Drawing.Size(139, 17)
        Me.lblReBeepExpMins.TabIndex = 3
        Me.lblReBeepExpMins.Text = "Reminder Expiration:"
        '
        'txtReBeepIntMins
        '
        Me.txtReBeepIntMins.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReBeepIntMins.Location = New System.Drawing.Point(160, 49)
        Me.txtReBeepIntMins.Name = "txtReBeepIntMins"
        Me.txtReBeepIntMins.Size = New System.Drawing.Size(48, 23)
        Me.txtReBeepIntMins.TabIndex = 72
        Me.txtReBeepIntMins.Text = "999"
        Me.txtReBeepIntMins.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtReBeepExpMins
        '
        Me.txtReBeepExpMins.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReBeepExpMins.Location = New System.Drawing.Point(160, 73)
        Me.txtReBeepExpMins.Name = "txtReBeepExpMins"
        Me.txtReBeepExpMins.Size = New System.Drawing.Size(48, 23)
        Me.txtReBeepExpMins.TabIndex = 73
        Me.txtReBeepExpMins.Text = "9999"
        Me.txtReBeepExpMins.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(212, 52)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(67, 17)
        Me.Label24.TabIndex = 75
        Me.Label24.Text = "minute(s)"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(212, 75)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(67, 17)
        Me.Label25.TabIndex = 74
        Me.Label25.Text = "minute(s)"
        '
        'frmAVC_Alarms
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(911, 462)
        Me.ContextMenuStrip = Me.cmsReadWrite
        Me.Controls.Add(Me.gbRebeep)
        Me.Controls.Add(Me.gbActuatorFaultAlarmSettings)
        Me.Controls.Add(Me.pnlAlarmSettings)
        Me.Controls.Add(Me.cmdUpdateScreen)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtFlowAlarmStatus)
        Me.Controls.Add(Me.cmboAlarmSelect)
        Me.Controls.Add(Me.cmdUpdateController)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmAVC_Alarms"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Alarms"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.cmsReadWrite.ResumeLayout(False)
        Me.gbSetpointDeviationAlarms.ResumeLayout(False)
        Me.gbSetpointDeviationAlarms.PerformLayout()
        Me.gbFlowAlarms.ResumeLayout(False)
        Me.gbFlowAlarms.PerformLayout()
        Me.pnlAlarmSettings.ResumeLayout(False)
        Me.pnlAlarmSettings.PerformLayout()
        Me.gbActuatorFaultAlarmSettings.ResumeLayout(False)
        Me.gbActuatorFaultAlarmSettings.PerformLayout()
        Me.gbRebeep.ResumeLayout(False)
        Me.gbRebeep.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtFlowAlarmStatus As System.Windows.Forms.TextBox
    Friend WithEvents cmboAlarmSelect As System.Windows.Forms.ComboBox
    Friend WithEvents cmdUpdateController As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ControllerInrofmationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdUpdateScreen As System.Windows.Forms.Button
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsReadWrite As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RefreshScreen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateController As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtDevAlarmInDelay As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtDevAlarmPercentSetPoint As System.Windows.Forms.TextBox
    Friend WithEvents txtDevAlarmOutDelay As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents chkFlowAlarmActive As System.Windows.Forms.CheckBox
    Friend WithEvents cmboFlowAlarmPolarity As System.Windows.Forms.ComboBox
    Friend WithEvents chkSetpointDeviationAlarmActive As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtFlowAlarmInDelay As System.Windows.Forms.TextBox
    Friend WithEvents txtFlowAlarmOutDelay As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtFlowAlarmUpperThreshold As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtFlowAlarmLowerThreshold As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents gbSetpointDeviationAlarms As System.Windows.Forms.GroupBox
    Friend WithEvents gbFlowAlarms As System.Windows.Forms.GroupBox
    Friend WithEvents pnlAlarmSettings As System.Windows.Forms.Panel
    Friend WithEvents gbActuatorFaultAlarmSettings As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents chkActuatorFaultAlarmEnable As System.Windows.Forms.CheckBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtActuatorFaultDev As System.Windows.Forms.TextBox
    Friend WithEvents txtActuatorFaultInDelay As System.Windows.Forms.TextBox
    Friend WithEvents gbRebeep As System.Windows.Forms.GroupBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents chkReBeepEnable As System.Windows.Forms.CheckBox
    Friend WithEvents lblReBeepIntMins As System.Windows.Forms.Label
    Friend WithEvents lblReBeepExpMins As System.Windows.Forms.Label
    Friend WithEvents txtReBeepIntMins As System.Windows.Forms.TextBox
    Friend WithEvents txtReBeepExpMins As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
End Class
