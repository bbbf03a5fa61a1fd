<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAVCInfoViewer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAVCInfoViewer))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainMenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigurationSummaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConvertNewFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewHelpInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnCreateOutputFile = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tbAVC6_diCfg1LcdMessage = New System.Windows.Forms.TextBox()
        Me.Label1078 = New System.Windows.Forms.Label()
        Me.Label1079 = New System.Windows.Forms.Label()
        Me.tbAVC6_diCfg0LcdMessage = New System.Windows.Forms.TextBox()
        Me.Label1077 = New System.Windows.Forms.Label()
        Me.Label1080 = New System.Windows.Forms.Label()
        Me.Label1491 = New System.Windows.Forms.Label()
        Me.Label1501 = New System.Windows.Forms.Label()
        Me.tbAVC6_vlvId2 = New System.Windows.Forms.TextBox()
        Me.Label1479 = New System.Windows.Forms.Label()
        Me.Label1480 = New System.Windows.Forms.Label()
        Me.tbAVC6_vlvId1 = New System.Windows.Forms.TextBox()
        Me.Label1564 = New System.Windows.Forms.Label()
        Me.tbAVC6_BACnetFHSetpointText = New System.Windows.Forms.TextBox()
        Me.Label1573 = New System.Windows.Forms.Label()
        Me.tbAVC6_BACnetDeviceObjectDescription = New System.Windows.Forms.TextBox()
        Me.Label1566 = New System.Windows.Forms.Label()
        Me.Label1575 = New System.Windows.Forms.Label()
        Me.tbAVC6_BACnetDeviceObjectName = New System.Windows.Forms.TextBox()
        Me.Label1567 = New System.Windows.Forms.Label()
        Me.Label1576 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.tbAVC6_cavSetName4 = New System.Windows.Forms.TextBox()
        Me.tbAVC6_cavSetName3 = New System.Windows.Forms.TextBox()
        Me.tbAVC6_cavSetName2 = New System.Windows.Forms.TextBox()
        Me.tbAVC6_cavSetName1 = New System.Windows.Forms.TextBox()
        Me.Label820 = New System.Windows.Forms.Label()
        Me.Label821 = New System.Windows.Forms.Label()
        Me.Label822 = New System.Windows.Forms.Label()
        Me.Label823 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.tbAVC6_macAddress = New System.Windows.Forms.TextBox()
        Me.Label825 = New System.Windows.Forms.Label()
        Me.tbAVC6_BTTagNumber = New System.Windows.Forms.TextBox()
        Me.Label826 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.tbAVC6_DevTagString = New System.Windows.Forms.TextBox()
        Me.Label819 = New System.Windows.Forms.Label()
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
        Me.MenuStrip1.TabIndex = 36
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MainMenuToolStripMenuItem, Me.PrintToolStripMenuItem, Me.ConvertNewFileToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'MainMenuToolStripMenuItem
        '
        Me.MainMenuToolStripMenuItem.Name = "MainMenuToolStripMenuItem"
        Me.MainMenuToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.MainMenuToolStripMenuItem.Text = "Main Menu"
        Me.MainMenuToolStripMenuItem.Visible = False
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
        Me.PrintPageToolStripMenuItem.Text = "Page"
        '
        'ConfigurationSummaryToolStripMenuItem
        '
        Me.ConfigurationSummaryToolStripMenuItem.Name = "ConfigurationSummaryToolStripMenuItem"
        Me.ConfigurationSummaryToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ConfigurationSummaryToolStripMenuItem.Text = "Configuration Summary"
        '
        'ConvertNewFileToolStripMenuItem
        '
        Me.ConvertNewFileToolStripMenuItem.Name = "ConvertNewFileToolStripMenuItem"
        Me.ConvertNewFileToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.ConvertNewFileToolStripMenuItem.Text = "View New File"
        Me.ConvertNewFileToolStripMenuItem.Visible = False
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
        Me.btnCreateOutputFile.Location = New System.Drawing.Point(317, 434)
        Me.btnCreateOutputFile.Name = "btnCreateOutputFile"
        Me.btnCreateOutputFile.Size = New System.Drawing.Size(151, 40)
        Me.btnCreateOutputFile.TabIndex = 38
        Me.btnCreateOutputFile.Text = "Create Converted Config File"
        Me.btnCreateOutputFile.UseVisualStyleBackColor = True
        Me.btnCreateOutputFile.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Cornsilk
        Me.GroupBox1.Controls.Add(Me.tbAVC6_diCfg1LcdMessage)
        Me.GroupBox1.Controls.Add(Me.Label1078)
        Me.GroupBox1.Controls.Add(Me.Label1079)
        Me.GroupBox1.Controls.Add(Me.tbAVC6_diCfg0LcdMessage)
        Me.GroupBox1.Controls.Add(Me.Label1077)
        Me.GroupBox1.Controls.Add(Me.Label1080)
        Me.GroupBox1.Controls.Add(Me.Label1491)
        Me.GroupBox1.Controls.Add(Me.Label1501)
        Me.GroupBox1.Controls.Add(Me.tbAVC6_vlvId2)
        Me.GroupBox1.Controls.Add(Me.Label1479)
        Me.GroupBox1.Controls.Add(Me.Label1480)
        Me.GroupBox1.Controls.Add(Me.tbAVC6_vlvId1)
        Me.GroupBox1.Controls.Add(Me.Label1564)
        Me.GroupBox1.Controls.Add(Me.tbAVC6_BACnetFHSetpointText)
        Me.GroupBox1.Controls.Add(Me.Label1573)
        Me.GroupBox1.Controls.Add(Me.tbAVC6_BACnetDeviceObjectDescription)
        Me.GroupBox1.Controls.Add(Me.Label1566)
        Me.GroupBox1.Controls.Add(Me.Label1575)
        Me.GroupBox1.Controls.Add(Me.tbAVC6_BACnetDeviceObjectName)
        Me.GroupBox1.Controls.Add(Me.Label1567)
        Me.GroupBox1.Controls.Add(Me.Label1576)
        Me.GroupBox1.Controls.Add(Me.Label62)
        Me.GroupBox1.Controls.Add(Me.Label63)
        Me.GroupBox1.Controls.Add(Me.Label65)
        Me.GroupBox1.Controls.Add(Me.Label66)
        Me.GroupBox1.Controls.Add(Me.tbAVC6_cavSetName4)
        Me.GroupBox1.Controls.Add(Me.tbAVC6_cavSetName3)
        Me.GroupBox1.Controls.Add(Me.tbAVC6_cavSetName2)
        Me.GroupBox1.Controls.Add(Me.tbAVC6_cavSetName1)
        Me.GroupBox1.Controls.Add(Me.Label820)
        Me.GroupBox1.Controls.Add(Me.Label821)
        Me.GroupBox1.Controls.Add(Me.Label822)
        Me.GroupBox1.Controls.Add(Me.Label823)
        Me.GroupBox1.Controls.Add(Me.Label68)
        Me.GroupBox1.Controls.Add(Me.tbAVC6_macAddress)
        Me.GroupBox1.Controls.Add(Me.Label825)
        Me.GroupBox1.Controls.Add(Me.tbAVC6_BTTagNumber)
        Me.GroupBox1.Controls.Add(Me.Label826)
        Me.GroupBox1.Controls.Add(Me.Label72)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Controls.Add(Me.tbAVC6_DevTagString)
        Me.GroupBox1.Controls.Add(Me.Label819)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(456, 401)
        Me.GroupBox1.TabIndex = 37
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Identification Settings"
        '
        'tbAVC6_diCfg1LcdMessage
        '
        Me.tbAVC6_diCfg1LcdMessage.Enabled = False
        Me.tbAVC6_diCfg1LcdMessage.Location = New System.Drawing.Point(134, 357)
        Me.tbAVC6_diCfg1LcdMessage.Name = "tbAVC6_diCfg1LcdMessage"
        Me.tbAVC6_diCfg1LcdMessage.Size = New System.Drawing.Size(138, 20)
        Me.tbAVC6_diCfg1LcdMessage.TabIndex = 94
        Me.tbAVC6_diCfg1LcdMessage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1078
        '
        Me.Label1078.AutoSize = True
        Me.Label1078.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1078.Location = New System.Drawing.Point(278, 360)
        Me.Label1078.Name = "Label1078"
        Me.Label1078.Size = New System.Drawing.Size(169, 13)
        Me.Label1078.TabIndex = 93
        Me.Label1078.Text = "(Message to be displayed on LCD)"
        '
        'Label1079
        '
        Me.Label1079.AutoSize = True
        Me.Label1079.Location = New System.Drawing.Point(29, 360)
        Me.Label1079.Name = "Label1079"
        Me.Label1079.Size = New System.Drawing.Size(100, 13)
        Me.Label1079.TabIndex = 92
        Me.Label1079.Text = "DI-2 LCD Message:"
        '
        'tbAVC6_diCfg0LcdMessage
        '
        Me.tbAVC6_diCfg0LcdMessage.Enabled = False
        Me.tbAVC6_diCfg0LcdMessage.Location = New System.Drawing.Point(134, 331)
        Me.tbAVC6_diCfg0LcdMessage.Name = "tbAVC6_diCfg0LcdMessage"
        Me.tbAVC6_diCfg0LcdMessage.Size = New System.Drawing.Size(138, 20)
        Me.tbAVC6_diCfg0LcdMessage.TabIndex = 91
        Me.tbAVC6_diCfg0LcdMessage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1077
        '
        Me.Label1077.AutoSize = True
        Me.Label1077.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1077.Location = New System.Drawing.Point(278, 334)
        Me.Label1077.Name = "Label1077"
        Me.Label1077.Size = New System.Drawing.Size(169, 13)
        Me.Label1077.TabIndex = 90
        Me.Label1077.Text = "(Message to be displayed on LCD)"
        '
        'Label1080
        '
        Me.Label1080.AutoSize = True
        Me.Label1080.Location = New System.Drawing.Point(29, 334)
        Me.Label1080.Name = "Label1080"
        Me.Label1080.Size = New System.Drawing.Size(100, 13)
        Me.Label1080.TabIndex = 89
        Me.Label1080.Text = "DI-1 LCD Message:"
        '
        'Label1491
        '
        Me.Label1491.AutoSize = True
        Me.Label1491.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1491.Location = New System.Drawing.Point(278, 308)
        Me.Label1491.Name = "Label1491"
        Me.Label1491.Size = New System.Drawing.Size(63, 13)
        Me.Label1491.TabIndex = 88
        Me.Label1491.Text = "(Valve 2 ID)"
        '
        'Label1501
        '
        Me.Label1501.AutoSize = True
        Me.Label1501.Location = New System.Drawing.Point(69, 308)
        Me.Label1501.Name = "Label1501"
        Me.Label1501.Size = New System.Drawing.Size(60, 13)
        Me.Label1501.TabIndex = 87
        Me.Label1501.Text = "Valve 2 ID:"
        '
        'tbAVC6_vlvId2
        '
        Me.tbAVC6_vlvId2.Enabled = False
        Me.tbAVC6_vlvId2.Location = New System.Drawing.Point(134, 305)
        Me.tbAVC6_vlvId2.Name = "tbAVC6_vlvId2"
        Me.tbAVC6_vlvId2.Size = New System.Drawing.Size(138, 20)
        Me.tbAVC6_vlvId2.TabIndex = 86
        Me.tbAVC6_vlvId2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1479
        '
        Me.Label1479.AutoSize = True
        Me.Label1479.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1479.Location = New System.Drawing.Point(278, 282)
        Me.Label1479.Name = "Label1479"
        Me.Label1479.Size = New System.Drawing.Size(63, 13)
        Me.Label1479.TabIndex = 85
        Me.Label1479.Text = "(Valve 1 ID)"
        '
        'Label1480
        '
        Me.Label1480.AutoSize = True
        Me.Label1480.Location = New System.Drawing.Point(69, 282)
        Me.Label1480.Name = "Label1480"
        Me.Label1480.Size = New System.Drawing.Size(60, 13)
        Me.Label1480.TabIndex = 84
        Me.Label1480.Text = "Valve 1 ID:"
        '
        'tbAVC6_vlvId1
        '
        Me.tbAVC6_vlvId1.Enabled = False
        Me.tbAVC6_vlvId1.Location = New System.Drawing.Point(134, 279)
        Me.tbAVC6_vlvId1.Name = "tbAVC6_vlvId1"
        Me.tbAVC6_vlvId1.Size = New System.Drawing.Size(138, 20)
        Me.tbAVC6_vlvId1.TabIndex = 83
        Me.tbAVC6_vlvId1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1564
        '
        Me.Label1564.AutoSize = True
        Me.Label1564.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1564.Location = New System.Drawing.Point(278, 256)
        Me.Label1564.Name = "Label1564"
        Me.Label1564.Size = New System.Drawing.Size(126, 13)
        Me.Label1564.TabIndex = 82
        Me.Label1564.Text = "(Fume hood setpoint text)"
        '
        'tbAVC6_BACnetFHSetpointText
        '
        Me.tbAVC6_BACnetFHSetpointText.Enabled = False
        Me.tbAVC6_BACnetFHSetpointText.Location = New System.Drawing.Point(134, 253)
        Me.tbAVC6_BACnetFHSetpointText.Name = "tbAVC6_BACnetFHSetpointText"
        Me.tbAVC6_BACnetFHSetpointText.Size = New System.Drawing.Size(138, 20)
        Me.tbAVC6_BACnetFHSetpointText.TabIndex = 81
        Me.tbAVC6_BACnetFHSetpointText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1573
        '
        Me.Label1573.AutoSize = True
        Me.Label1573.Location = New System.Drawing.Point(39, 256)
        Me.Label1573.Name = "Label1573"
        Me.Label1573.Size = New System.Drawing.Size(90, 13)
        Me.Label1573.TabIndex = 80
        Me.Label1573.Text = "FH Setpoint Text:"
        '
        'tbAVC6_BACnetDeviceObjectDescription
        '
        Me.tbAVC6_BACnetDeviceObjectDescription.Enabled = False
        Me.tbAVC6_BACnetDeviceObjectDescription.Location = New System.Drawing.Point(134, 227)
        Me.tbAVC6_BACnetDeviceObjectDescription.Name = "tbAVC6_BACnetDeviceObjectDescription"
        Me.tbAVC6_BACnetDeviceObjectDescription.Size = New System.Drawing.Size(138, 20)
        Me.tbAVC6_BACnetDeviceObjectDescription.TabIndex = 79
        Me.tbAVC6_BACnetDeviceObjectDescription.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1566
        '
        Me.Label1566.AutoSize = True
        Me.Label1566.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1566.Location = New System.Drawing.Point(278, 230)
        Me.Label1566.Name = "Label1566"
        Me.Label1566.Size = New System.Drawing.Size(142, 13)
        Me.Label1566.TabIndex = 78
        Me.Label1566.Text = "(BACnet Device Description)"
        '
        'Label1575
        '
        Me.Label1575.AutoSize = True
        Me.Label1575.Location = New System.Drawing.Point(6, 230)
        Me.Label1575.Name = "Label1575"
        Me.Label1575.Size = New System.Drawing.Size(122, 13)
        Me.Label1575.TabIndex = 77
        Me.Label1575.Text = "Device Obj. Description:"
        '
        'tbAVC6_BACnetDeviceObjectName
        '
        Me.tbAVC6_BACnetDeviceObjectName.Enabled = False
        Me.tbAVC6_BACnetDeviceObjectName.Location = New System.Drawing.Point(134, 201)
        Me.tbAVC6_BACnetDeviceObjectName.Name = "tbAVC6_BACnetDeviceObjectName"
        Me.tbAVC6_BACnetDeviceObjectName.Size = New System.Drawing.Size(138, 20)
        Me.tbAVC6_BACnetDeviceObjectName.TabIndex = 76
        Me.tbAVC6_BACnetDeviceObjectName.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1567
        '
        Me.Label1567.AutoSize = True
        Me.Label1567.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1567.Location = New System.Drawing.Point(278, 204)
        Me.Label1567.Name = "Label1567"
        Me.Label1567.Size = New System.Drawing.Size(115, 13)
        Me.Label1567.TabIndex = 75
        Me.Label1567.Text = "(BACnet Device name)"
        '
        'Label1576
        '
        Me.Label1576.AutoSize = True
        Me.Label1576.Location = New System.Drawing.Point(20, 204)
        Me.Label1576.Name = "Label1576"
        Me.Label1576.Size = New System.Drawing.Size(109, 13)
        Me.Label1576.TabIndex = 74
        Me.Label1576.Text = "Device Object Name:"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(278, 178)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(167, 13)
        Me.Label62.TabIndex = 73
        Me.Label62.Text = "(Constant Airflow Volume 3 Name)"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(278, 152)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(167, 13)
        Me.Label63.TabIndex = 72
        Me.Label63.Text = "(Constant Airflow Volume 2 Name)"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(278, 126)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(167, 13)
        Me.Label65.TabIndex = 71
        Me.Label65.Text = "(Constant Airflow Volume 1 Name)"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(277, 100)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(167, 13)
        Me.Label66.TabIndex = 70
        Me.Label66.Text = "(Constant Airflow Volume 0 Name)"
        '
        'tbAVC6_cavSetName4
        '
        Me.tbAVC6_cavSetName4.Enabled = False
        Me.tbAVC6_cavSetName4.Location = New System.Drawing.Point(134, 175)
        Me.tbAVC6_cavSetName4.Name = "tbAVC6_cavSetName4"
        Me.tbAVC6_cavSetName4.Size = New System.Drawing.Size(138, 20)
        Me.tbAVC6_cavSetName4.TabIndex = 69
        Me.tbAVC6_cavSetName4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_cavSetName3
        '
        Me.tbAVC6_cavSetName3.Enabled = False
        Me.tbAVC6_cavSetName3.Location = New System.Drawing.Point(134, 149)
        Me.tbAVC6_cavSetName3.Name = "tbAVC6_cavSetName3"
        Me.tbAVC6_cavSetName3.Size = New System.Drawing.Size(138, 20)
        Me.tbAVC6_cavSetName3.TabIndex = 68
        Me.tbAVC6_cavSetName3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_cavSetName2
        '
        Me.tbAVC6_cavSetName2.Enabled = False
        Me.tbAVC6_cavSetName2.Location = New System.Drawing.Point(134, 123)
        Me.tbAVC6_cavSetName2.Name = "tbAVC6_cavSetName2"
        Me.tbAVC6_cavSetName2.Size = New System.Drawing.Size(138, 20)
        Me.tbAVC6_cavSetName2.TabIndex = 67
        Me.tbAVC6_cavSetName2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_cavSetName1
        '
        Me.tbAVC6_cavSetName1.Enabled = False
        Me.tbAVC6_cavSetName1.Location = New System.Drawing.Point(134, 97)
        Me.tbAVC6_cavSetName1.Name = "tbAVC6_cavSetName1"
        Me.tbAVC6_cavSetName1.Size = New System.Drawing.Size(138, 20)
        Me.tbAVC6_cavSetName1.TabIndex = 66
        Me.tbAVC6_cavSetName1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label820
        '
        Me.Label820.AutoSize = True
        Me.Label820.Location = New System.Drawing.Point(45, 178)
        Me.Label820.Name = "Label820"
        Me.Label820.Size = New System.Drawing.Size(84, 13)
        Me.Label820.TabIndex = 65
        Me.Label820.Text = "cavSetName=3:"
        '
        'Label821
        '
        Me.Label821.AutoSize = True
        Me.Label821.Location = New System.Drawing.Point(45, 152)
        Me.Label821.Name = "Label821"
        Me.Label821.Size = New System.Drawing.Size(84, 13)
        Me.Label821.TabIndex = 64
        Me.Label821.Text = "cavSetName=2:"
        '
        'Label822
        '
        Me.Label822.AutoSize = True
        Me.Label822.Location = New System.Drawing.Point(45, 126)
        Me.Label822.Name = "Label822"
        Me.Label822.Size = New System.Drawing.Size(84, 13)
        Me.Label822.TabIndex = 63
        Me.Label822.Text = "cavSetName=1:"
        '
        'Label823
        '
        Me.Label823.AutoSize = True
        Me.Label823.Location = New System.Drawing.Point(45, 100)
        Me.Label823.Name = "Label823"
        Me.Label823.Size = New System.Drawing.Size(84, 13)
        Me.Label823.TabIndex = 62
        Me.Label823.Text = "cavSetName=0:"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(277, 74)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(113, 13)
        Me.Label68.TabIndex = 61
        Me.Label68.Text = "(MAC Address [1-127])"
        '
        'tbAVC6_macAddress
        '
        Me.tbAVC6_macAddress.Enabled = False
        Me.tbAVC6_macAddress.Location = New System.Drawing.Point(134, 71)
        Me.tbAVC6_macAddress.Name = "tbAVC6_macAddress"
        Me.tbAVC6_macAddress.Size = New System.Drawing.Size(138, 20)
        Me.tbAVC6_macAddress.TabIndex = 60
        Me.tbAVC6_macAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label825
        '
        Me.Label825.AutoSize = True
        Me.Label825.Location = New System.Drawing.Point(55, 74)
        Me.Label825.Name = "Label825"
        Me.Label825.Size = New System.Drawing.Size(74, 13)
        Me.Label825.TabIndex = 59
        Me.Label825.Text = "MAC Address:"
        '
        'tbAVC6_BTTagNumber
        '
        Me.tbAVC6_BTTagNumber.BackColor = System.Drawing.SystemColors.Window
        Me.tbAVC6_BTTagNumber.Enabled = False
        Me.tbAVC6_BTTagNumber.Location = New System.Drawing.Point(134, 45)
        Me.tbAVC6_BTTagNumber.Name = "tbAVC6_BTTagNumber"
        Me.tbAVC6_BTTagNumber.Size = New System.Drawing.Size(138, 20)
        Me.tbAVC6_BTTagNumber.TabIndex = 57
        Me.tbAVC6_BTTagNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label826
        '
        Me.Label826.AutoSize = True
        Me.Label826.Location = New System.Drawing.Point(52, 48)
        Me.Label826.Name = "Label826"
        Me.Label826.Size = New System.Drawing.Size(77, 13)
        Me.Label826.TabIndex = 56
        Me.Label826.Text = "BT Tag Name:"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(278, 48)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(80, 13)
        Me.Label72.TabIndex = 58
        Me.Label72.Text = "(BT Tag Name)"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(278, 22)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(120, 13)
        Me.Label48.TabIndex = 55
        Me.Label48.Text = "(User Configured Name)"
        '
        'tbAVC6_DevTagString
        '
        Me.tbAVC6_DevTagString.Enabled = False
        Me.tbAVC6_DevTagString.Location = New System.Drawing.Point(134, 19)
        Me.tbAVC6_DevTagString.Name = "tbAVC6_DevTagString"
        Me.tbAVC6_DevTagString.Size = New System.Drawing.Size(138, 20)
        Me.tbAVC6_DevTagString.TabIndex = 54
        Me.tbAVC6_DevTagString.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label819
        '
        Me.Label819.AutoSize = True
        Me.Label819.Location = New System.Drawing.Point(63, 22)
        Me.Label819.Name = "Label819"
        Me.Label819.Size = New System.Drawing.Size(66, 13)
        Me.Label819.TabIndex = 53
        Me.Label819.Text = "Device Tag:"
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'frmAVCInfoViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Cornsilk
        Me.ClientSize = New System.Drawing.Size(483, 482)
        Me.Controls.Add(Me.btnCreateOutputFile)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAVCInfoViewer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AVC Config Viewer"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainMenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConvertNewFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnCreateOutputFile As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tbAVC6_diCfg1LcdMessage As System.Windows.Forms.TextBox
    Friend WithEvents Label1078 As System.Windows.Forms.Label
    Friend WithEvents Label1079 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_diCfg0LcdMessage As System.Windows.Forms.TextBox
    Friend WithEvents Label1077 As System.Windows.Forms.Label
    Friend WithEvents Label1080 As System.Windows.Forms.Label
    Friend WithEvents Label1491 As System.Windows.Forms.Label
    Friend WithEvents Label1501 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_vlvId2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1479 As System.Windows.Forms.Label
    Friend WithEvents Label1480 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_vlvId1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1564 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_BACnetFHSetpointText As System.Windows.Forms.TextBox
    Friend WithEvents Label1573 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_BACnetDeviceObjectDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label1566 As System.Windows.Forms.Label
    Friend WithEvents Label1575 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_BACnetDeviceObjectName As System.Windows.Forms.TextBox
    Friend WithEvents Label1567 As System.Windows.Forms.Label
    Friend WithEvents Label1576 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_cavSetName4 As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_cavSetName3 As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_cavSetName2 As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_cavSetName1 As System.Windows.Forms.TextBox
    Friend WithEvents Label820 As System.Windows.Forms.Label
    Friend WithEvents Label821 As System.Windows.Forms.Label
    Friend WithEvents Label822 As System.Windows.Forms.Label
    Friend WithEvents Label823 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_macAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label825 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_BTTagNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label826 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_DevTagString As System.Windows.Forms.TextBox
    Friend WithEvents Label819 As System.Windows.Forms.Label
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigurationSummaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewHelpInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
