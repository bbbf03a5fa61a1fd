<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAVC_Actuator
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAVC_Actuator))
        Me.cmdUpdateController = New System.Windows.Forms.Button()
        Me.txtActuatorOverridePercent = New System.Windows.Forms.TextBox()
        Me.cmboActuatorOverrideSelect = New System.Windows.Forms.ComboBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControllerInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtActuatorMaxControlOut = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtActuatorMinControlOut = New System.Windows.Forms.TextBox()
        Me.cmdUpdateScreen = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.gbActuatorOverride = New System.Windows.Forms.GroupBox()
        Me.tmrRefreshScreen = New System.Windows.Forms.Timer(Me.components)
        Me.cmsReadWrite = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RefreshScreen = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateController = New System.Windows.Forms.ToolStripMenuItem()
        Me.gbCtrlLimits = New System.Windows.Forms.GroupBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip1.SuspendLayout
        Me.gbActuatorOverride.SuspendLayout
        Me.cmsReadWrite.SuspendLayout
        Me.gbCtrlLimits.SuspendLayout
        Me.SuspendLayout
        '
        'cmdUpdateController
        '
        Me.cmdUpdateController.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateController.BackColor = System.Drawing.Color.Gold
        Me.cmdUpdateController.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cmdUpdateController.Location = New System.Drawing.Point(216, 191)
        Me.cmdUpdateController.Name = "cmdUpdateController"
        Me.cmdUpdateController.Size = New System.Drawing.Size(152, 28)
        Me.cmdUpdateController.TabIndex = 26
        Me.cmdUpdateController.Text = "Update Controller"
        Me.cmdUpdateController.UseVisualStyleBackColor = false
        Me.cmdUpdateController.Visible = false
        '
        'txtActuatorOverridePercent
        '
        Me.txtActuatorOverridePercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtActuatorOverridePercent.Location = New System.Drawing.Point(204, 40)
        Me.txtActuatorOverridePercent.Name = "txtActuatorOverridePercent"
        Me.txtActuatorOverridePercent.Size = New System.Drawing.Size(76, 26)
        Me.txtActuatorOverridePercent.TabIndex = 29
        '
        'cmboActuatorOverrideSelect
        '
        Me.cmboActuatorOverrideSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmboActuatorOverrideSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cmboActuatorOverrideSelect.FormattingEnabled = true
        Me.cmboActuatorOverrideSelect.Items.AddRange(New Object() {"Auto", "Manual"})
        Me.cmboActuatorOverrideSelect.Location = New System.Drawing.Point(100, 40)
        Me.cmboActuatorOverrideSelect.Name = "cmboActuatorOverrideSelect"
        Me.cmboActuatorOverrideSelect.Size = New System.Drawing.Size(94, 28)
        Me.cmboActuatorOverrideSelect.TabIndex = 28
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ViewToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(376, 24)
        Me.MenuStrip1.TabIndex = 30
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = false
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
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RefreshToolStripMenuItem, Me.CloseToolStripMenuItem, Me.ControllerInformationToolStripMenuItem})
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
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(175, 20)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "MAX Control Output:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtActuatorMaxControlOut
        '
        Me.txtActuatorMaxControlOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtActuatorMaxControlOut.Location = New System.Drawing.Point(184, 32)
        Me.txtActuatorMaxControlOut.Name = "txtActuatorMaxControlOut"
        Me.txtActuatorMaxControlOut.Size = New System.Drawing.Size(76, 26)
        Me.txtActuatorMaxControlOut.TabIndex = 32
        '
        'Label4
        '
        Me.Label4.AutoSize = true
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(169, 20)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "MIN Control Output:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtActuatorMinControlOut
        '
        Me.txtActuatorMinControlOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtActuatorMinControlOut.Location = New System.Drawing.Point(184, 61)
        Me.txtActuatorMinControlOut.Name = "txtActuatorMinControlOut"
        Me.txtActuatorMinControlOut.Size = New System.Drawing.Size(76, 26)
        Me.txtActuatorMinControlOut.TabIndex = 34
        '
        'cmdUpdateScreen
        '
        Me.cmdUpdateScreen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateScreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cmdUpdateScreen.Location = New System.Drawing.Point(216, 155)
        Me.cmdUpdateScreen.Name = "cmdUpdateScreen"
        Me.cmdUpdateScreen.Size = New System.Drawing.Size(151, 28)
        Me.cmdUpdateScreen.TabIndex = 38
        Me.cmdUpdateScreen.Text = "Cancel Change"
        Me.cmdUpdateScreen.UseVisualStyleBackColor = true
        Me.cmdUpdateScreen.Visible = false
        '
        'Label34
        '
        Me.Label34.AutoSize = true
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label34.Location = New System.Drawing.Point(260, 39)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(20, 17)
        Me.Label34.TabIndex = 90
        Me.Label34.Text = "%"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = true
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label6.Location = New System.Drawing.Point(260, 68)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 17)
        Me.Label6.TabIndex = 91
        Me.Label6.Text = "%"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = true
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label8.Location = New System.Drawing.Point(284, 47)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 17)
        Me.Label8.TabIndex = 93
        Me.Label8.Text = "%"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'gbActuatorOverride
        '
        Me.gbActuatorOverride.Controls.Add(Me.txtActuatorOverridePercent)
        Me.gbActuatorOverride.Controls.Add(Me.Label8)
        Me.gbActuatorOverride.Controls.Add(Me.cmboActuatorOverrideSelect)
        Me.gbActuatorOverride.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.gbActuatorOverride.ForeColor = System.Drawing.Color.Black
        Me.gbActuatorOverride.Location = New System.Drawing.Point(8, 48)
        Me.gbActuatorOverride.Name = "gbActuatorOverride"
        Me.gbActuatorOverride.Size = New System.Drawing.Size(312, 96)
        Me.gbActuatorOverride.TabIndex = 94
        Me.gbActuatorOverride.TabStop = false
        Me.gbActuatorOverride.Text = "Valve Control:"
        '
        'tmrRefreshScreen
        '
        Me.tmrRefreshScreen.Enabled = true
        Me.tmrRefreshScreen.Interval = 500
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
        Me.UpdateController.Visible = false
        '
        'gbCtrlLimits
        '
        Me.gbCtrlLimits.Controls.Add(Me.Label4)
        Me.gbCtrlLimits.Controls.Add(Me.txtActuatorMaxControlOut)
        Me.gbCtrlLimits.Controls.Add(Me.Label2)
        Me.gbCtrlLimits.Controls.Add(Me.txtActuatorMinControlOut)
        Me.gbCtrlLimits.Controls.Add(Me.Label6)
        Me.gbCtrlLimits.Controls.Add(Me.Label34)
        Me.gbCtrlLimits.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.gbCtrlLimits.ForeColor = System.Drawing.Color.Black
        Me.gbCtrlLimits.Location = New System.Drawing.Point(24, 48)
        Me.gbCtrlLimits.Name = "gbCtrlLimits"
        Me.gbCtrlLimits.Size = New System.Drawing.Size(292, 96)
        Me.gbCtrlLimits.TabIndex = 97
        Me.gbCtrlLimits.TabStop = false
        Me.gbCtrlLimits.Text = "Control Limits"
        Me.gbCtrlLimits.Visible = false
        '
        'frmAVC_Actuator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = true
        Me.ClientSize = New System.Drawing.Size(368, 229)
        Me.ContextMenuStrip = Me.cmsReadWrite
        Me.Controls.Add(Me.gbActuatorOverride)
        Me.Controls.Add(Me.cmdUpdateScreen)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.cmdUpdateController)
        Me.Controls.Add(Me.gbCtrlLimits)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = false
        Me.MaximumSize = New System.Drawing.Size(384, 306)
        Me.Name = "frmAVC_Actuator"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Actuator"
        Me.MenuStrip1.ResumeLayout(false)
        Me.MenuStrip1.PerformLayout
        Me.gbActuatorOverride.ResumeLayout(false)
        Me.gbActuatorOverride.PerformLayout
        Me.cmsReadWrite.ResumeLayout(false)
        Me.gbCtrlLimits.ResumeLayout(false)
        Me.gbCtrlLimits.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents cmdUpdateController As System.Windows.Forms.Button
    Friend WithEvents txtActuatorOverridePercent As System.Windows.Forms.TextBox
    Friend WithEvents cmboActuatorOverrideSelect As System.Windows.Forms.ComboBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtActuatorMaxControlOut As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtActuatorMinControlOut As System.Windows.Forms.TextBox
    Friend WithEvents ControllerInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdUpdateScreen As System.Windows.Forms.Button
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents gbActuatorOverride As System.Windows.Forms.GroupBox
    Friend WithEvents tmrRefreshScreen As Timer
    Friend WithEvents cmsReadWrite As ContextMenuStrip
    Friend WithEvents RefreshScreen As ToolStripMenuItem
    Friend WithEvents UpdateController As ToolStripMenuItem
    Friend WithEvents gbCtrlLimits As GroupBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
