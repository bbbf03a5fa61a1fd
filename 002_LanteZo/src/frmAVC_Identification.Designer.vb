<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAVC_Identification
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAVC_Identification))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblSoftwareVersion = New System.Windows.Forms.Label()
        Me.lblCPUId = New System.Windows.Forms.Label()
        Me.lblCPUType = New System.Windows.Forms.Label()
        Me.lblCommunicationsAddress = New System.Windows.Forms.Label()
        Me.txtElectronicSerialNumber = New System.Windows.Forms.TextBox()
        Me.txtValve1Id = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControllerInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmdUpdateController = New System.Windows.Forms.Button()
        Me.cmdUpdateScreen = New System.Windows.Forms.Button()
        Me.txtValve2Id = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtMfgDate = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtModelNumber = New System.Windows.Forms.TextBox()
        Me.txtTagName = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ToolTipControllerIdentification = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmsReadWrite = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RefreshScreen = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateController = New System.Windows.Forms.ToolStripMenuItem()
        Me.CmboUnits = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblbacDevId = New System.Windows.Forms.Label()
        Me.pbTagChange = New System.Windows.Forms.ProgressBar()
        Me.MenuStrip1.SuspendLayout()
        Me.cmsReadWrite.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(153, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(193, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "AVC Software Version:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(147, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(199, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "CPU Id / Serial Number:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(206, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 20)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "CPU Type Code:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(134, 165)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(212, 20)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Electronic Serial Number:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(18, 134)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(327, 20)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "BACnet Communications MAC Address:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(552, 148)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(123, 20)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Valve #2 Size:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Visible = False
        '
        'lblSoftwareVersion
        '
        Me.lblSoftwareVersion.BackColor = System.Drawing.Color.LightGray
        Me.lblSoftwareVersion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSoftwareVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoftwareVersion.Location = New System.Drawing.Point(348, 36)
        Me.lblSoftwareVersion.Name = "lblSoftwareVersion"
        Me.lblSoftwareVersion.Size = New System.Drawing.Size(360, 24)
        Me.lblSoftwareVersion.TabIndex = 6
        Me.lblSoftwareVersion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCPUId
        '
        Me.lblCPUId.BackColor = System.Drawing.Color.LightGray
        Me.lblCPUId.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCPUId.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCPUId.Location = New System.Drawing.Point(348, 68)
        Me.lblCPUId.Name = "lblCPUId"
        Me.lblCPUId.Size = New System.Drawing.Size(360, 24)
        Me.lblCPUId.TabIndex = 7
        Me.lblCPUId.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCPUType
        '
        Me.lblCPUType.BackColor = System.Drawing.Color.LightGray
        Me.lblCPUType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCPUType.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCPUType.Location = New System.Drawing.Point(348, 100)
        Me.lblCPUType.Name = "lblCPUType"
        Me.lblCPUType.Size = New System.Drawing.Size(188, 24)
        Me.lblCPUType.TabIndex = 8
        Me.lblCPUType.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCommunicationsAddress
        '
        Me.lblCommunicationsAddress.BackColor = System.Drawing.Color.LightGray
        Me.lblCommunicationsAddress.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCommunicationsAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommunicationsAddress.Location = New System.Drawing.Point(348, 132)
        Me.lblCommunicationsAddress.Name = "lblCommunicationsAddress"
        Me.lblCommunicationsAddress.Size = New System.Drawing.Size(188, 24)
        Me.lblCommunicationsAddress.TabIndex = 9
        Me.lblCommunicationsAddress.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtElectronicSerialNumber
        '
        Me.txtElectronicSerialNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtElectronicSerialNumber.Location = New System.Drawing.Point(348, 162)
        Me.txtElectronicSerialNumber.MaxLength = 18
        Me.txtElectronicSerialNumber.Name = "txtElectronicSerialNumber"
        Me.txtElectronicSerialNumber.Size = New System.Drawing.Size(188, 26)
        Me.txtElectronicSerialNumber.TabIndex = 50
        Me.txtElectronicSerialNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValve1Id
        '
        Me.txtValve1Id.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValve1Id.Location = New System.Drawing.Point(676, 112)
        Me.txtValve1Id.Name = "txtValve1Id"
        Me.txtValve1Id.Size = New System.Drawing.Size(24, 26)
        Me.txtValve1Id.TabIndex = 2
        Me.txtValve1Id.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTipControllerIdentification.SetToolTip(Me.txtValve1Id, "Valve size associated with mic pair 1-2")
        Me.txtValve1Id.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ViewToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(641, 24)
        Me.MenuStrip1.TabIndex = 14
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
        'cmdUpdateController
        '
        Me.cmdUpdateController.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateController.BackColor = System.Drawing.Color.Gold
        Me.cmdUpdateController.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateController.Location = New System.Drawing.Point(586, 355)
        Me.cmdUpdateController.Name = "cmdUpdateController"
        Me.cmdUpdateController.Size = New System.Drawing.Size(151, 27)
        Me.cmdUpdateController.TabIndex = 8
        Me.cmdUpdateController.Text = "Update Controller"
        Me.cmdUpdateController.UseVisualStyleBackColor = False
        Me.cmdUpdateController.Visible = False
        '
        'cmdUpdateScreen
        '
        Me.cmdUpdateScreen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateScreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateScreen.Location = New System.Drawing.Point(586, 323)
        Me.cmdUpdateScreen.Name = "cmdUpdateScreen"
        Me.cmdUpdateScreen.Size = New System.Drawing.Size(151, 28)
        Me.cmdUpdateScreen.TabIndex = 7
        Me.cmdUpdateScreen.Text = "Cancel Change"
        Me.cmdUpdateScreen.UseVisualStyleBackColor = True
        Me.cmdUpdateScreen.Visible = False
        '
        'txtValve2Id
        '
        Me.txtValve2Id.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValve2Id.Location = New System.Drawing.Point(676, 145)
        Me.txtValve2Id.Name = "txtValve2Id"
        Me.txtValve2Id.Size = New System.Drawing.Size(24, 26)
        Me.txtValve2Id.TabIndex = 3
        Me.txtValve2Id.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTipControllerIdentification.SetToolTip(Me.txtValve2Id, "Valve size associated with mic pair 1-2")
        Me.txtValve2Id.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(552, 115)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(123, 20)
        Me.Label7.TabIndex = 40
        Me.Label7.Text = "Valve #1 Size:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Visible = False
        '
        'txtMfgDate
        '
        Me.txtMfgDate.BackColor = System.Drawing.Color.LightGray
        Me.txtMfgDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMfgDate.Location = New System.Drawing.Point(348, 296)
        Me.txtMfgDate.Name = "txtMfgDate"
        Me.txtMfgDate.ReadOnly = True
        Me.txtMfgDate.Size = New System.Drawing.Size(188, 26)
        Me.txtMfgDate.TabIndex = 6
        Me.txtMfgDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(156, 266)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(192, 20)
        Me.Label8.TabIndex = 46
        Me.Label8.Text = "Valve MODEL Number:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtModelNumber
        '
        Me.txtModelNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtModelNumber.Location = New System.Drawing.Point(348, 263)
        Me.txtModelNumber.Name = "txtModelNumber"
        Me.txtModelNumber.Size = New System.Drawing.Size(188, 26)
        Me.txtModelNumber.TabIndex = 5
        Me.txtModelNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTagName
        '
        Me.txtTagName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTagName.Location = New System.Drawing.Point(348, 230)
        Me.txtTagName.Name = "txtTagName"
        Me.txtTagName.Size = New System.Drawing.Size(188, 26)
        Me.txtTagName.TabIndex = 4
        Me.txtTagName.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(160, 299)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(185, 20)
        Me.Label9.TabIndex = 43
        Me.Label9.Text = "Controller MFG. Date:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(196, 233)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(150, 20)
        Me.Label10.TabIndex = 42
        Me.Label10.Text = "Valve TAG Name:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'CmboUnits
        '
        Me.CmboUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmboUnits.FormattingEnabled = True
        Me.CmboUnits.Items.AddRange(New Object() {"CFM", "CMS", "CMM", "CMH", "LPS", "LPM"})
        Me.CmboUnits.Location = New System.Drawing.Point(244, 340)
        Me.CmboUnits.Name = "CmboUnits"
        Me.CmboUnits.Size = New System.Drawing.Size(88, 28)
        Me.CmboUnits.TabIndex = 47
        Me.CmboUnits.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(120, 344)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(123, 20)
        Me.Label11.TabIndex = 48
        Me.Label11.Text = "BACnet Units:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label11.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(12, 199)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(334, 20)
        Me.Label12.TabIndex = 62
        Me.Label12.Text = "BACnet Device Object Instance Number:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblbacDevId
        '
        Me.lblbacDevId.BackColor = System.Drawing.Color.LightGray
        Me.lblbacDevId.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblbacDevId.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbacDevId.Location = New System.Drawing.Point(348, 197)
        Me.lblbacDevId.Name = "lblbacDevId"
        Me.lblbacDevId.Size = New System.Drawing.Size(188, 24)
        Me.lblbacDevId.TabIndex = 63
        Me.lblbacDevId.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pbTagChange
        '
        Me.pbTagChange.Location = New System.Drawing.Point(586, 299)
        Me.pbTagChange.Name = "pbTagChange"
        Me.pbTagChange.Size = New System.Drawing.Size(151, 16)
        Me.pbTagChange.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.pbTagChange.TabIndex = 64
        Me.pbTagChange.Visible = False
        '
        'frmAVC_Identification
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(753, 396)
        Me.ContextMenuStrip = Me.cmsReadWrite
        Me.Controls.Add(Me.pbTagChange)
        Me.Controls.Add(Me.lblbacDevId)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.CmboUnits)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtModelNumber)
        Me.Controls.Add(Me.txtTagName)
        Me.Controls.Add(Me.txtMfgDate)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.cmdUpdateScreen)
        Me.Controls.Add(Me.txtValve2Id)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cmdUpdateController)
        Me.Controls.Add(Me.txtElectronicSerialNumber)
        Me.Controls.Add(Me.txtValve1Id)
        Me.Controls.Add(Me.lblCommunicationsAddress)
        Me.Controls.Add(Me.lblCPUType)
        Me.Controls.Add(Me.lblCPUId)
        Me.Controls.Add(Me.lblSoftwareVersion)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "frmAVC_Identification"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Controller Identification"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.cmsReadWrite.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblSoftwareVersion As System.Windows.Forms.Label
    Friend WithEvents lblCPUId As System.Windows.Forms.Label
    Friend WithEvents lblCPUType As System.Windows.Forms.Label
    Friend WithEvents lblCommunicationsAddress As System.Windows.Forms.Label
    Friend WithEvents txtElectronicSerialNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtValve1Id As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdUpdateController As System.Windows.Forms.Button
    Friend WithEvents ControllerInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdUpdateScreen As System.Windows.Forms.Button
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtValve2Id As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtMfgDate As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtModelNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtTagName As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ToolTipControllerIdentification As System.Windows.Forms.ToolTip
    Friend WithEvents cmsReadWrite As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RefreshScreen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateController As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CmboUnits As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblbacDevId As System.Windows.Forms.Label
    Friend WithEvents pbTagChange As System.Windows.Forms.ProgressBar

End Class
