<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAVC_BACnetCommunicationsTools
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
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CmboUnits = New System.Windows.Forms.ComboBox()
        Me.cmboBacBaud = New System.Windows.Forms.ComboBox()
        Me.cmdUpdateController = New System.Windows.Forms.Button()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmboActuatorDefaultPriority = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblPriorityReleased = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.txtRelinquish = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtbacDevId = New System.Windows.Forms.TextBox()
        Me.txtbacDevObjName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CmboVelUnits = New System.Windows.Forms.ComboBox()
        Me.txtBACnetDefaultSetpoint = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtbacDevObjDescription = New System.Windows.Forms.TextBox()
        Me.lblbacDevObjDescription = New System.Windows.Forms.Label()
        Me.lblbacDevObjName = New System.Windows.Forms.Label()
        Me.txtBACnetMACAddress = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmdUpdateScreen = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(206, 177)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(188, 20)
        Me.Label15.TabIndex = 56
        Me.Label15.Text = "BACnet Volume Units:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CmboUnits
        '
        Me.CmboUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmboUnits.FormattingEnabled = True
        Me.CmboUnits.Items.AddRange(New Object() {"CFM", "CMS", "CMM", "CMH", "LPS", "LPM"})
        Me.CmboUnits.Location = New System.Drawing.Point(396, 173)
        Me.CmboUnits.Name = "CmboUnits"
        Me.CmboUnits.Size = New System.Drawing.Size(100, 28)
        Me.CmboUnits.TabIndex = 55
        '
        'cmboBacBaud
        '
        Me.cmboBacBaud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmboBacBaud.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboBacBaud.FormattingEnabled = True
        Me.cmboBacBaud.Items.AddRange(New Object() {"9600", "19200", "38400", "76800", "115200", "Disable"})
        Me.cmboBacBaud.Location = New System.Drawing.Point(396, 133)
        Me.cmboBacBaud.Name = "cmboBacBaud"
        Me.cmboBacBaud.Size = New System.Drawing.Size(100, 28)
        Me.cmboBacBaud.TabIndex = 54
        '
        'cmdUpdateController
        '
        Me.cmdUpdateController.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateController.BackColor = System.Drawing.Color.Gold
        Me.cmdUpdateController.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateController.Location = New System.Drawing.Point(457, 493)
        Me.cmdUpdateController.Name = "cmdUpdateController"
        Me.cmdUpdateController.Size = New System.Drawing.Size(151, 27)
        Me.cmdUpdateController.TabIndex = 52
        Me.cmdUpdateController.Text = "Update Controller"
        Me.cmdUpdateController.UseVisualStyleBackColor = False
        Me.cmdUpdateController.Visible = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(90, 137)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(304, 20)
        Me.Label29.TabIndex = 53
        Me.Label29.Text = "BACnet Communications Baud Rate:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(132, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(183, 20)
        Me.Label1.TabIndex = 58
        Me.Label1.Text = "BACnet Priority Level:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmboActuatorDefaultPriority
        '
        Me.cmboActuatorDefaultPriority.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboActuatorDefaultPriority.FormattingEnabled = True
        Me.cmboActuatorDefaultPriority.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "Reserved", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16"})
        Me.cmboActuatorDefaultPriority.Location = New System.Drawing.Point(316, 40)
        Me.cmboActuatorDefaultPriority.Name = "cmboActuatorDefaultPriority"
        Me.cmboActuatorDefaultPriority.Size = New System.Drawing.Size(100, 28)
        Me.cmboActuatorDefaultPriority.TabIndex = 57
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox1.Controls.Add(Me.lblPriorityReleased)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lblStatus)
        Me.GroupBox1.Controls.Add(Me.txtRelinquish)
        Me.GroupBox1.Controls.Add(Me.cmboActuatorDefaultPriority)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(12, 331)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(596, 156)
        Me.GroupBox1.TabIndex = 59
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Actuator Control"
        '
        'lblPriorityReleased
        '
        Me.lblPriorityReleased.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPriorityReleased.ForeColor = System.Drawing.Color.Red
        Me.lblPriorityReleased.Location = New System.Drawing.Point(8, 108)
        Me.lblPriorityReleased.Name = "lblPriorityReleased"
        Me.lblPriorityReleased.Size = New System.Drawing.Size(580, 36)
        Me.lblPriorityReleased.TabIndex = 60
        Me.lblPriorityReleased.Text = "WARNING: BACnet Priority Level for the AVC’s internal control loop has been set " & _
    "to Relinquish and no longer has the ability to control the actuator."
        Me.lblPriorityReleased.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPriorityReleased.Visible = False
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(196, 76)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(217, 17)
        Me.lblStatus.TabIndex = 59
        Me.lblStatus.Text = "Current Status: Relinquished"
        '
        'txtRelinquish
        '
        Me.txtRelinquish.AutoSize = True
        Me.txtRelinquish.BackColor = System.Drawing.Color.Transparent
        Me.txtRelinquish.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRelinquish.Location = New System.Drawing.Point(424, 52)
        Me.txtRelinquish.Name = "txtRelinquish"
        Me.txtRelinquish.Size = New System.Drawing.Size(103, 21)
        Me.txtRelinquish.TabIndex = 58
        Me.txtRelinquish.Text = "Relinquish"
        Me.ToolTip1.SetToolTip(Me.txtRelinquish, "Checking the Relinquish box will release the AVC’s AO-1 priority level.")
        Me.txtRelinquish.UseVisualStyleBackColor = False
        '
        'txtbacDevId
        '
        Me.txtbacDevId.BackColor = System.Drawing.Color.White
        Me.txtbacDevId.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbacDevId.Location = New System.Drawing.Point(396, 24)
        Me.txtbacDevId.Name = "txtbacDevId"
        Me.txtbacDevId.Size = New System.Drawing.Size(80, 26)
        Me.txtbacDevId.TabIndex = 61
        Me.ToolTip1.SetToolTip(Me.txtbacDevId, "Consult BACnet Network Administrator")
        '
        'txtbacDevObjName
        '
        Me.txtbacDevObjName.BackColor = System.Drawing.Color.White
        Me.txtbacDevObjName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbacDevObjName.Location = New System.Drawing.Point(396, 249)
        Me.txtbacDevObjName.Name = "txtbacDevObjName"
        Me.txtbacDevObjName.Size = New System.Drawing.Size(220, 26)
        Me.txtbacDevObjName.TabIndex = 67
        Me.ToolTip1.SetToolTip(Me.txtbacDevObjName, "Consult BACnet Network Administrator")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(60, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(334, 20)
        Me.Label2.TabIndex = 60
        Me.Label2.Text = "BACnet Device Object Instance Number:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(158, 217)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(236, 20)
        Me.Label3.TabIndex = 63
        Me.Label3.Text = "BACnet Face Velocity Units:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Visible = False
        '
        'CmboVelUnits
        '
        Me.CmboVelUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmboVelUnits.FormattingEnabled = True
        Me.CmboVelUnits.Items.AddRange(New Object() {"FPM", "MPM", "MPS"})
        Me.CmboVelUnits.Location = New System.Drawing.Point(396, 213)
        Me.CmboVelUnits.Name = "CmboVelUnits"
        Me.CmboVelUnits.Size = New System.Drawing.Size(100, 28)
        Me.CmboVelUnits.TabIndex = 62
        Me.CmboVelUnits.Visible = False
        '
        'txtBACnetDefaultSetpoint
        '
        Me.txtBACnetDefaultSetpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBACnetDefaultSetpoint.Location = New System.Drawing.Point(396, 60)
        Me.txtBACnetDefaultSetpoint.Name = "txtBACnetDefaultSetpoint"
        Me.txtBACnetDefaultSetpoint.Size = New System.Drawing.Size(84, 26)
        Me.txtBACnetDefaultSetpoint.TabIndex = 65
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(122, 63)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(272, 20)
        Me.Label30.TabIndex = 64
        Me.Label30.Text = "Default BACnet Airflow Setpoint:"
        '
        'txtbacDevObjDescription
        '
        Me.txtbacDevObjDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbacDevObjDescription.Location = New System.Drawing.Point(396, 285)
        Me.txtbacDevObjDescription.Name = "txtbacDevObjDescription"
        Me.txtbacDevObjDescription.Size = New System.Drawing.Size(220, 26)
        Me.txtbacDevObjDescription.TabIndex = 69
        '
        'lblbacDevObjDescription
        '
        Me.lblbacDevObjDescription.AutoSize = True
        Me.lblbacDevObjDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbacDevObjDescription.Location = New System.Drawing.Point(106, 288)
        Me.lblbacDevObjDescription.Name = "lblbacDevObjDescription"
        Me.lblbacDevObjDescription.Size = New System.Drawing.Size(288, 20)
        Me.lblbacDevObjDescription.TabIndex = 68
        Me.lblbacDevObjDescription.Text = "BACnet Device Object Description:"
        '
        'lblbacDevObjName
        '
        Me.lblbacDevObjName.AutoSize = True
        Me.lblbacDevObjName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbacDevObjName.Location = New System.Drawing.Point(151, 252)
        Me.lblbacDevObjName.Name = "lblbacDevObjName"
        Me.lblbacDevObjName.Size = New System.Drawing.Size(243, 20)
        Me.lblbacDevObjName.TabIndex = 66
        Me.lblbacDevObjName.Text = "BACnet Device Object Name:"
        Me.lblbacDevObjName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBACnetMACAddress
        '
        Me.txtBACnetMACAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBACnetMACAddress.Location = New System.Drawing.Point(396, 96)
        Me.txtBACnetMACAddress.Name = "txtBACnetMACAddress"
        Me.txtBACnetMACAddress.Size = New System.Drawing.Size(84, 26)
        Me.txtBACnetMACAddress.TabIndex = 71
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(66, 99)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(327, 20)
        Me.Label4.TabIndex = 70
        Me.Label4.Text = "BACnet Communications MAC Address:"
        '
        'cmdUpdateScreen
        '
        Me.cmdUpdateScreen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateScreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateScreen.Location = New System.Drawing.Point(299, 493)
        Me.cmdUpdateScreen.Name = "cmdUpdateScreen"
        Me.cmdUpdateScreen.Size = New System.Drawing.Size(152, 27)
        Me.cmdUpdateScreen.TabIndex = 72
        Me.cmdUpdateScreen.Text = "Cancel Change"
        Me.cmdUpdateScreen.UseVisualStyleBackColor = True
        Me.cmdUpdateScreen.Visible = False
        '
        'frmAVC_BACnetCommunicationsTools
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 523)
        Me.Controls.Add(Me.cmdUpdateScreen)
        Me.Controls.Add(Me.txtBACnetMACAddress)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtbacDevObjDescription)
        Me.Controls.Add(Me.lblbacDevObjDescription)
        Me.Controls.Add(Me.txtbacDevObjName)
        Me.Controls.Add(Me.lblbacDevObjName)
        Me.Controls.Add(Me.txtBACnetDefaultSetpoint)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CmboVelUnits)
        Me.Controls.Add(Me.txtbacDevId)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.CmboUnits)
        Me.Controls.Add(Me.cmboBacBaud)
        Me.Controls.Add(Me.cmdUpdateController)
        Me.Controls.Add(Me.Label29)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmAVC_BACnetCommunicationsTools"
        Me.Text = "BACnet Communications Tools"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents CmboUnits As System.Windows.Forms.ComboBox
    Friend WithEvents cmboBacBaud As System.Windows.Forms.ComboBox
    Friend WithEvents cmdUpdateController As System.Windows.Forms.Button
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmboActuatorDefaultPriority As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtRelinquish As System.Windows.Forms.CheckBox
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents lblPriorityReleased As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtbacDevId As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CmboVelUnits As System.Windows.Forms.ComboBox
    Friend WithEvents txtBACnetDefaultSetpoint As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtbacDevObjDescription As System.Windows.Forms.TextBox
    Friend WithEvents lblbacDevObjDescription As System.Windows.Forms.Label
    Friend WithEvents txtbacDevObjName As System.Windows.Forms.TextBox
    Friend WithEvents lblbacDevObjName As System.Windows.Forms.Label
    Friend WithEvents txtBACnetMACAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdUpdateScreen As System.Windows.Forms.Button
End Class
