<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAVC_System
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAVC_System))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmdRestoreOperatingParms = New System.Windows.Forms.Button()
        Me.cmdRestoreConfigurationParms = New System.Windows.Forms.Button()
        Me.cmdSaveAllParms = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmdSaveConfigToDisk = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblBarCount = New System.Windows.Forms.Label()
        Me.cmdCloneConfigFromDisk = New System.Windows.Forms.Button()
        Me.cmdAVCconfigSheet = New System.Windows.Forms.Button()
        Me.chkUsePlainText = New System.Windows.Forms.CheckBox()
        Me.lblDiskAction = New System.Windows.Forms.Label()
        Me.DiskProgressBar = New System.Windows.Forms.ProgressBar()
        Me.cmdReadConfigFromDisk = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.cmsReadWrite = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RefreshScreen = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateController = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblUploadingSystemFirmware = New System.Windows.Forms.Label()
        Me.lblUploadingSystemFirmware1 = New System.Windows.Forms.Label()
        Me.btnDownloadAVC5000Defaults = New System.Windows.Forms.Button()
        Me.gbFlashSystemFirmware = New System.Windows.Forms.GroupBox()
        Me.cmdReFlashController = New System.Windows.Forms.Button()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.pnlUtilitiesFunctions = New System.Windows.Forms.Panel()
        Me.gbDownloadFactoryDefault = New System.Windows.Forms.GroupBox()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.cmsReadWrite.SuspendLayout()
        Me.gbFlashSystemFirmware.SuspendLayout()
        Me.pnlUtilitiesFunctions.SuspendLayout()
        Me.gbDownloadFactoryDefault.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(752, 24)
        Me.MenuStrip1.TabIndex = 0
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
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'cmdRestoreOperatingParms
        '
        Me.cmdRestoreOperatingParms.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRestoreOperatingParms.Location = New System.Drawing.Point(58, 32)
        Me.cmdRestoreOperatingParms.Name = "cmdRestoreOperatingParms"
        Me.cmdRestoreOperatingParms.Size = New System.Drawing.Size(212, 56)
        Me.cmdRestoreOperatingParms.TabIndex = 1
        Me.cmdRestoreOperatingParms.Text = "LOAD configuration from" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Controller Flash Memory"
        Me.cmdRestoreOperatingParms.UseVisualStyleBackColor = True
        '
        'cmdRestoreConfigurationParms
        '
        Me.cmdRestoreConfigurationParms.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRestoreConfigurationParms.Location = New System.Drawing.Point(12, 92)
        Me.cmdRestoreConfigurationParms.Name = "cmdRestoreConfigurationParms"
        Me.cmdRestoreConfigurationParms.Size = New System.Drawing.Size(300, 52)
        Me.cmdRestoreConfigurationParms.TabIndex = 2
        Me.cmdRestoreConfigurationParms.Text = "RESTORE FACTORY" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CUSTOMER CONFIGURATION"
        Me.cmdRestoreConfigurationParms.UseVisualStyleBackColor = True
        '
        'cmdSaveAllParms
        '
        Me.cmdSaveAllParms.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdSaveAllParms.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSaveAllParms.Location = New System.Drawing.Point(56, 28)
        Me.cmdSaveAllParms.Name = "cmdSaveAllParms"
        Me.cmdSaveAllParms.Size = New System.Drawing.Size(212, 56)
        Me.cmdSaveAllParms.TabIndex = 3
        Me.cmdSaveAllParms.Text = "SAVE configuration to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Controller Flash Memory"
        Me.cmdSaveAllParms.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdSaveAllParms)
        Me.GroupBox1.Controls.Add(Me.cmdSaveConfigToDisk)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(24, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(324, 164)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "SAVE Configuration"
        '
        'cmdSaveConfigToDisk
        '
        Me.cmdSaveConfigToDisk.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSaveConfigToDisk.Location = New System.Drawing.Point(56, 96)
        Me.cmdSaveConfigToDisk.Name = "cmdSaveConfigToDisk"
        Me.cmdSaveConfigToDisk.Size = New System.Drawing.Size(212, 56)
        Me.cmdSaveConfigToDisk.TabIndex = 3
        Me.cmdSaveConfigToDisk.Text = "SAVE configuration to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Computer Disk File"
        Me.cmdSaveConfigToDisk.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblBarCount)
        Me.GroupBox2.Controls.Add(Me.cmdCloneConfigFromDisk)
        Me.GroupBox2.Controls.Add(Me.cmdAVCconfigSheet)
        Me.GroupBox2.Controls.Add(Me.chkUsePlainText)
        Me.GroupBox2.Controls.Add(Me.cmdRestoreOperatingParms)
        Me.GroupBox2.Controls.Add(Me.lblDiskAction)
        Me.GroupBox2.Controls.Add(Me.DiskProgressBar)
        Me.GroupBox2.Controls.Add(Me.cmdReadConfigFromDisk)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(372, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(328, 340)
        Me.GroupBox2.TabIndex = 43
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "LOAD Configuration"
        '
        'lblBarCount
        '
        Me.lblBarCount.AutoSize = True
        Me.lblBarCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBarCount.Location = New System.Drawing.Point(276, 284)
        Me.lblBarCount.Name = "lblBarCount"
        Me.lblBarCount.Size = New System.Drawing.Size(19, 13)
        Me.lblBarCount.TabIndex = 9
        Me.lblBarCount.Text = "99"
        Me.lblBarCount.Visible = False
        '
        'cmdCloneConfigFromDisk
        '
        Me.cmdCloneConfigFromDisk.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCloneConfigFromDisk.Location = New System.Drawing.Point(58, 168)
        Me.cmdCloneConfigFromDisk.Name = "cmdCloneConfigFromDisk"
        Me.cmdCloneConfigFromDisk.Size = New System.Drawing.Size(212, 56)
        Me.cmdCloneConfigFromDisk.TabIndex = 8
        Me.cmdCloneConfigFromDisk.Text = "CLONE configuration from" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Computer Disk File"
        Me.ToolTip1.SetToolTip(Me.cmdCloneConfigFromDisk, "Load Configuration Data Only")
        Me.cmdCloneConfigFromDisk.UseVisualStyleBackColor = True
        '
        'cmdAVCconfigSheet
        '
        Me.cmdAVCconfigSheet.Location = New System.Drawing.Point(38, 304)
        Me.cmdAVCconfigSheet.Name = "cmdAVCconfigSheet"
        Me.cmdAVCconfigSheet.Size = New System.Drawing.Size(252, 28)
        Me.cmdAVCconfigSheet.TabIndex = 7
        Me.cmdAVCconfigSheet.Text = "Print Configuration Sheet"
        Me.cmdAVCconfigSheet.UseVisualStyleBackColor = True
        '
        'chkUsePlainText
        '
        Me.chkUsePlainText.AutoSize = True
        Me.chkUsePlainText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUsePlainText.Location = New System.Drawing.Point(66, 232)
        Me.chkUsePlainText.Name = "chkUsePlainText"
        Me.chkUsePlainText.Size = New System.Drawing.Size(199, 24)
        Me.chkUsePlainText.TabIndex = 6
        Me.chkUsePlainText.Text = "Disable Data Encryption"
        Me.ToolTip1.SetToolTip(Me.chkUsePlainText, "Disable Data Encryption during file transfer")
        Me.chkUsePlainText.UseVisualStyleBackColor = True
        Me.chkUsePlainText.Visible = False
        '
        'lblDiskAction
        '
        Me.lblDiskAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiskAction.Location = New System.Drawing.Point(36, 256)
        Me.lblDiskAction.Name = "lblDiskAction"
        Me.lblDiskAction.Size = New System.Drawing.Size(260, 20)
        Me.lblDiskAction.TabIndex = 5
        Me.lblDiskAction.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DiskProgressBar
        '
        Me.DiskProgressBar.Location = New System.Drawing.Point(58, 280)
        Me.DiskProgressBar.Maximum = 145
        Me.DiskProgressBar.Name = "DiskProgressBar"
        Me.DiskProgressBar.Size = New System.Drawing.Size(212, 20)
        Me.DiskProgressBar.Step = 1
        Me.DiskProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.DiskProgressBar.TabIndex = 4
        Me.DiskProgressBar.Visible = False
        '
        'cmdReadConfigFromDisk
        '
        Me.cmdReadConfigFromDisk.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReadConfigFromDisk.Location = New System.Drawing.Point(58, 100)
        Me.cmdReadConfigFromDisk.Name = "cmdReadConfigFromDisk"
        Me.cmdReadConfigFromDisk.Size = New System.Drawing.Size(212, 56)
        Me.cmdReadConfigFromDisk.TabIndex = 1
        Me.cmdReadConfigFromDisk.Text = "LOAD configuration from" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Computer Disk File"
        Me.ToolTip1.SetToolTip(Me.cmdReadConfigFromDisk, "Load Configuration And Calibration Data")
        Me.cmdReadConfigFromDisk.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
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
        'lblUploadingSystemFirmware
        '
        Me.lblUploadingSystemFirmware.BackColor = System.Drawing.Color.Red
        Me.lblUploadingSystemFirmware.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUploadingSystemFirmware.Location = New System.Drawing.Point(5, 260)
        Me.lblUploadingSystemFirmware.Name = "lblUploadingSystemFirmware"
        Me.lblUploadingSystemFirmware.Size = New System.Drawing.Size(743, 276)
        Me.lblUploadingSystemFirmware.TabIndex = 46
        Me.lblUploadingSystemFirmware.Text = "PLEASE WAIT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHILE THE AVC CONTROLLER FIRMWARE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IS BEING UPD" & _
            "ATED" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This will take a few minutes...."
        Me.lblUploadingSystemFirmware.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblUploadingSystemFirmware, resources.GetString("lblUploadingSystemFirmware.ToolTip"))
        Me.lblUploadingSystemFirmware.Visible = False
        '
        'lblUploadingSystemFirmware1
        '
        Me.lblUploadingSystemFirmware1.BackColor = System.Drawing.Color.Red
        Me.lblUploadingSystemFirmware1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUploadingSystemFirmware1.Location = New System.Drawing.Point(5, 4)
        Me.lblUploadingSystemFirmware1.Name = "lblUploadingSystemFirmware1"
        Me.lblUploadingSystemFirmware1.Size = New System.Drawing.Size(743, 256)
        Me.lblUploadingSystemFirmware1.TabIndex = 47
        Me.lblUploadingSystemFirmware1.Text = "WARNING:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DO NOT DISCONNECT" & _
            ", POWER DOWN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CLICK OFF THIS WINDOW."
        Me.lblUploadingSystemFirmware1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblUploadingSystemFirmware1, resources.GetString("lblUploadingSystemFirmware1.ToolTip"))
        Me.lblUploadingSystemFirmware1.Visible = False
        '
        'btnDownloadAVC5000Defaults
        '
        Me.btnDownloadAVC5000Defaults.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnDownloadAVC5000Defaults.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDownloadAVC5000Defaults.Location = New System.Drawing.Point(12, 24)
        Me.btnDownloadAVC5000Defaults.Name = "btnDownloadAVC5000Defaults"
        Me.btnDownloadAVC5000Defaults.Size = New System.Drawing.Size(304, 56)
        Me.btnDownloadAVC5000Defaults.TabIndex = 3
        Me.btnDownloadAVC5000Defaults.Text = "RETRIEVE GENERIC CONFIGURATION" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FILES FROM VALDAREL CLOUD"
        Me.ToolTip1.SetToolTip(Me.btnDownloadAVC5000Defaults, "Use these files to reset the AVC6000 controller to the General Factory Default Se" & _
        "ttings.")
        Me.btnDownloadAVC5000Defaults.UseVisualStyleBackColor = False
        '
        'gbFlashSystemFirmware
        '
        Me.gbFlashSystemFirmware.Controls.Add(Me.cmdReFlashController)
        Me.gbFlashSystemFirmware.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFlashSystemFirmware.Location = New System.Drawing.Point(24, 404)
        Me.gbFlashSystemFirmware.Name = "gbFlashSystemFirmware"
        Me.gbFlashSystemFirmware.Size = New System.Drawing.Size(324, 88)
        Me.gbFlashSystemFirmware.TabIndex = 45
        Me.gbFlashSystemFirmware.TabStop = False
        Me.gbFlashSystemFirmware.Text = "Controller Firmware"
        Me.gbFlashSystemFirmware.Visible = False
        '
        'cmdReFlashController
        '
        Me.cmdReFlashController.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdReFlashController.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReFlashController.Location = New System.Drawing.Point(56, 28)
        Me.cmdReFlashController.Name = "cmdReFlashController"
        Me.cmdReFlashController.Size = New System.Drawing.Size(212, 52)
        Me.cmdReFlashController.TabIndex = 6
        Me.cmdReFlashController.Text = "UPDATE Controller Firmware"
        Me.cmdReFlashController.UseVisualStyleBackColor = False
        Me.cmdReFlashController.Visible = False
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        '
        'pnlUtilitiesFunctions
        '
        Me.pnlUtilitiesFunctions.Controls.Add(Me.gbDownloadFactoryDefault)
        Me.pnlUtilitiesFunctions.Controls.Add(Me.GroupBox1)
        Me.pnlUtilitiesFunctions.Controls.Add(Me.GroupBox2)
        Me.pnlUtilitiesFunctions.Controls.Add(Me.gbFlashSystemFirmware)
        Me.pnlUtilitiesFunctions.Location = New System.Drawing.Point(20, 12)
        Me.pnlUtilitiesFunctions.Name = "pnlUtilitiesFunctions"
        Me.pnlUtilitiesFunctions.Size = New System.Drawing.Size(716, 512)
        Me.pnlUtilitiesFunctions.TabIndex = 49
        '
        'gbDownloadFactoryDefault
        '
        Me.gbDownloadFactoryDefault.Controls.Add(Me.cmdRestoreConfigurationParms)
        Me.gbDownloadFactoryDefault.Controls.Add(Me.btnDownloadAVC5000Defaults)
        Me.gbDownloadFactoryDefault.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbDownloadFactoryDefault.Location = New System.Drawing.Point(24, 188)
        Me.gbDownloadFactoryDefault.Name = "gbDownloadFactoryDefault"
        Me.gbDownloadFactoryDefault.Size = New System.Drawing.Size(324, 160)
        Me.gbDownloadFactoryDefault.TabIndex = 49
        Me.gbDownloadFactoryDefault.TabStop = False
        '
        'frmAVC_System
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(752, 542)
        Me.ContextMenuStrip = Me.cmsReadWrite
        Me.Controls.Add(Me.pnlUtilitiesFunctions)
        Me.Controls.Add(Me.lblUploadingSystemFirmware)
        Me.Controls.Add(Me.lblUploadingSystemFirmware1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "frmAVC_System"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "System Utilities"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.cmsReadWrite.ResumeLayout(False)
        Me.gbFlashSystemFirmware.ResumeLayout(False)
        Me.pnlUtilitiesFunctions.ResumeLayout(False)
        Me.gbDownloadFactoryDefault.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents cmdRestoreOperatingParms As System.Windows.Forms.Button
    Friend WithEvents cmdRestoreConfigurationParms As System.Windows.Forms.Button
    Friend WithEvents cmdSaveAllParms As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdSaveConfigToDisk As System.Windows.Forms.Button
    Friend WithEvents cmdReadConfigFromDisk As System.Windows.Forms.Button
    Friend WithEvents DiskProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents lblDiskAction As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cmsReadWrite As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RefreshScreen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateController As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chkUsePlainText As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdAVCconfigSheet As System.Windows.Forms.Button
    Friend WithEvents gbFlashSystemFirmware As System.Windows.Forms.GroupBox
    Friend WithEvents cmdReFlashController As System.Windows.Forms.Button
    Friend WithEvents lblUploadingSystemFirmware As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lblUploadingSystemFirmware1 As System.Windows.Forms.Label
    Friend WithEvents pnlUtilitiesFunctions As System.Windows.Forms.Panel
    Friend WithEvents cmdCloneConfigFromDisk As System.Windows.Forms.Button
    Friend WithEvents lblBarCount As System.Windows.Forms.Label
    Friend WithEvents gbDownloadFactoryDefault As System.Windows.Forms.GroupBox
    Friend WithEvents btnDownloadAVC5000Defaults As System.Windows.Forms.Button
End Class
