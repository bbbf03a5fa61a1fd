<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAVCUserInfo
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigurationSummaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewHelpInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnCreateOutputFile = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cbAVC6_DevTagString = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbAVC6_BTTagNumber = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbAVC6_macAddress = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cbAVC6_cavSetName1 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cbAVC6_cavSetName2 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cbAVC6_cavSetName3 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cbAVC6_cavSetName4 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cbAVC6_BACnetDeviceObjectName = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cbAVC6_BACnetDeviceObjectDescription = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cbAVC6_BACnetFHSetpointText = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cbAVC6_vlvId1 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cbAVC6_vlvId2 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cbAVC6_diCfg0LcdMessage = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cbAVC6_diCfg1LcdMessage = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(483, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintPageToolStripMenuItem, Me.ConfigurationSummaryToolStripMenuItem})
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'PrintPageToolStripMenuItem
        '
        Me.PrintPageToolStripMenuItem.Name = "PrintPageToolStripMenuItem"
        Me.PrintPageToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.PrintPageToolStripMenuItem.Text = "User Info"
        '
        'ConfigurationSummaryToolStripMenuItem
        '
        Me.ConfigurationSummaryToolStripMenuItem.Name = "ConfigurationSummaryToolStripMenuItem"
        Me.ConfigurationSummaryToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ConfigurationSummaryToolStripMenuItem.Text = "Configuration Summary"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.ViewHelpInformationToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ViewHelpInformationToolStripMenuItem
        '
        Me.ViewHelpInformationToolStripMenuItem.Name = "ViewHelpInformationToolStripMenuItem"
        Me.ViewHelpInformationToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.ViewHelpInformationToolStripMenuItem.Text = "View Help Information"
        '
        'btnCreateOutputFile
        '
        Me.btnCreateOutputFile.Location = New System.Drawing.Point(317, 424)
        Me.btnCreateOutputFile.Name = "btnCreateOutputFile"
        Me.btnCreateOutputFile.Size = New System.Drawing.Size(151, 40)
        Me.btnCreateOutputFile.TabIndex = 2
        Me.btnCreateOutputFile.Text = "Create Converted Config File"
        Me.btnCreateOutputFile.UseVisualStyleBackColor = True
        Me.btnCreateOutputFile.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Cornsilk
        Me.GroupBox1.Controls.Add(Me.cbAVC6_DevTagString)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cbAVC6_BTTagNumber)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cbAVC6_macAddress)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.cbAVC6_cavSetName1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.cbAVC6_cavSetName2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.cbAVC6_cavSetName3)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.cbAVC6_cavSetName4)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.cbAVC6_BACnetDeviceObjectName)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.cbAVC6_BACnetDeviceObjectDescription)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.cbAVC6_BACnetFHSetpointText)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.cbAVC6_vlvId1)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.cbAVC6_vlvId2)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.cbAVC6_diCfg0LcdMessage)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.cbAVC6_diCfg1LcdMessage)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(456, 391)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Identification Settings"
        '
        'cbAVC6_DevTagString
        '
        Me.cbAVC6_DevTagString.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cbAVC6_DevTagString.Enabled = False
        Me.cbAVC6_DevTagString.Location = New System.Drawing.Point(150, 19)
        Me.cbAVC6_DevTagString.Name = "cbAVC6_DevTagString"
        Me.cbAVC6_DevTagString.Size = New System.Drawing.Size(290, 21)
        Me.cbAVC6_DevTagString.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(6, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(138, 21)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Device Tag:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbAVC6_BTTagNumber
        '
        Me.cbAVC6_BTTagNumber.BackColor = System.Drawing.Color.Gold
        Me.cbAVC6_BTTagNumber.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cbAVC6_BTTagNumber.Enabled = False
        Me.cbAVC6_BTTagNumber.Location = New System.Drawing.Point(150, 45)
        Me.cbAVC6_BTTagNumber.Name = "cbAVC6_BTTagNumber"
        Me.cbAVC6_BTTagNumber.Size = New System.Drawing.Size(290, 21)
        Me.cbAVC6_BTTagNumber.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(6, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(138, 21)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "BT Tag Name:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbAVC6_macAddress
        '
        Me.cbAVC6_macAddress.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cbAVC6_macAddress.Enabled = False
        Me.cbAVC6_macAddress.Location = New System.Drawing.Point(150, 71)
        Me.cbAVC6_macAddress.Name = "cbAVC6_macAddress"
        Me.cbAVC6_macAddress.Size = New System.Drawing.Size(290, 21)
        Me.cbAVC6_macAddress.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(6, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(138, 21)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "MAC Address:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbAVC6_cavSetName1
        '
        Me.cbAVC6_cavSetName1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cbAVC6_cavSetName1.Enabled = False
        Me.cbAVC6_cavSetName1.Location = New System.Drawing.Point(150, 97)
        Me.cbAVC6_cavSetName1.Name = "cbAVC6_cavSetName1"
        Me.cbAVC6_cavSetName1.Size = New System.Drawing.Size(290, 21)
        Me.cbAVC6_cavSetName1.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(6, 97)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(138, 21)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "cavSetName=0:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbAVC6_cavSetName2
        '
        Me.cbAVC6_cavSetName2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cbAVC6_cavSetName2.Enabled = False
        Me.cbAVC6_cavSetName2.Location = New System.Drawing.Point(150, 123)
        Me.cbAVC6_cavSetName2.Name = "cbAVC6_cavSetName2"
        Me.cbAVC6_cavSetName2.Size = New System.Drawing.Size(290, 21)
        Me.cbAVC6_cavSetName2.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(6, 123)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(138, 21)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "cavSetName=1:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbAVC6_cavSetName3
        '
        Me.cbAVC6_cavSetName3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cbAVC6_cavSetName3.Enabled = False
        Me.cbAVC6_cavSetName3.Location = New System.Drawing.Point(150, 149)
        Me.cbAVC6_cavSetName3.Name = "cbAVC6_cavSetName3"
        Me.cbAVC6_cavSetName3.Size = New System.Drawing.Size(290, 21)
        Me.cbAVC6_cavSetName3.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(6, 149)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(138, 21)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "cavSetName=2:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbAVC6_cavSetName4
        '
        Me.cbAVC6_cavSetName4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cbAVC6_cavSetName4.Enabled = False
        Me.cbAVC6_cavSetName4.Location = New System.Drawing.Point(150, 175)
        Me.cbAVC6_cavSetName4.Name = "cbAVC6_cavSetName4"
        Me.cbAVC6_cavSetName4.Size = New System.Drawing.Size(290, 21)
        Me.cbAVC6_cavSetName4.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(6, 175)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(138, 21)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "cavSetName=3:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbAVC6_BACnetDeviceObjectName
        '
        Me.cbAVC6_BACnetDeviceObjectName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cbAVC6_BACnetDeviceObjectName.Enabled = False
        Me.cbAVC6_BACnetDeviceObjectName.Location = New System.Drawing.Point(150, 201)
        Me.cbAVC6_BACnetDeviceObjectName.Name = "cbAVC6_BACnetDeviceObjectName"
        Me.cbAVC6_BACnetDeviceObjectName.Size = New System.Drawing.Size(290, 21)
        Me.cbAVC6_BACnetDeviceObjectName.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(6, 201)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(138, 21)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Device Object Name:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbAVC6_BACnetDeviceObjectDescription
        '
        Me.cbAVC6_BACnetDeviceObjectDescription.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cbAVC6_BACnetDeviceObjectDescription.Enabled = False
        Me.cbAVC6_BACnetDeviceObjectDescription.Location = New System.Drawing.Point(150, 227)
        Me.cbAVC6_BACnetDeviceObjectDescription.Name = "cbAVC6_BACnetDeviceObjectDescription"
        Me.cbAVC6_BACnetDeviceObjectDescription.Size = New System.Drawing.Size(290, 21)
        Me.cbAVC6_BACnetDeviceObjectDescription.TabIndex = 8
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(6, 227)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(138, 21)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "Device Obj. Description:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbAVC6_BACnetFHSetpointText
        '
        Me.cbAVC6_BACnetFHSetpointText.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cbAVC6_BACnetFHSetpointText.Enabled = False
        Me.cbAVC6_BACnetFHSetpointText.Location = New System.Drawing.Point(150, 253)
        Me.cbAVC6_BACnetFHSetpointText.Name = "cbAVC6_BACnetFHSetpointText"
        Me.cbAVC6_BACnetFHSetpointText.Size = New System.Drawing.Size(290, 21)
        Me.cbAVC6_BACnetFHSetpointText.TabIndex = 9
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(6, 253)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(138, 21)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "FH Setpoint Text:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbAVC6_vlvId1
        '
        Me.cbAVC6_vlvId1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cbAVC6_vlvId1.Enabled = False
        Me.cbAVC6_vlvId1.Location = New System.Drawing.Point(150, 279)
        Me.cbAVC6_vlvId1.Name = "cbAVC6_vlvId1"
        Me.cbAVC6_vlvId1.Size = New System.Drawing.Size(290, 21)
        Me.cbAVC6_vlvId1.TabIndex = 10
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(6, 279)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(138, 21)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "Valve 1 ID:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbAVC6_vlvId2
        '
        Me.cbAVC6_vlvId2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cbAVC6_vlvId2.Enabled = False
        Me.cbAVC6_vlvId2.Location = New System.Drawing.Point(150, 305)
        Me.cbAVC6_vlvId2.Name = "cbAVC6_vlvId2"
        Me.cbAVC6_vlvId2.Size = New System.Drawing.Size(290, 21)
        Me.cbAVC6_vlvId2.TabIndex = 11
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(6, 305)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(138, 21)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "Valve 2 ID:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbAVC6_diCfg0LcdMessage
        '
        Me.cbAVC6_diCfg0LcdMessage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cbAVC6_diCfg0LcdMessage.Enabled = False
        Me.cbAVC6_diCfg0LcdMessage.Location = New System.Drawing.Point(150, 331)
        Me.cbAVC6_diCfg0LcdMessage.Name = "cbAVC6_diCfg0LcdMessage"
        Me.cbAVC6_diCfg0LcdMessage.Size = New System.Drawing.Size(290, 21)
        Me.cbAVC6_diCfg0LcdMessage.TabIndex = 12
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(6, 331)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(138, 21)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "DI-1 LCD Message:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbAVC6_diCfg1LcdMessage
        '
        Me.cbAVC6_diCfg1LcdMessage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cbAVC6_diCfg1LcdMessage.Enabled = False
        Me.cbAVC6_diCfg1LcdMessage.Location = New System.Drawing.Point(150, 357)
        Me.cbAVC6_diCfg1LcdMessage.Name = "cbAVC6_diCfg1LcdMessage"
        Me.cbAVC6_diCfg1LcdMessage.Size = New System.Drawing.Size(290, 21)
        Me.cbAVC6_diCfg1LcdMessage.TabIndex = 13
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(6, 357)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(138, 21)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "DI-2 LCD Message:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrintFileName = Nothing
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'frmAVCUserInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Cornsilk
        Me.ClientSize = New System.Drawing.Size(483, 472)
        Me.Controls.Add(Me.btnCreateOutputFile)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAVCUserInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AVC6000 Identification Settings"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigurationSummaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewHelpInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnCreateOutputFile As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cbAVC6_DevTagString As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbAVC6_BTTagNumber As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cbAVC6_macAddress As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cbAVC6_cavSetName1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cbAVC6_cavSetName2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cbAVC6_cavSetName3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cbAVC6_cavSetName4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cbAVC6_BACnetDeviceObjectName As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cbAVC6_BACnetDeviceObjectDescription As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cbAVC6_BACnetFHSetpointText As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cbAVC6_vlvId1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cbAVC6_vlvId2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cbAVC6_diCfg0LcdMessage As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cbAVC6_diCfg1LcdMessage As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
End Class
