<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTransmitterIdentification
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTransmitterIdentification))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtFlachWriteCounts = New System.Windows.Forms.TextBox()
        Me.lblDisplaySoftwareVersion = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.UpdateController = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshScreen = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsReadWrite = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolTipControllerIdentification = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtFlashWritesCount = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtModelNumber = New System.Windows.Forms.TextBox()
        Me.txtTagName = New System.Windows.Forms.TextBox()
        Me.txtMfgDate = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ControllerInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmdUpdateScreen = New System.Windows.Forms.Button()
        Me.cmdUpdateController = New System.Windows.Forms.Button()
        Me.txtElectronicSerialNumber = New System.Windows.Forms.TextBox()
        Me.lblSoftwareVersion = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.txtAccuNetId = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmsReadWrite.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtFlachWriteCounts
        '
        Me.txtFlachWriteCounts.BackColor = System.Drawing.Color.LightGray
        Me.txtFlachWriteCounts.Enabled = False
        Me.txtFlachWriteCounts.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFlachWriteCounts.Location = New System.Drawing.Point(282, 237)
        Me.txtFlachWriteCounts.Name = "txtFlachWriteCounts"
        Me.txtFlachWriteCounts.ReadOnly = True
        Me.txtFlachWriteCounts.Size = New System.Drawing.Size(188, 23)
        Me.txtFlachWriteCounts.TabIndex = 76
        '
        'lblDisplaySoftwareVersion
        '
        Me.lblDisplaySoftwareVersion.BackColor = System.Drawing.Color.LightGray
        Me.lblDisplaySoftwareVersion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDisplaySoftwareVersion.Enabled = False
        Me.lblDisplaySoftwareVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDisplaySoftwareVersion.Location = New System.Drawing.Point(282, 58)
        Me.lblDisplaySoftwareVersion.Name = "lblDisplaySoftwareVersion"
        Me.lblDisplaySoftwareVersion.Size = New System.Drawing.Size(360, 24)
        Me.lblDisplaySoftwareVersion.TabIndex = 70
        Me.lblDisplaySoftwareVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(110, 61)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(169, 17)
        Me.Label3.TabIndex = 83
        Me.Label3.Text = "Display Software Version:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UpdateController
        '
        Me.UpdateController.Name = "UpdateController"
        Me.UpdateController.Size = New System.Drawing.Size(168, 22)
        Me.UpdateController.Text = "Update Controller"
        Me.UpdateController.Visible = False
        '
        'RefreshScreen
        '
        Me.RefreshScreen.Name = "RefreshScreen"
        Me.RefreshScreen.Size = New System.Drawing.Size(168, 22)
        Me.RefreshScreen.Text = "Refresh Screen"
        '
        'cmsReadWrite
        '
        Me.cmsReadWrite.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RefreshScreen, Me.UpdateController})
        Me.cmsReadWrite.Name = "cmsReadWrite"
        Me.cmsReadWrite.Size = New System.Drawing.Size(169, 48)
        '
        'txtFlashWritesCount
        '
        Me.txtFlashWritesCount.AutoSize = True
        Me.txtFlashWritesCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFlashWritesCount.Location = New System.Drawing.Point(82, 240)
        Me.txtFlashWritesCount.Name = "txtFlashWritesCount"
        Me.txtFlashWritesCount.Size = New System.Drawing.Size(198, 17)
        Me.txtFlashWritesCount.TabIndex = 84
        Me.txtFlashWritesCount.Text = "Flash Memory Writes Counter:"
        Me.txtFlashWritesCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(165, 181)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(115, 17)
        Me.Label8.TabIndex = 82
        Me.Label8.Text = "MODEL Number:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtModelNumber
        '
        Me.txtModelNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtModelNumber.Location = New System.Drawing.Point(282, 178)
        Me.txtModelNumber.Name = "txtModelNumber"
        Me.txtModelNumber.Size = New System.Drawing.Size(188, 23)
        Me.txtModelNumber.TabIndex = 74
        '
        'txtTagName
        '
        Me.txtTagName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTagName.Location = New System.Drawing.Point(282, 148)
        Me.txtTagName.Name = "txtTagName"
        Me.txtTagName.Size = New System.Drawing.Size(188, 23)
        Me.txtTagName.TabIndex = 73
        '
        'txtMfgDate
        '
        Me.txtMfgDate.BackColor = System.Drawing.Color.LightGray
        Me.txtMfgDate.Enabled = False
        Me.txtMfgDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMfgDate.Location = New System.Drawing.Point(282, 208)
        Me.txtMfgDate.Name = "txtMfgDate"
        Me.txtMfgDate.ReadOnly = True
        Me.txtMfgDate.Size = New System.Drawing.Size(188, 23)
        Me.txtMfgDate.TabIndex = 75
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(85, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(195, 17)
        Me.Label1.TabIndex = 68
        Me.Label1.Text = "Transmitter Software Version:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ControllerInformationToolStripMenuItem
        '
        Me.ControllerInformationToolStripMenuItem.Name = "ControllerInformationToolStripMenuItem"
        Me.ControllerInformationToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.ControllerInformationToolStripMenuItem.Text = "Controller Information"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(190, 6)
        '
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        Me.RefreshToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.RefreshToolStripMenuItem.Text = "Refresh"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(124, 211)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(156, 17)
        Me.Label9.TabIndex = 81
        Me.Label9.Text = "Transmitter MFG. Date:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(198, 151)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(82, 17)
        Me.Label10.TabIndex = 80
        Me.Label10.Text = "TAG Name:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RefreshToolStripMenuItem, Me.ToolStripSeparator1, Me.CloseToolStripMenuItem, Me.ControllerInformationToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'cmdUpdateScreen
        '
        Me.cmdUpdateScreen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateScreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateScreen.Location = New System.Drawing.Point(551, 217)
        Me.cmdUpdateScreen.Name = "cmdUpdateScreen"
        Me.cmdUpdateScreen.Size = New System.Drawing.Size(151, 28)
        Me.cmdUpdateScreen.TabIndex = 77
        Me.cmdUpdateScreen.Text = "Cancel Change"
        Me.cmdUpdateScreen.UseVisualStyleBackColor = True
        Me.cmdUpdateScreen.Visible = False
        '
        'cmdUpdateController
        '
        Me.cmdUpdateController.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateController.BackColor = System.Drawing.Color.Gold
        Me.cmdUpdateController.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateController.Location = New System.Drawing.Point(551, 249)
        Me.cmdUpdateController.Name = "cmdUpdateController"
        Me.cmdUpdateController.Size = New System.Drawing.Size(151, 27)
        Me.cmdUpdateController.TabIndex = 78
        Me.cmdUpdateController.Text = "Update Device"
        Me.cmdUpdateController.UseVisualStyleBackColor = False
        Me.cmdUpdateController.Visible = False
        '
        'txtElectronicSerialNumber
        '
        Me.txtElectronicSerialNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtElectronicSerialNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtElectronicSerialNumber.Location = New System.Drawing.Point(282, 90)
        Me.txtElectronicSerialNumber.Name = "txtElectronicSerialNumber"
        Me.txtElectronicSerialNumber.Size = New System.Drawing.Size(188, 23)
        Me.txtElectronicSerialNumber.TabIndex = 71
        '
        'lblSoftwareVersion
        '
        Me.lblSoftwareVersion.BackColor = System.Drawing.Color.LightGray
        Me.lblSoftwareVersion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSoftwareVersion.Enabled = False
        Me.lblSoftwareVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoftwareVersion.Location = New System.Drawing.Point(282, 28)
        Me.lblSoftwareVersion.Name = "lblSoftwareVersion"
        Me.lblSoftwareVersion.Size = New System.Drawing.Size(360, 24)
        Me.lblSoftwareVersion.TabIndex = 69
        Me.lblSoftwareVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(112, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(168, 17)
        Me.Label4.TabIndex = 72
        Me.Label4.Text = "Electronic Serial Number:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ViewToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(718, 24)
        Me.MenuStrip1.TabIndex = 79
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'txtAccuNetId
        '
        Me.txtAccuNetId.BackColor = System.Drawing.Color.LightGray
        Me.txtAccuNetId.Enabled = False
        Me.txtAccuNetId.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccuNetId.Location = New System.Drawing.Point(282, 119)
        Me.txtAccuNetId.Name = "txtAccuNetId"
        Me.txtAccuNetId.ReadOnly = True
        Me.txtAccuNetId.Size = New System.Drawing.Size(188, 23)
        Me.txtAccuNetId.TabIndex = 85
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(198, 122)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 17)
        Me.Label2.TabIndex = 86
        Me.Label2.Text = "AccuNet ID:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmTransmitterIdentification
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.OldLace
        Me.ClientSize = New System.Drawing.Size(718, 283)
        Me.Controls.Add(Me.txtAccuNetId)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtFlachWriteCounts)
        Me.Controls.Add(Me.lblDisplaySoftwareVersion)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtFlashWritesCount)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtModelNumber)
        Me.Controls.Add(Me.txtTagName)
        Me.Controls.Add(Me.txtMfgDate)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.cmdUpdateScreen)
        Me.Controls.Add(Me.cmdUpdateController)
        Me.Controls.Add(Me.txtElectronicSerialNumber)
        Me.Controls.Add(Me.lblSoftwareVersion)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTransmitterIdentification"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "GARVIDEX3000 Transmitter Identification"
        Me.cmsReadWrite.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtFlachWriteCounts As System.Windows.Forms.TextBox
    Friend WithEvents lblDisplaySoftwareVersion As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents UpdateController As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshScreen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsReadWrite As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolTipControllerIdentification As System.Windows.Forms.ToolTip
    Friend WithEvents txtFlashWritesCount As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtModelNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtTagName As System.Windows.Forms.TextBox
    Friend WithEvents txtMfgDate As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ControllerInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RefreshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdUpdateScreen As System.Windows.Forms.Button
    Friend WithEvents cmdUpdateController As System.Windows.Forms.Button
    Friend WithEvents txtElectronicSerialNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblSoftwareVersion As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents txtAccuNetId As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
