Partial Class frmAVC_ConfigFormPg2_8x11
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAVC_ConfigFormPg2_8x11))
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PageSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblMaxInputRail4 = New System.Windows.Forms.Label()
        Me.lblMinInputRail4 = New System.Windows.Forms.Label()
        Me.lblHighCalPoint2_2_4 = New System.Windows.Forms.Label()
        Me.lblHighCalPoint2_1_4 = New System.Windows.Forms.Label()
        Me.lblLowCalPoint1_2_4 = New System.Windows.Forms.Label()
        Me.lblLowCalPoint1_1_4 = New System.Windows.Forms.Label()
        Me.lblInputScaledMax4 = New System.Windows.Forms.Label()
        Me.lblInputMax4 = New System.Windows.Forms.Label()
        Me.lblInputScaledMin4 = New System.Windows.Forms.Label()
        Me.lblInputMin4 = New System.Windows.Forms.Label()
        Me.lblInputType4 = New System.Windows.Forms.Label()
        Me.lblConnectorHwdInputMax4 = New System.Windows.Forms.Label()
        Me.lblADCHwdPinMax4 = New System.Windows.Forms.Label()
        Me.lblConnectorHwdInputMin4 = New System.Windows.Forms.Label()
        Me.lblADCHwdPinMin4 = New System.Windows.Forms.Label()
        Me.lblInputVrefVolts4 = New System.Windows.Forms.Label()
        Me.lblInputFullScale4 = New System.Windows.Forms.Label()
        Me.lblMaxInputRail3 = New System.Windows.Forms.Label()
        Me.lblMinInputRail3 = New System.Windows.Forms.Label()
        Me.lblHighCalPoint2_2_3 = New System.Windows.Forms.Label()
        Me.lblHighCalPoint2_1_3 = New System.Windows.Forms.Label()
        Me.lblLowCalPoint1_2_3 = New System.Windows.Forms.Label()
        Me.lblLowCalPoint1_1_3 = New System.Windows.Forms.Label()
        Me.lblInputScaledMax3 = New System.Windows.Forms.Label()
        Me.lblInputMax3 = New System.Windows.Forms.Label()
        Me.lblInputScaledMin3 = New System.Windows.Forms.Label()
        Me.lblInputMin3 = New System.Windows.Forms.Label()
        Me.lblInputType3 = New System.Windows.Forms.Label()
        Me.lblConnectorHwdInputMax3 = New System.Windows.Forms.Label()
        Me.lblADCHwdPinMax3 = New System.Windows.Forms.Label()
        Me.lblConnectorHwdInputMin3 = New System.Windows.Forms.Label()
        Me.lblADCHwdPinMin3 = New System.Windows.Forms.Label()
        Me.lblInputVrefVolts3 = New System.Windows.Forms.Label()
        Me.lblInputFullScale3 = New System.Windows.Forms.Label()
        Me.lblMaxInputRail2 = New System.Windows.Forms.Label()
        Me.lblMinInputRail2 = New System.Windows.Forms.Label()
        Me.lblHighCalPoint2_2_2 = New System.Windows.Forms.Label()
        Me.lblHighCalPoint2_1_2 = New System.Windows.Forms.Label()
        Me.lblLowCalPoint1_2_2 = New System.Windows.Forms.Label()
        Me.lblLowCalPoint1_1_2 = New System.Windows.Forms.Label()
        Me.lblInputScaledMax2 = New System.Windows.Forms.Label()
        Me.lblInputMax2 = New System.Windows.Forms.Label()
        Me.lblInputScaledMin2 = New System.Windows.Forms.Label()
        Me.lblInputMin2 = New System.Windows.Forms.Label()
        Me.lblInputType2 = New System.Windows.Forms.Label()
        Me.lblConnectorHwdInputMax2 = New System.Windows.Forms.Label()
        Me.lblADCHwdPinMax2 = New System.Windows.Forms.Label()
        Me.lblConnectorHwdInputMin2 = New System.Windows.Forms.Label()
        Me.lblADCHwdPinMin2 = New System.Windows.Forms.Label()
        Me.lblInputVrefVolts2 = New System.Windows.Forms.Label()
        Me.lblInputFullScale2 = New System.Windows.Forms.Label()
        Me.lblMaxInputRail1 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lblMinInputRail1 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.lblHighCalPoint2_2_1 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.lblHighCalPoint2_1_1 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.lblLowCalPoint1_2_1 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.lblLowCalPoint1_1_1 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblInputScaledMax1 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblInputMax1 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lblInputScaledMin1 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblInputMin1 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lblInputType1 = New System.Windows.Forms.Label()
        Me.label250 = New System.Windows.Forms.Label()
        Me.lblConnectorHwdInputMax1 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblADCHwdPinMax1 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblConnectorHwdInputMin1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblADCHwdPinMin1 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblInputVrefVolts1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblInputFullScale1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.lblPrintDate = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblMaxOutputClamp3 = New System.Windows.Forms.Label()
        Me.lblMinOutputClamp3 = New System.Windows.Forms.Label()
        Me.lblCalPoint2_2_3 = New System.Windows.Forms.Label()
        Me.lblCalPoint2_1_3 = New System.Windows.Forms.Label()
        Me.lblCalPoint1_2_3 = New System.Windows.Forms.Label()
        Me.lblCalPoint1_1_3 = New System.Windows.Forms.Label()
        Me.lblFaceVelocityFilter3 = New System.Windows.Forms.Label()
        Me.lblAirflowVolumeFilter3 = New System.Windows.Forms.Label()
        Me.lblFsOutput3 = New System.Windows.Forms.Label()
        Me.lblSignalType3 = New System.Windows.Forms.Label()
        Me.lblSignalSource3 = New System.Windows.Forms.Label()
        Me.lblMaxOutputClamp2 = New System.Windows.Forms.Label()
        Me.lblMinOutputClamp2 = New System.Windows.Forms.Label()
        Me.lblCalPoint2_2_2 = New System.Windows.Forms.Label()
        Me.lblCalPoint2_1_2 = New System.Windows.Forms.Label()
        Me.lblCalPoint1_2_2 = New System.Windows.Forms.Label()
        Me.lblCalPoint1_1_2 = New System.Windows.Forms.Label()
        Me.lblFaceVelocityFilter2 = New System.Windows.Forms.Label()
        Me.lblAirflowVolumeFilter2 = New System.Windows.Forms.Label()
        Me.lblFsOutput2 = New System.Windows.Forms.Label()
        Me.lblSignalType2 = New System.Windows.Forms.Label()
        Me.lblSignalSource2 = New System.Windows.Forms.Label()
        Me.lblMaxOutputClamp1 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.lblMinOutputClamp1 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.lblCalPoint2_2_1 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.lblCalPoint2_1_1 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.lblCalPoint1_2_1 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.lblCalPoint1_1_1 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.lblFaceVelocityFilter1 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.lblAirflowVolumeFilter1 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.lblFsOutput1 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.lblSignalType1 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.lblSignalSource1 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.lblCloseValveWhenSPCFM = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.lblControlValueI = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.lblControlValueP = New System.Windows.Forms.Label()
        Me.lblDTuneLowDPp = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.lblPercentControlOutputMax = New System.Windows.Forms.Label()
        Me.lblDTuneHighDPp = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.lblDtuneFilterI = New System.Windows.Forms.Label()
        Me.lblPercentControlOutputMin = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.lblDtuneFilterP = New System.Windows.Forms.Label()
        Me.lblPercentDeadband = New System.Windows.Forms.Label()
        Me.lblDTuneLowKp = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.lblSetpointOffset = New System.Windows.Forms.Label()
        Me.lblDTuneHighKp = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.lblPIDControlAction = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.lblDTuneLowKi = New System.Windows.Forms.Label()
        Me.lblDTuneLowDPi = New System.Windows.Forms.Label()
        Me.lblDTuneHighDPi = New System.Windows.Forms.Label()
        Me.lblDTuneHighKi = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblFaceVelocityFilterFiFo = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.lblAirflowVolumeFilterFiFo = New System.Windows.Forms.Label()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.lblFaceVelocityFilterNorverix = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.lblAirflowVolumeFilterNorverix = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.lblHoodSashType = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.lblAirfoilSlotHeight = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblBypassSlotHeight = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lblMaxVertSashWidth = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblMaxVertSashHeight = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblMaxHorzSashWidth = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblMaxHorzSashHeight = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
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
        Me.PrintDialog1.AllowPrintToFile = False
        Me.PrintDialog1.UseEXDialog = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(827, 24)
        Me.MenuStrip1.TabIndex = 100
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseToolStripMenuItem, Me.ToolStripSeparator1, Me.PageSetupToolStripMenuItem, Me.PrintPreviewToolStripMenuItem, Me.PrintToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.CloseToolStripMenuItem.Text = "Exit"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(140, 6)
        '
        'PageSetupToolStripMenuItem
        '
        Me.PageSetupToolStripMenuItem.Name = "PageSetupToolStripMenuItem"
        Me.PageSetupToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.PageSetupToolStripMenuItem.Text = "Page Setup"
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.Enabled = False
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.PrintPreviewToolStripMenuItem.Text = "Print Preview"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.PrintToolStripMenuItem.Text = "Print..."
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.lblMaxInputRail4)
        Me.Panel2.Controls.Add(Me.lblMinInputRail4)
        Me.Panel2.Controls.Add(Me.lblHighCalPoint2_2_4)
        Me.Panel2.Controls.Add(Me.lblHighCalPoint2_1_4)
        Me.Panel2.Controls.Add(Me.lblLowCalPoint1_2_4)
        Me.Panel2.Controls.Add(Me.lblLowCalPoint1_1_4)
        Me.Panel2.Controls.Add(Me.lblInputScaledMax4)
        Me.Panel2.Controls.Add(Me.lblInputMax4)
        Me.Panel2.Controls.Add(Me.lblInputScaledMin4)
        Me.Panel2.Controls.Add(Me.lblInputMin4)
        Me.Panel2.Controls.Add(Me.lblInputType4)
        Me.Panel2.Controls.Add(Me.lblConnectorHwdInputMax4)
        Me.Panel2.Controls.Add(Me.lblADCHwdPinMax4)
        Me.Panel2.Controls.Add(Me.lblConnectorHwdInputMin4)
        Me.Panel2.Controls.Add(Me.lblADCHwdPinMin4)
        Me.Panel2.Controls.Add(Me.lblInputVrefVolts4)
        Me.Panel2.Controls.Add(Me.lblInputFullScale4)
        Me.Panel2.Controls.Add(Me.lblMaxInputRail3)
        Me.Panel2.Controls.Add(Me.lblMinInputRail3)
        Me.Panel2.Controls.Add(Me.lblHighCalPoint2_2_3)
        Me.Panel2.Controls.Add(Me.lblHighCalPoint2_1_3)
        Me.Panel2.Controls.Add(Me.lblLowCalPoint1_2_3)
        Me.Panel2.Controls.Add(Me.lblLowCalPoint1_1_3)
        Me.Panel2.Controls.Add(Me.lblInputScaledMax3)
        Me.Panel2.Controls.Add(Me.lblInputMax3)
        Me.Panel2.Controls.Add(Me.lblInputScaledMin3)
        Me.Panel2.Controls.Add(Me.lblInputMin3)
        Me.Panel2.Controls.Add(Me.lblInputType3)
        Me.Panel2.Controls.Add(Me.lblConnectorHwdInputMax3)
        Me.Panel2.Controls.Add(Me.lblADCHwdPinMax3)
        Me.Panel2.Controls.Add(Me.lblConnectorHwdInputMin3)
        Me.Panel2.Controls.Add(Me.lblADCHwdPinMin3)
        Me.Panel2.Controls.Add(Me.lblInputVrefVolts3)
        Me.Panel2.Controls.Add(Me.lblInputFullScale3)
        Me.Panel2.Controls.Add(Me.lblMaxInputRail2)
        Me.Panel2.Controls.Add(Me.lblMinInputRail2)
        Me.Panel2.Controls.Add(Me.lblHighCalPoint2_2_2)
        Me.Panel2.Controls.Add(Me.lblHighCalPoint2_1_2)
        Me.Panel2.Controls.Add(Me.lblLowCalPoint1_2_2)
        Me.Panel2.Controls.Add(Me.lblLowCalPoint1_1_2)
        Me.Panel2.Controls.Add(Me.lblInputScaledMax2)
        Me.Panel2.Controls.Add(Me.lblInputMax2)
        Me.Panel2.Controls.Add(Me.lblInputScaledMin2)
        Me.Panel2.Controls.Add(Me.lblInputMin2)
        Me.Panel2.Controls.Add(Me.lblInputType2)
        Me.Panel2.Controls.Add(Me.lblConnectorHwdInputMax2)
        Me.Panel2.Controls.Add(Me.lblADCHwdPinMax2)
        Me.Panel2.Controls.Add(Me.lblConnectorHwdInputMin2)
        Me.Panel2.Controls.Add(Me.lblADCHwdPinMin2)
        Me.Panel2.Controls.Add(Me.lblInputVrefVolts2)
        Me.Panel2.Controls.Add(Me.lblInputFullScale2)
        Me.Panel2.Controls.Add(Me.lblMaxInputRail1)
        Me.Panel2.Controls.Add(Me.Label31)
        Me.Panel2.Controls.Add(Me.lblMinInputRail1)
        Me.Panel2.Controls.Add(Me.Label33)
        Me.Panel2.Controls.Add(Me.lblHighCalPoint2_2_1)
        Me.Panel2.Controls.Add(Me.Label35)
        Me.Panel2.Controls.Add(Me.lblHighCalPoint2_1_1)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Controls.Add(Me.lblLowCalPoint1_2_1)
        Me.Panel2.Controls.Add(Me.Label39)
        Me.Panel2.Controls.Add(Me.lblLowCalPoint1_1_1)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.lblInputScaledMax1)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.lblInputMax1)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.lblInputScaledMin1)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Controls.Add(Me.lblInputMin1)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.lblInputType1)
        Me.Panel2.Controls.Add(Me.label250)
        Me.Panel2.Controls.Add(Me.lblConnectorHwdInputMax1)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.lblADCHwdPinMax1)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.lblConnectorHwdInputMin1)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.lblADCHwdPinMin1)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.lblInputVrefVolts1)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.lblInputFullScale1)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Location = New System.Drawing.Point(4, 48)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(468, 376)
        Me.Panel2.TabIndex = 136
        '
        'lblMaxInputRail4
        '
        Me.lblMaxInputRail4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMaxInputRail4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxInputRail4.ForeColor = System.Drawing.Color.Blue
        Me.lblMaxInputRail4.Location = New System.Drawing.Point(369, 352)
        Me.lblMaxInputRail4.Name = "lblMaxInputRail4"
        Me.lblMaxInputRail4.Size = New System.Drawing.Size(76, 20)
        Me.lblMaxInputRail4.TabIndex = 215
        Me.lblMaxInputRail4.Text = "x"
        Me.lblMaxInputRail4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMinInputRail4
        '
        Me.lblMinInputRail4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMinInputRail4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinInputRail4.ForeColor = System.Drawing.Color.Blue
        Me.lblMinInputRail4.Location = New System.Drawing.Point(369, 333)
        Me.lblMinInputRail4.Name = "lblMinInputRail4"
        Me.lblMinInputRail4.Size = New System.Drawing.Size(76, 20)
        Me.lblMinInputRail4.TabIndex = 214
        Me.lblMinInputRail4.Text = "x"
        Me.lblMinInputRail4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHighCalPoint2_2_4
        '
        Me.lblHighCalPoint2_2_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHighCalPoint2_2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighCalPoint2_2_4.ForeColor = System.Drawing.Color.Blue
        Me.lblHighCalPoint2_2_4.Location = New System.Drawing.Point(369, 314)
        Me.lblHighCalPoint2_2_4.Name = "lblHighCalPoint2_2_4"
        Me.lblHighCalPoint2_2_4.Size = New System.Drawing.Size(76, 20)
        Me.lblHighCalPoint2_2_4.TabIndex = 213
        Me.lblHighCalPoint2_2_4.Text = "x"
        Me.lblHighCalPoint2_2_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHighCalPoint2_1_4
        '
        Me.lblHighCalPoint2_1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHighCalPoint2_1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighCalPoint2_1_4.ForeColor = System.Drawing.Color.Blue
        Me.lblHighCalPoint2_1_4.Location = New System.Drawing.Point(369, 295)
        Me.lblHighCalPoint2_1_4.Name = "lblHighCalPoint2_1_4"
        Me.lblHighCalPoint2_1_4.Size = New System.Drawing.Size(76, 20)
        Me.lblHighCalPoint2_1_4.TabIndex = 212
        Me.lblHighCalPoint2_1_4.Text = "x"
        Me.lblHighCalPoint2_1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLowCalPoint1_2_4
        '
        Me.lblLowCalPoint1_2_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLowCalPoint1_2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowCalPoint1_2_4.ForeColor = System.Drawing.Color.Blue
        Me.lblLowCalPoint1_2_4.Location = New System.Drawing.Point(369, 276)
        Me.lblLowCalPoint1_2_4.Name = "lblLowCalPoint1_2_4"
        Me.lblLowCalPoint1_2_4.Size = New System.Drawing.Size(76, 20)
        Me.lblLowCalPoint1_2_4.TabIndex = 211
        Me.lblLowCalPoint1_2_4.Text = "x"
        Me.lblLowCalPoint1_2_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLowCalPoint1_1_4
        '
        Me.lblLowCalPoint1_1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLowCalPoint1_1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowCalPoint1_1_4.ForeColor = System.Drawing.Color.Blue
        Me.lblLowCalPoint1_1_4.Location = New System.Drawing.Point(369, 257)
        Me.lblLowCalPoint1_1_4.Name = "lblLowCalPoint1_1_4"
        Me.lblLowCalPoint1_1_4.Size = New System.Drawing.Size(76, 20)
        Me.lblLowCalPoint1_1_4.TabIndex = 210
        Me.lblLowCalPoint1_1_4.Text = "x"
        Me.lblLowCalPoint1_1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputScaledMax4
        '
        Me.lblInputScaledMax4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputScaledMax4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputScaledMax4.ForeColor = System.Drawing.Color.Blue
        Me.lblInputScaledMax4.Location = New System.Drawing.Point(369, 238)
        Me.lblInputScaledMax4.Name = "lblInputScaledMax4"
        Me.lblInputScaledMax4.Size = New System.Drawing.Size(76, 20)
        Me.lblInputScaledMax4.TabIndex = 209
        Me.lblInputScaledMax4.Text = "x"
        Me.lblInputScaledMax4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputMax4
        '
        Me.lblInputMax4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputMax4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputMax4.ForeColor = System.Drawing.Color.Blue
        Me.lblInputMax4.Location = New System.Drawing.Point(369, 219)
        Me.lblInputMax4.Name = "lblInputMax4"
        Me.lblInputMax4.Size = New System.Drawing.Size(76, 20)
        Me.lblInputMax4.TabIndex = 208
        Me.lblInputMax4.Text = "x"
        Me.lblInputMax4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputScaledMin4
        '
        Me.lblInputScaledMin4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputScaledMin4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputScaledMin4.ForeColor = System.Drawing.Color.Blue
        Me.lblInputScaledMin4.Location = New System.Drawing.Point(369, 200)
        Me.lblInputScaledMin4.Name = "lblInputScaledMin4"
        Me.lblInputScaledMin4.Size = New System.Drawing.Size(76, 20)
        Me.lblInputScaledMin4.TabIndex = 207
        Me.lblInputScaledMin4.Text = "x"
        Me.lblInputScaledMin4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputMin4
        '
        Me.lblInputMin4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputMin4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputMin4.ForeColor = System.Drawing.Color.Blue
        Me.lblInputMin4.Location = New System.Drawing.Point(369, 181)
        Me.lblInputMin4.Name = "lblInputMin4"
        Me.lblInputMin4.Size = New System.Drawing.Size(76, 20)
        Me.lblInputMin4.TabIndex = 206
        Me.lblInputMin4.Text = "x"
        Me.lblInputMin4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputType4
        '
        Me.lblInputType4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputType4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputType4.ForeColor = System.Drawing.Color.Blue
        Me.lblInputType4.Location = New System.Drawing.Point(369, 162)
        Me.lblInputType4.Name = "lblInputType4"
        Me.lblInputType4.Size = New System.Drawing.Size(76, 20)
        Me.lblInputType4.TabIndex = 205
        Me.lblInputType4.Text = "x"
        Me.lblInputType4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblConnectorHwdInputMax4
        '
        Me.lblConnectorHwdInputMax4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConnectorHwdInputMax4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConnectorHwdInputMax4.ForeColor = System.Drawing.Color.Blue
        Me.lblConnectorHwdInputMax4.Location = New System.Drawing.Point(369, 143)
        Me.lblConnectorHwdInputMax4.Name = "lblConnectorHwdInputMax4"
        Me.lblConnectorHwdInputMax4.Size = New System.Drawing.Size(76, 20)
        Me.lblConnectorHwdInputMax4.TabIndex = 204
        Me.lblConnectorHwdInputMax4.Text = "x"
        Me.lblConnectorHwdInputMax4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblADCHwdPinMax4
        '
        Me.lblADCHwdPinMax4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblADCHwdPinMax4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblADCHwdPinMax4.ForeColor = System.Drawing.Color.Blue
        Me.lblADCHwdPinMax4.Location = New System.Drawing.Point(369, 124)
        Me.lblADCHwdPinMax4.Name = "lblADCHwdPinMax4"
        Me.lblADCHwdPinMax4.Size = New System.Drawing.Size(76, 20)
        Me.lblADCHwdPinMax4.TabIndex = 203
        Me.lblADCHwdPinMax4.Text = "x"
        Me.lblADCHwdPinMax4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblConnectorHwdInputMin4
        '
        Me.lblConnectorHwdInputMin4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConnectorHwdInputMin4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConnectorHwdInputMin4.ForeColor = System.Drawing.Color.Blue
        Me.lblConnectorHwdInputMin4.Location = New System.Drawing.Point(369, 105)
        Me.lblConnectorHwdInputMin4.Name = "lblConnectorHwdInputMin4"
        Me.lblConnectorHwdInputMin4.Size = New System.Drawing.Size(76, 20)
        Me.lblConnectorHwdInputMin4.TabIndex = 202
        Me.lblConnectorHwdInputMin4.Text = "x"
        Me.lblConnectorHwdInputMin4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblADCHwdPinMin4
        '
        Me.lblADCHwdPinMin4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblADCHwdPinMin4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblADCHwdPinMin4.ForeColor = System.Drawing.Color.Blue
        Me.lblADCHwdPinMin4.Location = New System.Drawing.Point(369, 86)
        Me.lblADCHwdPinMin4.Name = "lblADCHwdPinMin4"
        Me.lblADCHwdPinMin4.Size = New System.Drawing.Size(76, 20)
        Me.lblADCHwdPinMin4.TabIndex = 201
        Me.lblADCHwdPinMin4.Text = "x"
        Me.lblADCHwdPinMin4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputVrefVolts4
        '
        Me.lblInputVrefVolts4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputVrefVolts4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputVrefVolts4.ForeColor = System.Drawing.Color.Blue
        Me.lblInputVrefVolts4.Location = New System.Drawing.Point(369, 67)
        Me.lblInputVrefVolts4.Name = "lblInputVrefVolts4"
        Me.lblInputVrefVolts4.Size = New System.Drawing.Size(76, 20)
        Me.lblInputVrefVolts4.TabIndex = 200
        Me.lblInputVrefVolts4.Text = "x"
        Me.lblInputVrefVolts4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputFullScale4
        '
        Me.lblInputFullScale4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputFullScale4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputFullScale4.ForeColor = System.Drawing.Color.Blue
        Me.lblInputFullScale4.Location = New System.Drawing.Point(369, 48)
        Me.lblInputFullScale4.Name = "lblInputFullScale4"
        Me.lblInputFullScale4.Size = New System.Drawing.Size(76, 20)
        Me.lblInputFullScale4.TabIndex = 199
        Me.lblInputFullScale4.Text = "x"
        Me.lblInputFullScale4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMaxInputRail3
        '
        Me.lblMaxInputRail3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMaxInputRail3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxInputRail3.ForeColor = System.Drawing.Color.Blue
        Me.lblMaxInputRail3.Location = New System.Drawing.Point(294, 352)
        Me.lblMaxInputRail3.Name = "lblMaxInputRail3"
        Me.lblMaxInputRail3.Size = New System.Drawing.Size(76, 20)
        Me.lblMaxInputRail3.TabIndex = 198
        Me.lblMaxInputRail3.Text = "x"
        Me.lblMaxInputRail3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMinInputRail3
        '
        Me.lblMinInputRail3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMinInputRail3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinInputRail3.ForeColor = System.Drawing.Color.Blue
        Me.lblMinInputRail3.Location = New System.Drawing.Point(294, 333)
        Me.lblMinInputRail3.Name = "lblMinInputRail3"
        Me.lblMinInputRail3.Size = New System.Drawing.Size(76, 20)
        Me.lblMinInputRail3.TabIndex = 197
        Me.lblMinInputRail3.Text = "x"
        Me.lblMinInputRail3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHighCalPoint2_2_3
        '
        Me.lblHighCalPoint2_2_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHighCalPoint2_2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighCalPoint2_2_3.ForeColor = System.Drawing.Color.Blue
        Me.lblHighCalPoint2_2_3.Location = New System.Drawing.Point(294, 314)
        Me.lblHighCalPoint2_2_3.Name = "lblHighCalPoint2_2_3"
        Me.lblHighCalPoint2_2_3.Size = New System.Drawing.Size(76, 20)
        Me.lblHighCalPoint2_2_3.TabIndex = 196
        Me.lblHighCalPoint2_2_3.Text = "x"
        Me.lblHighCalPoint2_2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHighCalPoint2_1_3
        '
        Me.lblHighCalPoint2_1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHighCalPoint2_1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighCalPoint2_1_3.ForeColor = System.Drawing.Color.Blue
        Me.lblHighCalPoint2_1_3.Location = New System.Drawing.Point(294, 295)
        Me.lblHighCalPoint2_1_3.Name = "lblHighCalPoint2_1_3"
        Me.lblHighCalPoint2_1_3.Size = New System.Drawing.Size(76, 20)
        Me.lblHighCalPoint2_1_3.TabIndex = 195
        Me.lblHighCalPoint2_1_3.Text = "x"
        Me.lblHighCalPoint2_1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLowCalPoint1_2_3
        '
        Me.lblLowCalPoint1_2_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLowCalPoint1_2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowCalPoint1_2_3.ForeColor = System.Drawing.Color.Blue
        Me.lblLowCalPoint1_2_3.Location = New System.Drawing.Point(294, 276)
        Me.lblLowCalPoint1_2_3.Name = "lblLowCalPoint1_2_3"
        Me.lblLowCalPoint1_2_3.Size = New System.Drawing.Size(76, 20)
        Me.lblLowCalPoint1_2_3.TabIndex = 194
        Me.lblLowCalPoint1_2_3.Text = "x"
        Me.lblLowCalPoint1_2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLowCalPoint1_1_3
        '
        Me.lblLowCalPoint1_1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLowCalPoint1_1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowCalPoint1_1_3.ForeColor = System.Drawing.Color.Blue
        Me.lblLowCalPoint1_1_3.Location = New System.Drawing.Point(294, 257)
        Me.lblLowCalPoint1_1_3.Name = "lblLowCalPoint1_1_3"
        Me.lblLowCalPoint1_1_3.Size = New System.Drawing.Size(76, 20)
        Me.lblLowCalPoint1_1_3.TabIndex = 193
        Me.lblLowCalPoint1_1_3.Text = "x"
        Me.lblLowCalPoint1_1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputScaledMax3
        '
        Me.lblInputScaledMax3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputScaledMax3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputScaledMax3.ForeColor = System.Drawing.Color.Blue
        Me.lblInputScaledMax3.Location = New System.Drawing.Point(294, 238)
        Me.lblInputScaledMax3.Name = "lblInputScaledMax3"
        Me.lblInputScaledMax3.Size = New System.Drawing.Size(76, 20)
        Me.lblInputScaledMax3.TabIndex = 192
        Me.lblInputScaledMax3.Text = "x"
        Me.lblInputScaledMax3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputMax3
        '
        Me.lblInputMax3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputMax3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputMax3.ForeColor = System.Drawing.Color.Blue
        Me.lblInputMax3.Location = New System.Drawing.Point(294, 219)
        Me.lblInputMax3.Name = "lblInputMax3"
        Me.lblInputMax3.Size = New System.Drawing.Size(76, 20)
        Me.lblInputMax3.TabIndex = 191
        Me.lblInputMax3.Text = "x"
        Me.lblInputMax3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputScaledMin3
        '
        Me.lblInputScaledMin3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputScaledMin3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputScaledMin3.ForeColor = System.Drawing.Color.Blue
        Me.lblInputScaledMin3.Location = New System.Drawing.Point(294, 200)
        Me.lblInputScaledMin3.Name = "lblInputScaledMin3"
        Me.lblInputScaledMin3.Size = New System.Drawing.Size(76, 20)
        Me.lblInputScaledMin3.TabIndex = 190
        Me.lblInputScaledMin3.Text = "x"
        Me.lblInputScaledMin3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputMin3
        '
        Me.lblInputMin3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputMin3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputMin3.ForeColor = System.Drawing.Color.Blue
        Me.lblInputMin3.Location = New System.Drawing.Point(294, 181)
        Me.lblInputMin3.Name = "lblInputMin3"
        Me.lblInputMin3.Size = New System.Drawing.Size(76, 20)
        Me.lblInputMin3.TabIndex = 189
        Me.lblInputMin3.Text = "x"
        Me.lblInputMin3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputType3
        '
        Me.lblInputType3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputType3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputType3.ForeColor = System.Drawing.Color.Blue
        Me.lblInputType3.Location = New System.Drawing.Point(294, 162)
        Me.lblInputType3.Name = "lblInputType3"
        Me.lblInputType3.Size = New System.Drawing.Size(76, 20)
        Me.lblInputType3.TabIndex = 188
        Me.lblInputType3.Text = "x"
        Me.lblInputType3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblConnectorHwdInputMax3
        '
        Me.lblConnectorHwdInputMax3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConnectorHwdInputMax3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConnectorHwdInputMax3.ForeColor = System.Drawing.Color.Blue
        Me.lblConnectorHwdInputMax3.Location = New System.Drawing.Point(294, 143)
        Me.lblConnectorHwdInputMax3.Name = "lblConnectorHwdInputMax3"
        Me.lblConnectorHwdInputMax3.Size = New System.Drawing.Size(76, 20)
        Me.lblConnectorHwdInputMax3.TabIndex = 187
        Me.lblConnectorHwdInputMax3.Text = "x"
        Me.lblConnectorHwdInputMax3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblADCHwdPinMax3
        '
        Me.lblADCHwdPinMax3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblADCHwdPinMax3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblADCHwdPinMax3.ForeColor = System.Drawing.Color.Blue
        Me.lblADCHwdPinMax3.Location = New System.Drawing.Point(294, 124)
        Me.lblADCHwdPinMax3.Name = "lblADCHwdPinMax3"
        Me.lblADCHwdPinMax3.Size = New System.Drawing.Size(76, 20)
        Me.lblADCHwdPinMax3.TabIndex = 186
        Me.lblADCHwdPinMax3.Text = "x"
        Me.lblADCHwdPinMax3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblConnectorHwdInputMin3
        '
        Me.lblConnectorHwdInputMin3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConnectorHwdInputMin3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConnectorHwdInputMin3.ForeColor = System.Drawing.Color.Blue
        Me.lblConnectorHwdInputMin3.Location = New System.Drawing.Point(294, 105)
        Me.lblConnectorHwdInputMin3.Name = "lblConnectorHwdInputMin3"
        Me.lblConnectorHwdInputMin3.Size = New System.Drawing.Size(76, 20)
        Me.lblConnectorHwdInputMin3.TabIndex = 185
        Me.lblConnectorHwdInputMin3.Text = "x"
        Me.lblConnectorHwdInputMin3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblADCHwdPinMin3
        '
        Me.lblADCHwdPinMin3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblADCHwdPinMin3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblADCHwdPinMin3.ForeColor = System.Drawing.Color.Blue
        Me.lblADCHwdPinMin3.Location = New System.Drawing.Point(294, 86)
        Me.lblADCHwdPinMin3.Name = "lblADCHwdPinMin3"
        Me.lblADCHwdPinMin3.Size = New System.Drawing.Size(76, 20)
        Me.lblADCHwdPinMin3.TabIndex = 184
        Me.lblADCHwdPinMin3.Text = "x"
        Me.lblADCHwdPinMin3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputVrefVolts3
        '
        Me.lblInputVrefVolts3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputVrefVolts3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputVrefVolts3.ForeColor = System.Drawing.Color.Blue
        Me.lblInputVrefVolts3.Location = New System.Drawing.Point(294, 67)
        Me.lblInputVrefVolts3.Name = "lblInputVrefVolts3"
        Me.lblInputVrefVolts3.Size = New System.Drawing.Size(76, 20)
        Me.lblInputVrefVolts3.TabIndex = 183
        Me.lblInputVrefVolts3.Text = "x"
        Me.lblInputVrefVolts3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputFullScale3
        '
        Me.lblInputFullScale3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputFullScale3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputFullScale3.ForeColor = System.Drawing.Color.Blue
        Me.lblInputFullScale3.Location = New System.Drawing.Point(294, 48)
        Me.lblInputFullScale3.Name = "lblInputFullScale3"
        Me.lblInputFullScale3.Size = New System.Drawing.Size(76, 20)
        Me.lblInputFullScale3.TabIndex = 182
        Me.lblInputFullScale3.Text = "x"
        Me.lblInputFullScale3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMaxInputRail2
        '
        Me.lblMaxInputRail2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMaxInputRail2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxInputRail2.ForeColor = System.Drawing.Color.Blue
        Me.lblMaxInputRail2.Location = New System.Drawing.Point(219, 352)
        Me.lblMaxInputRail2.Name = "lblMaxInputRail2"
        Me.lblMaxInputRail2.Size = New System.Drawing.Size(76, 20)
        Me.lblMaxInputRail2.TabIndex = 181
        Me.lblMaxInputRail2.Text = "x"
        Me.lblMaxInputRail2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMinInputRail2
        '
        Me.lblMinInputRail2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMinInputRail2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinInputRail2.ForeColor = System.Drawing.Color.Blue
        Me.lblMinInputRail2.Location = New System.Drawing.Point(219, 333)
        Me.lblMinInputRail2.Name = "lblMinInputRail2"
        Me.lblMinInputRail2.Size = New System.Drawing.Size(76, 20)
        Me.lblMinInputRail2.TabIndex = 180
        Me.lblMinInputRail2.Text = "x"
        Me.lblMinInputRail2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHighCalPoint2_2_2
        '
        Me.lblHighCalPoint2_2_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHighCalPoint2_2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighCalPoint2_2_2.ForeColor = System.Drawing.Color.Blue
        Me.lblHighCalPoint2_2_2.Location = New System.Drawing.Point(219, 314)
        Me.lblHighCalPoint2_2_2.Name = "lblHighCalPoint2_2_2"
        Me.lblHighCalPoint2_2_2.Size = New System.Drawing.Size(76, 20)
        Me.lblHighCalPoint2_2_2.TabIndex = 179
        Me.lblHighCalPoint2_2_2.Text = "x"
        Me.lblHighCalPoint2_2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHighCalPoint2_1_2
        '
        Me.lblHighCalPoint2_1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHighCalPoint2_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighCalPoint2_1_2.ForeColor = System.Drawing.Color.Blue
        Me.lblHighCalPoint2_1_2.Location = New System.Drawing.Point(219, 295)
        Me.lblHighCalPoint2_1_2.Name = "lblHighCalPoint2_1_2"
        Me.lblHighCalPoint2_1_2.Size = New System.Drawing.Size(76, 20)
        Me.lblHighCalPoint2_1_2.TabIndex = 178
        Me.lblHighCalPoint2_1_2.Text = "x"
        Me.lblHighCalPoint2_1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLowCalPoint1_2_2
        '
        Me.lblLowCalPoint1_2_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLowCalPoint1_2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowCalPoint1_2_2.ForeColor = System.Drawing.Color.Blue
        Me.lblLowCalPoint1_2_2.Location = New System.Drawing.Point(219, 276)
        Me.lblLowCalPoint1_2_2.Name = "lblLowCalPoint1_2_2"
        Me.lblLowCalPoint1_2_2.Size = New System.Drawing.Size(76, 20)
        Me.lblLowCalPoint1_2_2.TabIndex = 177
        Me.lblLowCalPoint1_2_2.Text = "x"
        Me.lblLowCalPoint1_2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLowCalPoint1_1_2
        '
        Me.lblLowCalPoint1_1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLowCalPoint1_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowCalPoint1_1_2.ForeColor = System.Drawing.Color.Blue
        Me.lblLowCalPoint1_1_2.Location = New System.Drawing.Point(219, 257)
        Me.lblLowCalPoint1_1_2.Name = "lblLowCalPoint1_1_2"
        Me.lblLowCalPoint1_1_2.Size = New System.Drawing.Size(76, 20)
        Me.lblLowCalPoint1_1_2.TabIndex = 176
        Me.lblLowCalPoint1_1_2.Text = "x"
        Me.lblLowCalPoint1_1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputScaledMax2
        '
        Me.lblInputScaledMax2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputScaledMax2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputScaledMax2.ForeColor = System.Drawing.Color.Blue
        Me.lblInputScaledMax2.Location = New System.Drawing.Point(219, 238)
        Me.lblInputScaledMax2.Name = "lblInputScaledMax2"
        Me.lblInputScaledMax2.Size = New System.Drawing.Size(76, 20)
        Me.lblInputScaledMax2.TabIndex = 175
        Me.lblInputScaledMax2.Text = "x"
        Me.lblInputScaledMax2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputMax2
        '
        Me.lblInputMax2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputMax2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputMax2.ForeColor = System.Drawing.Color.Blue
        Me.lblInputMax2.Location = New System.Drawing.Point(219, 219)
        Me.lblInputMax2.Name = "lblInputMax2"
        Me.lblInputMax2.Size = New System.Drawing.Size(76, 20)
        Me.lblInputMax2.TabIndex = 174
        Me.lblInputMax2.Text = "x"
        Me.lblInputMax2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputScaledMin2
        '
        Me.lblInputScaledMin2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputScaledMin2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputScaledMin2.ForeColor = System.Drawing.Color.Blue
        Me.lblInputScaledMin2.Location = New System.Drawing.Point(219, 200)
        Me.lblInputScaledMin2.Name = "lblInputScaledMin2"
        Me.lblInputScaledMin2.Size = New System.Drawing.Size(76, 20)
        Me.lblInputScaledMin2.TabIndex = 173
        Me.lblInputScaledMin2.Text = "x"
        Me.lblInputScaledMin2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputMin2
        '
        Me.lblInputMin2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputMin2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputMin2.ForeColor = System.Drawing.Color.Blue
        Me.lblInputMin2.Location = New System.Drawing.Point(219, 181)
        Me.lblInputMin2.Name = "lblInputMin2"
        Me.lblInputMin2.Size = New System.Drawing.Size(76, 20)
        Me.lblInputMin2.TabIndex = 172
        Me.lblInputMin2.Text = "x"
        Me.lblInputMin2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputType2
        '
        Me.lblInputType2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputType2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputType2.ForeColor = System.Drawing.Color.Blue
        Me.lblInputType2.Location = New System.Drawing.Point(219, 162)
        Me.lblInputType2.Name = "lblInputType2"
        Me.lblInputType2.Size = New System.Drawing.Size(76, 20)
        Me.lblInputType2.TabIndex = 171
        Me.lblInputType2.Text = "x"
        Me.lblInputType2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblConnectorHwdInputMax2
        '
        Me.lblConnectorHwdInputMax2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConnectorHwdInputMax2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConnectorHwdInputMax2.ForeColor = System.Drawing.Color.Blue
        Me.lblConnectorHwdInputMax2.Location = New System.Drawing.Point(219, 143)
        Me.lblConnectorHwdInputMax2.Name = "lblConnectorHwdInputMax2"
        Me.lblConnectorHwdInputMax2.Size = New System.Drawing.Size(76, 20)
        Me.lblConnectorHwdInputMax2.TabIndex = 170
        Me.lblConnectorHwdInputMax2.Text = "x"
        Me.lblConnectorHwdInputMax2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblADCHwdPinMax2
        '
        Me.lblADCHwdPinMax2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblADCHwdPinMax2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblADCHwdPinMax2.ForeColor = System.Drawing.Color.Blue
        Me.lblADCHwdPinMax2.Location = New System.Drawing.Point(219, 124)
        Me.lblADCHwdPinMax2.Name = "lblADCHwdPinMax2"
        Me.lblADCHwdPinMax2.Size = New System.Drawing.Size(76, 20)
        Me.lblADCHwdPinMax2.TabIndex = 169
        Me.lblADCHwdPinMax2.Text = "x"
        Me.lblADCHwdPinMax2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblConnectorHwdInputMin2
        '
        Me.lblConnectorHwdInputMin2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConnectorHwdInputMin2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConnectorHwdInputMin2.ForeColor = System.Drawing.Color.Blue
        Me.lblConnectorHwdInputMin2.Location = New System.Drawing.Point(219, 105)
        Me.lblConnectorHwdInputMin2.Name = "lblConnectorHwdInputMin2"
        Me.lblConnectorHwdInputMin2.Size = New System.Drawing.Size(76, 20)
        Me.lblConnectorHwdInputMin2.TabIndex = 168
        Me.lblConnectorHwdInputMin2.Text = "x"
        Me.lblConnectorHwdInputMin2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblADCHwdPinMin2
        '
        Me.lblADCHwdPinMin2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblADCHwdPinMin2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblADCHwdPinMin2.ForeColor = System.Drawing.Color.Blue
        Me.lblADCHwdPinMin2.Location = New System.Drawing.Point(219, 86)
        Me.lblADCHwdPinMin2.Name = "lblADCHwdPinMin2"
        Me.lblADCHwdPinMin2.Size = New System.Drawing.Size(76, 20)
        Me.lblADCHwdPinMin2.TabIndex = 167
        Me.lblADCHwdPinMin2.Text = "x"
        Me.lblADCHwdPinMin2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputVrefVolts2
        '
        Me.lblInputVrefVolts2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputVrefVolts2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputVrefVolts2.ForeColor = System.Drawing.Color.Blue
        Me.lblInputVrefVolts2.Location = New System.Drawing.Point(219, 67)
        Me.lblInputVrefVolts2.Name = "lblInputVrefVolts2"
        Me.lblInputVrefVolts2.Size = New System.Drawing.Size(76, 20)
        Me.lblInputVrefVolts2.TabIndex = 166
        Me.lblInputVrefVolts2.Text = "x"
        Me.lblInputVrefVolts2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputFullScale2
        '
        Me.lblInputFullScale2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputFullScale2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputFullScale2.ForeColor = System.Drawing.Color.Blue
        Me.lblInputFullScale2.Location = New System.Drawing.Point(219, 48)
        Me.lblInputFullScale2.Name = "lblInputFullScale2"
        Me.lblInputFullScale2.Size = New System.Drawing.Size(76, 20)
        Me.lblInputFullScale2.TabIndex = 165
        Me.lblInputFullScale2.Text = "x"
        Me.lblInputFullScale2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMaxInputRail1
        '
        Me.lblMaxInputRail1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMaxInputRail1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxInputRail1.ForeColor = System.Drawing.Color.Blue
        Me.lblMaxInputRail1.Location = New System.Drawing.Point(144, 352)
        Me.lblMaxInputRail1.Name = "lblMaxInputRail1"
        Me.lblMaxInputRail1.Size = New System.Drawing.Size(76, 20)
        Me.lblMaxInputRail1.TabIndex = 163
        Me.lblMaxInputRail1.Text = "x"
        Me.lblMaxInputRail1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(64, 356)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(79, 13)
        Me.Label31.TabIndex = 164
        Me.Label31.Text = "Max Input (rail):"
        '
        'lblMinInputRail1
        '
        Me.lblMinInputRail1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMinInputRail1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinInputRail1.ForeColor = System.Drawing.Color.Blue
        Me.lblMinInputRail1.Location = New System.Drawing.Point(144, 333)
        Me.lblMinInputRail1.Name = "lblMinInputRail1"
        Me.lblMinInputRail1.Size = New System.Drawing.Size(76, 20)
        Me.lblMinInputRail1.TabIndex = 161
        Me.lblMinInputRail1.Text = "x"
        Me.lblMinInputRail1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(68, 337)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(76, 13)
        Me.Label33.TabIndex = 162
        Me.Label33.Text = "Min Input (rail):"
        '
        'lblHighCalPoint2_2_1
        '
        Me.lblHighCalPoint2_2_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHighCalPoint2_2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighCalPoint2_2_1.ForeColor = System.Drawing.Color.Blue
        Me.lblHighCalPoint2_2_1.Location = New System.Drawing.Point(144, 314)
        Me.lblHighCalPoint2_2_1.Name = "lblHighCalPoint2_2_1"
        Me.lblHighCalPoint2_2_1.Size = New System.Drawing.Size(76, 20)
        Me.lblHighCalPoint2_2_1.TabIndex = 159
        Me.lblHighCalPoint2_2_1.Text = "x"
        Me.lblHighCalPoint2_2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(48, 318)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(95, 13)
        Me.Label35.TabIndex = 160
        Me.Label35.Text = "High Cal Point 2.2:"
        '
        'lblHighCalPoint2_1_1
        '
        Me.lblHighCalPoint2_1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHighCalPoint2_1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighCalPoint2_1_1.ForeColor = System.Drawing.Color.Blue
        Me.lblHighCalPoint2_1_1.Location = New System.Drawing.Point(144, 295)
        Me.lblHighCalPoint2_1_1.Name = "lblHighCalPoint2_1_1"
        Me.lblHighCalPoint2_1_1.Size = New System.Drawing.Size(76, 20)
        Me.lblHighCalPoint2_1_1.TabIndex = 157
        Me.lblHighCalPoint2_1_1.Text = "x"
        Me.lblHighCalPoint2_1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(48, 299)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(95, 13)
        Me.Label37.TabIndex = 158
        Me.Label37.Text = "High Cal Point 2.1:"
        '
        'lblLowCalPoint1_2_1
        '
        Me.lblLowCalPoint1_2_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLowCalPoint1_2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowCalPoint1_2_1.ForeColor = System.Drawing.Color.Blue
        Me.lblLowCalPoint1_2_1.Location = New System.Drawing.Point(144, 280)
        Me.lblLowCalPoint1_2_1.Name = "lblLowCalPoint1_2_1"
        Me.lblLowCalPoint1_2_1.Size = New System.Drawing.Size(76, 16)
        Me.lblLowCalPoint1_2_1.TabIndex = 155
        Me.lblLowCalPoint1_2_1.Text = "x"
        Me.lblLowCalPoint1_2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(48, 280)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(93, 13)
        Me.Label39.TabIndex = 156
        Me.Label39.Text = "Low Cal Point 1.2:"
        '
        'lblLowCalPoint1_1_1
        '
        Me.lblLowCalPoint1_1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLowCalPoint1_1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowCalPoint1_1_1.ForeColor = System.Drawing.Color.Blue
        Me.lblLowCalPoint1_1_1.Location = New System.Drawing.Point(144, 257)
        Me.lblLowCalPoint1_1_1.Name = "lblLowCalPoint1_1_1"
        Me.lblLowCalPoint1_1_1.Size = New System.Drawing.Size(76, 20)
        Me.lblLowCalPoint1_1_1.TabIndex = 153
        Me.lblLowCalPoint1_1_1.Text = "x"
        Me.lblLowCalPoint1_1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(48, 261)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(93, 13)
        Me.Label18.TabIndex = 154
        Me.Label18.Text = "Low Cal Point 1.1:"
        '
        'lblInputScaledMax1
        '
        Me.lblInputScaledMax1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputScaledMax1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputScaledMax1.ForeColor = System.Drawing.Color.Blue
        Me.lblInputScaledMax1.Location = New System.Drawing.Point(144, 238)
        Me.lblInputScaledMax1.Name = "lblInputScaledMax1"
        Me.lblInputScaledMax1.Size = New System.Drawing.Size(76, 20)
        Me.lblInputScaledMax1.TabIndex = 151
        Me.lblInputScaledMax1.Text = "x"
        Me.lblInputScaledMax1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(48, 242)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(93, 13)
        Me.Label21.TabIndex = 152
        Me.Label21.Text = "Input Scaled Max:"
        '
        'lblInputMax1
        '
        Me.lblInputMax1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputMax1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputMax1.ForeColor = System.Drawing.Color.Blue
        Me.lblInputMax1.Location = New System.Drawing.Point(144, 219)
        Me.lblInputMax1.Name = "lblInputMax1"
        Me.lblInputMax1.Size = New System.Drawing.Size(76, 20)
        Me.lblInputMax1.TabIndex = 149
        Me.lblInputMax1.Text = "x"
        Me.lblInputMax1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(84, 223)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(57, 13)
        Me.Label23.TabIndex = 150
        Me.Label23.Text = "Input Max:"
        '
        'lblInputScaledMin1
        '
        Me.lblInputScaledMin1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputScaledMin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputScaledMin1.ForeColor = System.Drawing.Color.Blue
        Me.lblInputScaledMin1.Location = New System.Drawing.Point(144, 200)
        Me.lblInputScaledMin1.Name = "lblInputScaledMin1"
        Me.lblInputScaledMin1.Size = New System.Drawing.Size(76, 20)
        Me.lblInputScaledMin1.TabIndex = 147
        Me.lblInputScaledMin1.Text = "x"
        Me.lblInputScaledMin1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(52, 204)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(90, 13)
        Me.Label25.TabIndex = 148
        Me.Label25.Text = "Input Scaled Min:"
        '
        'lblInputMin1
        '
        Me.lblInputMin1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputMin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputMin1.ForeColor = System.Drawing.Color.Blue
        Me.lblInputMin1.Location = New System.Drawing.Point(144, 181)
        Me.lblInputMin1.Name = "lblInputMin1"
        Me.lblInputMin1.Size = New System.Drawing.Size(76, 20)
        Me.lblInputMin1.TabIndex = 145
        Me.lblInputMin1.Text = "x"
        Me.lblInputMin1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(88, 185)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(54, 13)
        Me.Label27.TabIndex = 146
        Me.Label27.Text = "Input Min:"
        '
        'lblInputType1
        '
        Me.lblInputType1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputType1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputType1.ForeColor = System.Drawing.Color.Blue
        Me.lblInputType1.Location = New System.Drawing.Point(144, 162)
        Me.lblInputType1.Name = "lblInputType1"
        Me.lblInputType1.Size = New System.Drawing.Size(76, 20)
        Me.lblInputType1.TabIndex = 143
        Me.lblInputType1.Text = "x"
        Me.lblInputType1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label250
        '
        Me.label250.AutoSize = True
        Me.label250.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label250.Location = New System.Drawing.Point(80, 166)
        Me.label250.Name = "label250"
        Me.label250.Size = New System.Drawing.Size(61, 13)
        Me.label250.TabIndex = 144
        Me.label250.Text = "Input Type:"
        '
        'lblConnectorHwdInputMax1
        '
        Me.lblConnectorHwdInputMax1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConnectorHwdInputMax1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConnectorHwdInputMax1.ForeColor = System.Drawing.Color.Blue
        Me.lblConnectorHwdInputMax1.Location = New System.Drawing.Point(144, 143)
        Me.lblConnectorHwdInputMax1.Name = "lblConnectorHwdInputMax1"
        Me.lblConnectorHwdInputMax1.Size = New System.Drawing.Size(76, 20)
        Me.lblConnectorHwdInputMax1.TabIndex = 141
        Me.lblConnectorHwdInputMax1.Text = "x"
        Me.lblConnectorHwdInputMax1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(4, 147)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(137, 13)
        Me.Label14.TabIndex = 142
        Me.Label14.Text = "Connector Hwd. Input Max:"
        '
        'lblADCHwdPinMax1
        '
        Me.lblADCHwdPinMax1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblADCHwdPinMax1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblADCHwdPinMax1.ForeColor = System.Drawing.Color.Blue
        Me.lblADCHwdPinMax1.Location = New System.Drawing.Point(144, 124)
        Me.lblADCHwdPinMax1.Name = "lblADCHwdPinMax1"
        Me.lblADCHwdPinMax1.Size = New System.Drawing.Size(76, 20)
        Me.lblADCHwdPinMax1.TabIndex = 139
        Me.lblADCHwdPinMax1.Text = "x"
        Me.lblADCHwdPinMax1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(40, 128)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(101, 13)
        Me.Label16.TabIndex = 140
        Me.Label16.Text = "ADC Hwd. Pin Max:"
        '
        'lblConnectorHwdInputMin1
        '
        Me.lblConnectorHwdInputMin1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConnectorHwdInputMin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConnectorHwdInputMin1.ForeColor = System.Drawing.Color.Blue
        Me.lblConnectorHwdInputMin1.Location = New System.Drawing.Point(144, 105)
        Me.lblConnectorHwdInputMin1.Name = "lblConnectorHwdInputMin1"
        Me.lblConnectorHwdInputMin1.Size = New System.Drawing.Size(76, 20)
        Me.lblConnectorHwdInputMin1.TabIndex = 137
        Me.lblConnectorHwdInputMin1.Text = "x"
        Me.lblConnectorHwdInputMin1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 109)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(134, 13)
        Me.Label10.TabIndex = 138
        Me.Label10.Text = "Connector Hwd. Input Min:"
        '
        'lblADCHwdPinMin1
        '
        Me.lblADCHwdPinMin1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblADCHwdPinMin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblADCHwdPinMin1.ForeColor = System.Drawing.Color.Blue
        Me.lblADCHwdPinMin1.Location = New System.Drawing.Point(144, 86)
        Me.lblADCHwdPinMin1.Name = "lblADCHwdPinMin1"
        Me.lblADCHwdPinMin1.Size = New System.Drawing.Size(76, 20)
        Me.lblADCHwdPinMin1.TabIndex = 135
        Me.lblADCHwdPinMin1.Text = "x"
        Me.lblADCHwdPinMin1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(44, 90)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(98, 13)
        Me.Label12.TabIndex = 136
        Me.Label12.Text = "ADC Hwd. Pin Min:"
        '
        'lblInputVrefVolts1
        '
        Me.lblInputVrefVolts1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputVrefVolts1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputVrefVolts1.ForeColor = System.Drawing.Color.Blue
        Me.lblInputVrefVolts1.Location = New System.Drawing.Point(144, 67)
        Me.lblInputVrefVolts1.Name = "lblInputVrefVolts1"
        Me.lblInputVrefVolts1.Size = New System.Drawing.Size(76, 20)
        Me.lblInputVrefVolts1.TabIndex = 133
        Me.lblInputVrefVolts1.Text = "x"
        Me.lblInputVrefVolts1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(60, 71)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(82, 13)
        Me.Label8.TabIndex = 134
        Me.Label8.Text = "Input Vref Volts:"
        '
        'lblInputFullScale1
        '
        Me.lblInputFullScale1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputFullScale1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputFullScale1.ForeColor = System.Drawing.Color.Blue
        Me.lblInputFullScale1.Location = New System.Drawing.Point(144, 48)
        Me.lblInputFullScale1.Name = "lblInputFullScale1"
        Me.lblInputFullScale1.Size = New System.Drawing.Size(76, 20)
        Me.lblInputFullScale1.TabIndex = 131
        Me.lblInputFullScale1.Text = "x"
        Me.lblInputFullScale1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(60, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(83, 13)
        Me.Label7.TabIndex = 132
        Me.Label7.Text = "Input Full Scale:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(381, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 26)
        Me.Label5.TabIndex = 130
        Me.Label5.Text = "ANALOG" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "INPUT 4"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(306, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 26)
        Me.Label4.TabIndex = 129
        Me.Label4.Text = "ANALOG" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "INPUT 3"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(231, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 26)
        Me.Label3.TabIndex = 128
        Me.Label3.Text = "ANALOG" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "INPUT 2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(156, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 26)
        Me.Label1.TabIndex = 127
        Me.Label1.Text = "ANALOG" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "INPUT 1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(255, 17)
        Me.Label2.TabIndex = 112
        Me.Label2.Text = "ANALOG INPUT CONFIGURATION"
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.lblPrintDate)
        Me.Panel10.Controls.Add(Me.Label20)
        Me.Panel10.Location = New System.Drawing.Point(4, 24)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(768, 24)
        Me.Panel10.TabIndex = 144
        '
        'lblPrintDate
        '
        Me.lblPrintDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrintDate.Location = New System.Drawing.Point(496, 0)
        Me.lblPrintDate.Name = "lblPrintDate"
        Me.lblPrintDate.Size = New System.Drawing.Size(262, 16)
        Me.lblPrintDate.TabIndex = 139
        Me.lblPrintDate.Text = "00/00/00"
        Me.lblPrintDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(12, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(400, 17)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "Valdarel AVC6000 Configuration Parameters"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lblMaxOutputClamp3)
        Me.Panel1.Controls.Add(Me.lblMinOutputClamp3)
        Me.Panel1.Controls.Add(Me.lblCalPoint2_2_3)
        Me.Panel1.Controls.Add(Me.lblCalPoint2_1_3)
        Me.Panel1.Controls.Add(Me.lblCalPoint1_2_3)
        Me.Panel1.Controls.Add(Me.lblCalPoint1_1_3)
        Me.Panel1.Controls.Add(Me.lblFaceVelocityFilter3)
        Me.Panel1.Controls.Add(Me.lblAirflowVolumeFilter3)
        Me.Panel1.Controls.Add(Me.lblFsOutput3)
        Me.Panel1.Controls.Add(Me.lblSignalType3)
        Me.Panel1.Controls.Add(Me.lblSignalSource3)
        Me.Panel1.Controls.Add(Me.lblMaxOutputClamp2)
        Me.Panel1.Controls.Add(Me.lblMinOutputClamp2)
        Me.Panel1.Controls.Add(Me.lblCalPoint2_2_2)
        Me.Panel1.Controls.Add(Me.lblCalPoint2_1_2)
        Me.Panel1.Controls.Add(Me.lblCalPoint1_2_2)
        Me.Panel1.Controls.Add(Me.lblCalPoint1_1_2)
        Me.Panel1.Controls.Add(Me.lblFaceVelocityFilter2)
        Me.Panel1.Controls.Add(Me.lblAirflowVolumeFilter2)
        Me.Panel1.Controls.Add(Me.lblFsOutput2)
        Me.Panel1.Controls.Add(Me.lblSignalType2)
        Me.Panel1.Controls.Add(Me.lblSignalSource2)
        Me.Panel1.Controls.Add(Me.lblMaxOutputClamp1)
        Me.Panel1.Controls.Add(Me.Label138)
        Me.Panel1.Controls.Add(Me.lblMinOutputClamp1)
        Me.Panel1.Controls.Add(Me.Label113)
        Me.Panel1.Controls.Add(Me.lblCalPoint2_2_1)
        Me.Panel1.Controls.Add(Me.Label115)
        Me.Panel1.Controls.Add(Me.lblCalPoint2_1_1)
        Me.Panel1.Controls.Add(Me.Label117)
        Me.Panel1.Controls.Add(Me.lblCalPoint1_2_1)
        Me.Panel1.Controls.Add(Me.Label119)
        Me.Panel1.Controls.Add(Me.lblCalPoint1_1_1)
        Me.Panel1.Controls.Add(Me.Label121)
        Me.Panel1.Controls.Add(Me.lblFaceVelocityFilter1)
        Me.Panel1.Controls.Add(Me.Label123)
        Me.Panel1.Controls.Add(Me.lblAirflowVolumeFilter1)
        Me.Panel1.Controls.Add(Me.Label125)
        Me.Panel1.Controls.Add(Me.lblFsOutput1)
        Me.Panel1.Controls.Add(Me.Label127)
        Me.Panel1.Controls.Add(Me.lblSignalType1)
        Me.Panel1.Controls.Add(Me.Label129)
        Me.Panel1.Controls.Add(Me.lblSignalSource1)
        Me.Panel1.Controls.Add(Me.Label131)
        Me.Panel1.Controls.Add(Me.Label132)
        Me.Panel1.Controls.Add(Me.Label133)
        Me.Panel1.Controls.Add(Me.Label134)
        Me.Panel1.Controls.Add(Me.Label91)
        Me.Panel1.Location = New System.Drawing.Point(4, 424)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(468, 272)
        Me.Panel1.TabIndex = 145
        '
        'lblMaxOutputClamp3
        '
        Me.lblMaxOutputClamp3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMaxOutputClamp3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxOutputClamp3.ForeColor = System.Drawing.Color.Blue
        Me.lblMaxOutputClamp3.Location = New System.Drawing.Point(344, 244)
        Me.lblMaxOutputClamp3.Name = "lblMaxOutputClamp3"
        Me.lblMaxOutputClamp3.Size = New System.Drawing.Size(109, 20)
        Me.lblMaxOutputClamp3.TabIndex = 258
        Me.lblMaxOutputClamp3.Text = "x"
        Me.lblMaxOutputClamp3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMinOutputClamp3
        '
        Me.lblMinOutputClamp3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMinOutputClamp3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinOutputClamp3.ForeColor = System.Drawing.Color.Blue
        Me.lblMinOutputClamp3.Location = New System.Drawing.Point(344, 225)
        Me.lblMinOutputClamp3.Name = "lblMinOutputClamp3"
        Me.lblMinOutputClamp3.Size = New System.Drawing.Size(109, 20)
        Me.lblMinOutputClamp3.TabIndex = 257
        Me.lblMinOutputClamp3.Text = "x"
        Me.lblMinOutputClamp3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCalPoint2_2_3
        '
        Me.lblCalPoint2_2_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalPoint2_2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalPoint2_2_3.ForeColor = System.Drawing.Color.Blue
        Me.lblCalPoint2_2_3.Location = New System.Drawing.Point(344, 206)
        Me.lblCalPoint2_2_3.Name = "lblCalPoint2_2_3"
        Me.lblCalPoint2_2_3.Size = New System.Drawing.Size(109, 20)
        Me.lblCalPoint2_2_3.TabIndex = 256
        Me.lblCalPoint2_2_3.Text = "x"
        Me.lblCalPoint2_2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCalPoint2_1_3
        '
        Me.lblCalPoint2_1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalPoint2_1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalPoint2_1_3.ForeColor = System.Drawing.Color.Blue
        Me.lblCalPoint2_1_3.Location = New System.Drawing.Point(344, 187)
        Me.lblCalPoint2_1_3.Name = "lblCalPoint2_1_3"
        Me.lblCalPoint2_1_3.Size = New System.Drawing.Size(109, 20)
        Me.lblCalPoint2_1_3.TabIndex = 255
        Me.lblCalPoint2_1_3.Text = "x"
        Me.lblCalPoint2_1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCalPoint1_2_3
        '
        Me.lblCalPoint1_2_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalPoint1_2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalPoint1_2_3.ForeColor = System.Drawing.Color.Blue
        Me.lblCalPoint1_2_3.Location = New System.Drawing.Point(344, 168)
        Me.lblCalPoint1_2_3.Name = "lblCalPoint1_2_3"
        Me.lblCalPoint1_2_3.Size = New System.Drawing.Size(109, 20)
        Me.lblCalPoint1_2_3.TabIndex = 254
        Me.lblCalPoint1_2_3.Text = "x"
        Me.lblCalPoint1_2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCalPoint1_1_3
        '
        Me.lblCalPoint1_1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalPoint1_1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalPoint1_1_3.ForeColor = System.Drawing.Color.Blue
        Me.lblCalPoint1_1_3.Location = New System.Drawing.Point(344, 149)
        Me.lblCalPoint1_1_3.Name = "lblCalPoint1_1_3"
        Me.lblCalPoint1_1_3.Size = New System.Drawing.Size(109, 20)
        Me.lblCalPoint1_1_3.TabIndex = 253
        Me.lblCalPoint1_1_3.Text = "x"
        Me.lblCalPoint1_1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFaceVelocityFilter3
        '
        Me.lblFaceVelocityFilter3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFaceVelocityFilter3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFaceVelocityFilter3.ForeColor = System.Drawing.Color.Blue
        Me.lblFaceVelocityFilter3.Location = New System.Drawing.Point(344, 130)
        Me.lblFaceVelocityFilter3.Name = "lblFaceVelocityFilter3"
        Me.lblFaceVelocityFilter3.Size = New System.Drawing.Size(109, 20)
        Me.lblFaceVelocityFilter3.TabIndex = 252
        Me.lblFaceVelocityFilter3.Text = "x"
        Me.lblFaceVelocityFilter3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAirflowVolumeFilter3
        '
        Me.lblAirflowVolumeFilter3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAirflowVolumeFilter3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAirflowVolumeFilter3.ForeColor = System.Drawing.Color.Blue
        Me.lblAirflowVolumeFilter3.Location = New System.Drawing.Point(344, 111)
        Me.lblAirflowVolumeFilter3.Name = "lblAirflowVolumeFilter3"
        Me.lblAirflowVolumeFilter3.Size = New System.Drawing.Size(109, 20)
        Me.lblAirflowVolumeFilter3.TabIndex = 251
        Me.lblAirflowVolumeFilter3.Text = "x"
        Me.lblAirflowVolumeFilter3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFsOutput3
        '
        Me.lblFsOutput3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFsOutput3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFsOutput3.ForeColor = System.Drawing.Color.Blue
        Me.lblFsOutput3.Location = New System.Drawing.Point(344, 92)
        Me.lblFsOutput3.Name = "lblFsOutput3"
        Me.lblFsOutput3.Size = New System.Drawing.Size(109, 20)
        Me.lblFsOutput3.TabIndex = 250
        Me.lblFsOutput3.Text = "x"
        Me.lblFsOutput3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSignalType3
        '
        Me.lblSignalType3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSignalType3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSignalType3.ForeColor = System.Drawing.Color.Blue
        Me.lblSignalType3.Location = New System.Drawing.Point(344, 73)
        Me.lblSignalType3.Name = "lblSignalType3"
        Me.lblSignalType3.Size = New System.Drawing.Size(109, 20)
        Me.lblSignalType3.TabIndex = 249
        Me.lblSignalType3.Text = "x"
        Me.lblSignalType3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSignalSource3
        '
        Me.lblSignalSource3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSignalSource3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSignalSource3.ForeColor = System.Drawing.Color.Blue
        Me.lblSignalSource3.Location = New System.Drawing.Point(344, 54)
        Me.lblSignalSource3.Name = "lblSignalSource3"
        Me.lblSignalSource3.Size = New System.Drawing.Size(109, 20)
        Me.lblSignalSource3.TabIndex = 248
        Me.lblSignalSource3.Text = "x"
        Me.lblSignalSource3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMaxOutputClamp2
        '
        Me.lblMaxOutputClamp2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMaxOutputClamp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxOutputClamp2.ForeColor = System.Drawing.Color.Blue
        Me.lblMaxOutputClamp2.Location = New System.Drawing.Point(231, 244)
        Me.lblMaxOutputClamp2.Name = "lblMaxOutputClamp2"
        Me.lblMaxOutputClamp2.Size = New System.Drawing.Size(113, 20)
        Me.lblMaxOutputClamp2.TabIndex = 247
        Me.lblMaxOutputClamp2.Text = "x"
        Me.lblMaxOutputClamp2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMinOutputClamp2
        '
        Me.lblMinOutputClamp2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMinOutputClamp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinOutputClamp2.ForeColor = System.Drawing.Color.Blue
        Me.lblMinOutputClamp2.Location = New System.Drawing.Point(231, 225)
        Me.lblMinOutputClamp2.Name = "lblMinOutputClamp2"
        Me.lblMinOutputClamp2.Size = New System.Drawing.Size(113, 20)
        Me.lblMinOutputClamp2.TabIndex = 246
        Me.lblMinOutputClamp2.Text = "x"
        Me.lblMinOutputClamp2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCalPoint2_2_2
        '
        Me.lblCalPoint2_2_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalPoint2_2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalPoint2_2_2.ForeColor = System.Drawing.Color.Blue
        Me.lblCalPoint2_2_2.Location = New System.Drawing.Point(231, 206)
        Me.lblCalPoint2_2_2.Name = "lblCalPoint2_2_2"
        Me.lblCalPoint2_2_2.Size = New System.Drawing.Size(113, 20)
        Me.lblCalPoint2_2_2.TabIndex = 245
        Me.lblCalPoint2_2_2.Text = "x"
        Me.lblCalPoint2_2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCalPoint2_1_2
        '
        Me.lblCalPoint2_1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalPoint2_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalPoint2_1_2.ForeColor = System.Drawing.Color.Blue
        Me.lblCalPoint2_1_2.Location = New System.Drawing.Point(231, 187)
        Me.lblCalPoint2_1_2.Name = "lblCalPoint2_1_2"
        Me.lblCalPoint2_1_2.Size = New System.Drawing.Size(113, 20)
        Me.lblCalPoint2_1_2.TabIndex = 244
        Me.lblCalPoint2_1_2.Text = "x"
        Me.lblCalPoint2_1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCalPoint1_2_2
        '
        Me.lblCalPoint1_2_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalPoint1_2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalPoint1_2_2.ForeColor = System.Drawing.Color.Blue
        Me.lblCalPoint1_2_2.Location = New System.Drawing.Point(231, 168)
        Me.lblCalPoint1_2_2.Name = "lblCalPoint1_2_2"
        Me.lblCalPoint1_2_2.Size = New System.Drawing.Size(113, 20)
        Me.lblCalPoint1_2_2.TabIndex = 243
        Me.lblCalPoint1_2_2.Text = "x"
        Me.lblCalPoint1_2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCalPoint1_1_2
        '
        Me.lblCalPoint1_1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalPoint1_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalPoint1_1_2.ForeColor = System.Drawing.Color.Blue
        Me.lblCalPoint1_1_2.Location = New System.Drawing.Point(231, 149)
        Me.lblCalPoint1_1_2.Name = "lblCalPoint1_1_2"
        Me.lblCalPoint1_1_2.Size = New System.Drawing.Size(113, 20)
        Me.lblCalPoint1_1_2.TabIndex = 242
        Me.lblCalPoint1_1_2.Text = "x"
        Me.lblCalPoint1_1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFaceVelocityFilter2
        '
        Me.lblFaceVelocityFilter2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFaceVelocityFilter2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFaceVelocityFilter2.ForeColor = System.Drawing.Color.Blue
        Me.lblFaceVelocityFilter2.Location = New System.Drawing.Point(231, 130)
        Me.lblFaceVelocityFilter2.Name = "lblFaceVelocityFilter2"
        Me.lblFaceVelocityFilter2.Size = New System.Drawing.Size(113, 20)
        Me.lblFaceVelocityFilter2.TabIndex = 241
        Me.lblFaceVelocityFilter2.Text = "x"
        Me.lblFaceVelocityFilter2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAirflowVolumeFilter2
        '
        Me.lblAirflowVolumeFilter2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAirflowVolumeFilter2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAirflowVolumeFilter2.ForeColor = System.Drawing.Color.Blue
        Me.lblAirflowVolumeFilter2.Location = New System.Drawing.Point(231, 111)
        Me.lblAirflowVolumeFilter2.Name = "lblAirflowVolumeFilter2"
        Me.lblAirflowVolumeFilter2.Size = New System.Drawing.Size(113, 20)
        Me.lblAirflowVolumeFilter2.TabIndex = 240
        Me.lblAirflowVolumeFilter2.Text = "x"
        Me.lblAirflowVolumeFilter2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFsOutput2
        '
        Me.lblFsOutput2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFsOutput2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFsOutput2.ForeColor = System.Drawing.Color.Blue
        Me.lblFsOutput2.Location = New System.Drawing.Point(231, 92)
        Me.lblFsOutput2.Name = "lblFsOutput2"
        Me.lblFsOutput2.Size = New System.Drawing.Size(113, 20)
        Me.lblFsOutput2.TabIndex = 239
        Me.lblFsOutput2.Text = "x"
        Me.lblFsOutput2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSignalType2
        '
        Me.lblSignalType2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSignalType2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSignalType2.ForeColor = System.Drawing.Color.Blue
        Me.lblSignalType2.Location = New System.Drawing.Point(231, 73)
        Me.lblSignalType2.Name = "lblSignalType2"
        Me.lblSignalType2.Size = New System.Drawing.Size(113, 20)
        Me.lblSignalType2.TabIndex = 238
        Me.lblSignalType2.Text = "x"
        Me.lblSignalType2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSignalSource2
        '
        Me.lblSignalSource2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSignalSource2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSignalSource2.ForeColor = System.Drawing.Color.Blue
        Me.lblSignalSource2.Location = New System.Drawing.Point(231, 54)
        Me.lblSignalSource2.Name = "lblSignalSource2"
        Me.lblSignalSource2.Size = New System.Drawing.Size(113, 20)
        Me.lblSignalSource2.TabIndex = 237
        Me.lblSignalSource2.Text = "x"
        Me.lblSignalSource2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMaxOutputClamp1
        '
        Me.lblMaxOutputClamp1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMaxOutputClamp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxOutputClamp1.ForeColor = System.Drawing.Color.Blue
        Me.lblMaxOutputClamp1.Location = New System.Drawing.Point(120, 244)
        Me.lblMaxOutputClamp1.Name = "lblMaxOutputClamp1"
        Me.lblMaxOutputClamp1.Size = New System.Drawing.Size(112, 20)
        Me.lblMaxOutputClamp1.TabIndex = 235
        Me.lblMaxOutputClamp1.Text = "x"
        Me.lblMaxOutputClamp1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(20, 248)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(97, 13)
        Me.Label138.TabIndex = 236
        Me.Label138.Text = "Max Output Clamp:"
        '
        'lblMinOutputClamp1
        '
        Me.lblMinOutputClamp1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMinOutputClamp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinOutputClamp1.ForeColor = System.Drawing.Color.Blue
        Me.lblMinOutputClamp1.Location = New System.Drawing.Point(120, 225)
        Me.lblMinOutputClamp1.Name = "lblMinOutputClamp1"
        Me.lblMinOutputClamp1.Size = New System.Drawing.Size(112, 20)
        Me.lblMinOutputClamp1.TabIndex = 213
        Me.lblMinOutputClamp1.Text = "x"
        Me.lblMinOutputClamp1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(24, 229)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(94, 13)
        Me.Label113.TabIndex = 214
        Me.Label113.Text = "Min Output Clamp:"
        '
        'lblCalPoint2_2_1
        '
        Me.lblCalPoint2_2_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalPoint2_2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalPoint2_2_1.ForeColor = System.Drawing.Color.Blue
        Me.lblCalPoint2_2_1.Location = New System.Drawing.Point(120, 206)
        Me.lblCalPoint2_2_1.Name = "lblCalPoint2_2_1"
        Me.lblCalPoint2_2_1.Size = New System.Drawing.Size(112, 20)
        Me.lblCalPoint2_2_1.TabIndex = 211
        Me.lblCalPoint2_2_1.Text = "x"
        Me.lblCalPoint2_2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(44, 210)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(73, 13)
        Me.Label115.TabIndex = 212
        Me.Label115.Text = "Cal. Point 2.2:"
        '
        'lblCalPoint2_1_1
        '
        Me.lblCalPoint2_1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalPoint2_1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalPoint2_1_1.ForeColor = System.Drawing.Color.Blue
        Me.lblCalPoint2_1_1.Location = New System.Drawing.Point(120, 187)
        Me.lblCalPoint2_1_1.Name = "lblCalPoint2_1_1"
        Me.lblCalPoint2_1_1.Size = New System.Drawing.Size(112, 20)
        Me.lblCalPoint2_1_1.TabIndex = 209
        Me.lblCalPoint2_1_1.Text = "x"
        Me.lblCalPoint2_1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(44, 191)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(73, 13)
        Me.Label117.TabIndex = 210
        Me.Label117.Text = "Cal. Point 2.1:"
        '
        'lblCalPoint1_2_1
        '
        Me.lblCalPoint1_2_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalPoint1_2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalPoint1_2_1.ForeColor = System.Drawing.Color.Blue
        Me.lblCalPoint1_2_1.Location = New System.Drawing.Point(120, 168)
        Me.lblCalPoint1_2_1.Name = "lblCalPoint1_2_1"
        Me.lblCalPoint1_2_1.Size = New System.Drawing.Size(112, 20)
        Me.lblCalPoint1_2_1.TabIndex = 207
        Me.lblCalPoint1_2_1.Text = "x"
        Me.lblCalPoint1_2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(44, 172)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(73, 13)
        Me.Label119.TabIndex = 208
        Me.Label119.Text = "Cal. Point 1.2:"
        '
        'lblCalPoint1_1_1
        '
        Me.lblCalPoint1_1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalPoint1_1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalPoint1_1_1.ForeColor = System.Drawing.Color.Blue
        Me.lblCalPoint1_1_1.Location = New System.Drawing.Point(120, 149)
        Me.lblCalPoint1_1_1.Name = "lblCalPoint1_1_1"
        Me.lblCalPoint1_1_1.Size = New System.Drawing.Size(112, 20)
        Me.lblCalPoint1_1_1.TabIndex = 205
        Me.lblCalPoint1_1_1.Text = "x"
        Me.lblCalPoint1_1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(45, 153)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(73, 13)
        Me.Label121.TabIndex = 206
        Me.Label121.Text = "Cal. Point 1.1:"
        '
        'lblFaceVelocityFilter1
        '
        Me.lblFaceVelocityFilter1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFaceVelocityFilter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFaceVelocityFilter1.ForeColor = System.Drawing.Color.Blue
        Me.lblFaceVelocityFilter1.Location = New System.Drawing.Point(120, 130)
        Me.lblFaceVelocityFilter1.Name = "lblFaceVelocityFilter1"
        Me.lblFaceVelocityFilter1.Size = New System.Drawing.Size(112, 20)
        Me.lblFaceVelocityFilter1.TabIndex = 203
        Me.lblFaceVelocityFilter1.Text = "x"
        Me.lblFaceVelocityFilter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(18, 134)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(99, 13)
        Me.Label123.TabIndex = 204
        Me.Label123.Text = "Face Velocity Filter:"
        '
        'lblAirflowVolumeFilter1
        '
        Me.lblAirflowVolumeFilter1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAirflowVolumeFilter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAirflowVolumeFilter1.ForeColor = System.Drawing.Color.Blue
        Me.lblAirflowVolumeFilter1.Location = New System.Drawing.Point(120, 111)
        Me.lblAirflowVolumeFilter1.Name = "lblAirflowVolumeFilter1"
        Me.lblAirflowVolumeFilter1.Size = New System.Drawing.Size(112, 20)
        Me.lblAirflowVolumeFilter1.TabIndex = 201
        Me.lblAirflowVolumeFilter1.Text = "x"
        Me.lblAirflowVolumeFilter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(13, 115)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(104, 13)
        Me.Label125.TabIndex = 202
        Me.Label125.Text = "Airflow Volume Filter:"
        '
        'lblFsOutput1
        '
        Me.lblFsOutput1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFsOutput1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFsOutput1.ForeColor = System.Drawing.Color.Blue
        Me.lblFsOutput1.Location = New System.Drawing.Point(120, 92)
        Me.lblFsOutput1.Name = "lblFsOutput1"
        Me.lblFsOutput1.Size = New System.Drawing.Size(112, 20)
        Me.lblFsOutput1.TabIndex = 199
        Me.lblFsOutput1.Text = "x"
        Me.lblFsOutput1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(60, 96)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(58, 13)
        Me.Label127.TabIndex = 200
        Me.Label127.Text = "FS Output:"
        '
        'lblSignalType1
        '
        Me.lblSignalType1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSignalType1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSignalType1.ForeColor = System.Drawing.Color.Blue
        Me.lblSignalType1.Location = New System.Drawing.Point(120, 73)
        Me.lblSignalType1.Name = "lblSignalType1"
        Me.lblSignalType1.Size = New System.Drawing.Size(112, 20)
        Me.lblSignalType1.TabIndex = 197
        Me.lblSignalType1.Text = "x"
        Me.lblSignalType1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(52, 77)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(66, 13)
        Me.Label129.TabIndex = 198
        Me.Label129.Text = "Signal Type:"
        '
        'lblSignalSource1
        '
        Me.lblSignalSource1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSignalSource1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSignalSource1.ForeColor = System.Drawing.Color.Blue
        Me.lblSignalSource1.Location = New System.Drawing.Point(120, 54)
        Me.lblSignalSource1.Name = "lblSignalSource1"
        Me.lblSignalSource1.Size = New System.Drawing.Size(112, 20)
        Me.lblSignalSource1.TabIndex = 195
        Me.lblSignalSource1.Text = "x"
        Me.lblSignalSource1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(42, 58)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(76, 13)
        Me.Label131.TabIndex = 196
        Me.Label131.Text = "Signal Source:"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(364, 21)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(61, 26)
        Me.Label132.TabIndex = 194
        Me.Label132.Text = "ANALOG" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OUTPUT 3"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(256, 21)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(61, 26)
        Me.Label133.TabIndex = 193
        Me.Label133.Text = "ANALOG" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OUTPUT 2"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(144, 22)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(61, 26)
        Me.Label134.TabIndex = 192
        Me.Label134.Text = "ANALOG" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OUTPUT 1"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(4, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(273, 17)
        Me.Label91.TabIndex = 113
        Me.Label91.Text = "ANALOG OUTPUT CONFIGURATION"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label153)
        Me.Panel3.Controls.Add(Me.Label142)
        Me.Panel3.Controls.Add(Me.lblCloseValveWhenSPCFM)
        Me.Panel3.Controls.Add(Me.Label151)
        Me.Panel3.Controls.Add(Me.Label143)
        Me.Panel3.Controls.Add(Me.lblControlValueI)
        Me.Panel3.Controls.Add(Me.Label173)
        Me.Panel3.Controls.Add(Me.Label155)
        Me.Panel3.Controls.Add(Me.Label168)
        Me.Panel3.Controls.Add(Me.lblControlValueP)
        Me.Panel3.Controls.Add(Me.lblDTuneLowDPp)
        Me.Panel3.Controls.Add(Me.Label157)
        Me.Panel3.Controls.Add(Me.Label169)
        Me.Panel3.Controls.Add(Me.lblPercentControlOutputMax)
        Me.Panel3.Controls.Add(Me.lblDTuneHighDPp)
        Me.Panel3.Controls.Add(Me.Label159)
        Me.Panel3.Controls.Add(Me.lblDtuneFilterI)
        Me.Panel3.Controls.Add(Me.lblPercentControlOutputMin)
        Me.Panel3.Controls.Add(Me.Label174)
        Me.Panel3.Controls.Add(Me.Label161)
        Me.Panel3.Controls.Add(Me.lblDtuneFilterP)
        Me.Panel3.Controls.Add(Me.lblPercentDeadband)
        Me.Panel3.Controls.Add(Me.lblDTuneLowKp)
        Me.Panel3.Controls.Add(Me.Label163)
        Me.Panel3.Controls.Add(Me.Label185)
        Me.Panel3.Controls.Add(Me.lblSetpointOffset)
        Me.Panel3.Controls.Add(Me.lblDTuneHighKp)
        Me.Panel3.Controls.Add(Me.Label165)
        Me.Panel3.Controls.Add(Me.Label186)
        Me.Panel3.Controls.Add(Me.lblPIDControlAction)
        Me.Panel3.Controls.Add(Me.Label177)
        Me.Panel3.Controls.Add(Me.Label167)
        Me.Panel3.Controls.Add(Me.Label179)
        Me.Panel3.Controls.Add(Me.Label150)
        Me.Panel3.Controls.Add(Me.Label178)
        Me.Panel3.Controls.Add(Me.Label139)
        Me.Panel3.Controls.Add(Me.Label180)
        Me.Panel3.Controls.Add(Me.lblDTuneLowKi)
        Me.Panel3.Controls.Add(Me.lblDTuneLowDPi)
        Me.Panel3.Controls.Add(Me.lblDTuneHighDPi)
        Me.Panel3.Controls.Add(Me.lblDTuneHighKi)
        Me.Panel3.Location = New System.Drawing.Point(472, 48)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(300, 376)
        Me.Panel3.TabIndex = 146
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(79, 172)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(85, 13)
        Me.Label153.TabIndex = 162
        Me.Label153.Text = "Control Value (I):"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(144, 324)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(32, 13)
        Me.Label142.TabIndex = 187
        Me.Label142.Text = "High:"
        '
        'lblCloseValveWhenSPCFM
        '
        Me.lblCloseValveWhenSPCFM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCloseValveWhenSPCFM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCloseValveWhenSPCFM.ForeColor = System.Drawing.Color.Blue
        Me.lblCloseValveWhenSPCFM.Location = New System.Drawing.Point(167, 187)
        Me.lblCloseValveWhenSPCFM.Name = "lblCloseValveWhenSPCFM"
        Me.lblCloseValveWhenSPCFM.Size = New System.Drawing.Size(76, 20)
        Me.lblCloseValveWhenSPCFM.TabIndex = 161
        Me.lblCloseValveWhenSPCFM.Text = "x"
        Me.lblCloseValveWhenSPCFM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(8, 228)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(165, 13)
        Me.Label151.TabIndex = 134
        Me.Label151.Text = "Dynamic Tuning Parameters"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(147, 305)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(30, 13)
        Me.Label143.TabIndex = 186
        Me.Label143.Text = "Low:"
        '
        'lblControlValueI
        '
        Me.lblControlValueI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblControlValueI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblControlValueI.ForeColor = System.Drawing.Color.Blue
        Me.lblControlValueI.Location = New System.Drawing.Point(167, 168)
        Me.lblControlValueI.Name = "lblControlValueI"
        Me.lblControlValueI.Size = New System.Drawing.Size(76, 20)
        Me.lblControlValueI.TabIndex = 159
        Me.lblControlValueI.Text = "x"
        Me.lblControlValueI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.Location = New System.Drawing.Point(40, 260)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(81, 13)
        Me.Label173.TabIndex = 164
        Me.Label173.Text = "Prop. (P) Scaler"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(12, 191)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(155, 13)
        Me.Label155.TabIndex = 160
        Me.Label155.Text = "Close Valve When SP < (CFM):"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(160, 343)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(38, 13)
        Me.Label168.TabIndex = 185
        Me.Label168.Text = "I Filter:"
        '
        'lblControlValueP
        '
        Me.lblControlValueP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblControlValueP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblControlValueP.ForeColor = System.Drawing.Color.Blue
        Me.lblControlValueP.Location = New System.Drawing.Point(167, 149)
        Me.lblControlValueP.Name = "lblControlValueP"
        Me.lblControlValueP.Size = New System.Drawing.Size(76, 20)
        Me.lblControlValueP.TabIndex = 157
        Me.lblControlValueP.Text = "x"
        Me.lblControlValueP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDTuneLowDPp
        '
        Me.lblDTuneLowDPp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDTuneLowDPp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDTuneLowDPp.ForeColor = System.Drawing.Color.Blue
        Me.lblDTuneLowDPp.Location = New System.Drawing.Point(39, 300)
        Me.lblDTuneLowDPp.Name = "lblDTuneLowDPp"
        Me.lblDTuneLowDPp.Size = New System.Drawing.Size(49, 20)
        Me.lblDTuneLowDPp.TabIndex = 163
        Me.lblDTuneLowDPp.Text = "x"
        Me.lblDTuneLowDPp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(75, 153)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(89, 13)
        Me.Label157.TabIndex = 158
        Me.Label157.Text = "Control Value (P):"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(16, 342)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(42, 13)
        Me.Label169.TabIndex = 184
        Me.Label169.Text = "P Filter:"
        '
        'lblPercentControlOutputMax
        '
        Me.lblPercentControlOutputMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPercentControlOutputMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentControlOutputMax.ForeColor = System.Drawing.Color.Blue
        Me.lblPercentControlOutputMax.Location = New System.Drawing.Point(167, 130)
        Me.lblPercentControlOutputMax.Name = "lblPercentControlOutputMax"
        Me.lblPercentControlOutputMax.Size = New System.Drawing.Size(76, 20)
        Me.lblPercentControlOutputMax.TabIndex = 155
        Me.lblPercentControlOutputMax.Text = "x"
        Me.lblPercentControlOutputMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDTuneHighDPp
        '
        Me.lblDTuneHighDPp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDTuneHighDPp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDTuneHighDPp.ForeColor = System.Drawing.Color.Blue
        Me.lblDTuneHighDPp.Location = New System.Drawing.Point(39, 319)
        Me.lblDTuneHighDPp.Name = "lblDTuneHighDPp"
        Me.lblDTuneHighDPp.Size = New System.Drawing.Size(49, 20)
        Me.lblDTuneHighDPp.TabIndex = 165
        Me.lblDTuneHighDPp.Text = "x"
        Me.lblDTuneHighDPp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(52, 134)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(112, 13)
        Me.Label159.TabIndex = 156
        Me.Label159.Text = "% Control Output Max:"
        '
        'lblDtuneFilterI
        '
        Me.lblDtuneFilterI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDtuneFilterI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDtuneFilterI.ForeColor = System.Drawing.Color.Blue
        Me.lblDtuneFilterI.Location = New System.Drawing.Point(200, 339)
        Me.lblDtuneFilterI.Name = "lblDtuneFilterI"
        Me.lblDtuneFilterI.Size = New System.Drawing.Size(56, 20)
        Me.lblDtuneFilterI.TabIndex = 183
        Me.lblDtuneFilterI.Text = "x"
        Me.lblDtuneFilterI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPercentControlOutputMin
        '
        Me.lblPercentControlOutputMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPercentControlOutputMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentControlOutputMin.ForeColor = System.Drawing.Color.Blue
        Me.lblPercentControlOutputMin.Location = New System.Drawing.Point(167, 111)
        Me.lblPercentControlOutputMin.Name = "lblPercentControlOutputMin"
        Me.lblPercentControlOutputMin.Size = New System.Drawing.Size(76, 20)
        Me.lblPercentControlOutputMin.TabIndex = 153
        Me.lblPercentControlOutputMin.Text = "x"
        Me.lblPercentControlOutputMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.Location = New System.Drawing.Point(175, 260)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(87, 13)
        Me.Label174.TabIndex = 169
        Me.Label174.Text = "Integral (I) Scaler"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(56, 115)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(109, 13)
        Me.Label161.TabIndex = 154
        Me.Label161.Text = "% Control Output Min:"
        '
        'lblDtuneFilterP
        '
        Me.lblDtuneFilterP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDtuneFilterP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDtuneFilterP.ForeColor = System.Drawing.Color.Blue
        Me.lblDtuneFilterP.Location = New System.Drawing.Point(60, 338)
        Me.lblDtuneFilterP.Name = "lblDtuneFilterP"
        Me.lblDtuneFilterP.Size = New System.Drawing.Size(56, 20)
        Me.lblDtuneFilterP.TabIndex = 182
        Me.lblDtuneFilterP.Text = "x"
        Me.lblDtuneFilterP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPercentDeadband
        '
        Me.lblPercentDeadband.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPercentDeadband.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentDeadband.ForeColor = System.Drawing.Color.Blue
        Me.lblPercentDeadband.Location = New System.Drawing.Point(167, 92)
        Me.lblPercentDeadband.Name = "lblPercentDeadband"
        Me.lblPercentDeadband.Size = New System.Drawing.Size(76, 20)
        Me.lblPercentDeadband.TabIndex = 151
        Me.lblPercentDeadband.Text = "x"
        Me.lblPercentDeadband.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDTuneLowKp
        '
        Me.lblDTuneLowKp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDTuneLowKp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDTuneLowKp.ForeColor = System.Drawing.Color.Blue
        Me.lblDTuneLowKp.Location = New System.Drawing.Point(84, 300)
        Me.lblDTuneLowKp.Name = "lblDTuneLowKp"
        Me.lblDTuneLowKp.Size = New System.Drawing.Size(50, 20)
        Me.lblDTuneLowKp.TabIndex = 170
        Me.lblDTuneLowKp.Text = "x"
        Me.lblDTuneLowKp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(94, 96)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(71, 13)
        Me.Label163.TabIndex = 152
        Me.Label163.Text = "% Deadband:"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(6, 322)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(32, 13)
        Me.Label185.TabIndex = 181
        Me.Label185.Text = "High:"
        '
        'lblSetpointOffset
        '
        Me.lblSetpointOffset.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSetpointOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetpointOffset.ForeColor = System.Drawing.Color.Blue
        Me.lblSetpointOffset.Location = New System.Drawing.Point(167, 73)
        Me.lblSetpointOffset.Name = "lblSetpointOffset"
        Me.lblSetpointOffset.Size = New System.Drawing.Size(76, 20)
        Me.lblSetpointOffset.TabIndex = 149
        Me.lblSetpointOffset.Text = "x"
        Me.lblSetpointOffset.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDTuneHighKp
        '
        Me.lblDTuneHighKp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDTuneHighKp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDTuneHighKp.ForeColor = System.Drawing.Color.Blue
        Me.lblDTuneHighKp.Location = New System.Drawing.Point(84, 319)
        Me.lblDTuneHighKp.Name = "lblDTuneHighKp"
        Me.lblDTuneHighKp.Size = New System.Drawing.Size(50, 20)
        Me.lblDTuneHighKp.TabIndex = 171
        Me.lblDTuneHighKp.Text = "x"
        Me.lblDTuneHighKp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(84, 77)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(80, 13)
        Me.Label165.TabIndex = 150
        Me.Label165.Text = "Setpoint Offset:"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(8, 303)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(30, 13)
        Me.Label186.TabIndex = 180
        Me.Label186.Text = "Low:"
        '
        'lblPIDControlAction
        '
        Me.lblPIDControlAction.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPIDControlAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPIDControlAction.ForeColor = System.Drawing.Color.Blue
        Me.lblPIDControlAction.Location = New System.Drawing.Point(167, 54)
        Me.lblPIDControlAction.Name = "lblPIDControlAction"
        Me.lblPIDControlAction.Size = New System.Drawing.Size(76, 20)
        Me.lblPIDControlAction.TabIndex = 147
        Me.lblPIDControlAction.Text = "x"
        Me.lblPIDControlAction.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(36, 284)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(50, 13)
        Me.Label177.TabIndex = 172
        Me.Label177.Text = "DP (""wc)"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(67, 58)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(97, 13)
        Me.Label167.TabIndex = 148
        Me.Label167.Text = "PID Control Action:"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(236, 285)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(34, 13)
        Me.Label179.TabIndex = 179
        Me.Label179.Text = "Int. (I)"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(4, 30)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(168, 13)
        Me.Label150.TabIndex = 133
        Me.Label150.Text = "Standard Tuning Parameters"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.Location = New System.Drawing.Point(88, 284)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(45, 13)
        Me.Label178.TabIndex = 173
        Me.Label178.Text = "Gain (P)"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(4, 0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(286, 17)
        Me.Label139.TabIndex = 113
        Me.Label139.Text = "CONTROLLER TUNING PARAMETERS"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.Location = New System.Drawing.Point(178, 285)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(50, 13)
        Me.Label180.TabIndex = 178
        Me.Label180.Text = "DP (""wc)"
        '
        'lblDTuneLowKi
        '
        Me.lblDTuneLowKi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDTuneLowKi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDTuneLowKi.ForeColor = System.Drawing.Color.Blue
        Me.lblDTuneLowKi.Location = New System.Drawing.Point(228, 301)
        Me.lblDTuneLowKi.Name = "lblDTuneLowKi"
        Me.lblDTuneLowKi.Size = New System.Drawing.Size(51, 20)
        Me.lblDTuneLowKi.TabIndex = 176
        Me.lblDTuneLowKi.Text = "x"
        Me.lblDTuneLowKi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDTuneLowDPi
        '
        Me.lblDTuneLowDPi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDTuneLowDPi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDTuneLowDPi.ForeColor = System.Drawing.Color.Blue
        Me.lblDTuneLowDPi.Location = New System.Drawing.Point(178, 301)
        Me.lblDTuneLowDPi.Name = "lblDTuneLowDPi"
        Me.lblDTuneLowDPi.Size = New System.Drawing.Size(50, 20)
        Me.lblDTuneLowDPi.TabIndex = 174
        Me.lblDTuneLowDPi.Text = "x"
        Me.lblDTuneLowDPi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDTuneHighDPi
        '
        Me.lblDTuneHighDPi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDTuneHighDPi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDTuneHighDPi.ForeColor = System.Drawing.Color.Blue
        Me.lblDTuneHighDPi.Location = New System.Drawing.Point(178, 320)
        Me.lblDTuneHighDPi.Name = "lblDTuneHighDPi"
        Me.lblDTuneHighDPi.Size = New System.Drawing.Size(50, 20)
        Me.lblDTuneHighDPi.TabIndex = 175
        Me.lblDTuneHighDPi.Text = "x"
        Me.lblDTuneHighDPi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDTuneHighKi
        '
        Me.lblDTuneHighKi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDTuneHighKi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDTuneHighKi.ForeColor = System.Drawing.Color.Blue
        Me.lblDTuneHighKi.Location = New System.Drawing.Point(228, 320)
        Me.lblDTuneHighKi.Name = "lblDTuneHighKi"
        Me.lblDTuneHighKi.Size = New System.Drawing.Size(51, 20)
        Me.lblDTuneHighKi.TabIndex = 177
        Me.lblDTuneHighKi.Text = "x"
        Me.lblDTuneHighKi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.lblFaceVelocityFilterFiFo)
        Me.Panel4.Controls.Add(Me.Label189)
        Me.Panel4.Controls.Add(Me.lblAirflowVolumeFilterFiFo)
        Me.Panel4.Controls.Add(Me.Label191)
        Me.Panel4.Controls.Add(Me.lblFaceVelocityFilterNorverix)
        Me.Panel4.Controls.Add(Me.Label193)
        Me.Panel4.Controls.Add(Me.lblAirflowVolumeFilterNorverix)
        Me.Panel4.Controls.Add(Me.Label195)
        Me.Panel4.Controls.Add(Me.Label140)
        Me.Panel4.Location = New System.Drawing.Point(472, 424)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(300, 116)
        Me.Panel4.TabIndex = 147
        '
        'lblFaceVelocityFilterFiFo
        '
        Me.lblFaceVelocityFilterFiFo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFaceVelocityFilterFiFo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFaceVelocityFilterFiFo.ForeColor = System.Drawing.Color.Blue
        Me.lblFaceVelocityFilterFiFo.Location = New System.Drawing.Point(176, 80)
        Me.lblFaceVelocityFilterFiFo.Name = "lblFaceVelocityFilterFiFo"
        Me.lblFaceVelocityFilterFiFo.Size = New System.Drawing.Size(76, 20)
        Me.lblFaceVelocityFilterFiFo.TabIndex = 251
        Me.lblFaceVelocityFilterFiFo.Text = "x"
        Me.lblFaceVelocityFilterFiFo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.Location = New System.Drawing.Point(46, 84)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(128, 13)
        Me.Label189.TabIndex = 252
        Me.Label189.Text = "Face Velocity Filter (FiFo):"
        '
        'lblAirflowVolumeFilterFiFo
        '
        Me.lblAirflowVolumeFilterFiFo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAirflowVolumeFilterFiFo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAirflowVolumeFilterFiFo.ForeColor = System.Drawing.Color.Blue
        Me.lblAirflowVolumeFilterFiFo.Location = New System.Drawing.Point(176, 42)
        Me.lblAirflowVolumeFilterFiFo.Name = "lblAirflowVolumeFilterFiFo"
        Me.lblAirflowVolumeFilterFiFo.Size = New System.Drawing.Size(76, 20)
        Me.lblAirflowVolumeFilterFiFo.TabIndex = 249
        Me.lblAirflowVolumeFilterFiFo.Text = "x"
        Me.lblAirflowVolumeFilterFiFo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(40, 46)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(133, 13)
        Me.Label191.TabIndex = 250
        Me.Label191.Text = "Airflow Volume Filter (FiFo):"
        '
        'lblFaceVelocityFilterNorverix
        '
        Me.lblFaceVelocityFilterNorverix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFaceVelocityFilterNorverix.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFaceVelocityFilterNorverix.ForeColor = System.Drawing.Color.Blue
        Me.lblFaceVelocityFilterNorverix.Location = New System.Drawing.Point(176, 61)
        Me.lblFaceVelocityFilterNorverix.Name = "lblFaceVelocityFilterNorverix"
        Me.lblFaceVelocityFilterNorverix.Size = New System.Drawing.Size(76, 20)
        Me.lblFaceVelocityFilterNorverix.TabIndex = 247
        Me.lblFaceVelocityFilterNorverix.Text = "x"
        Me.lblFaceVelocityFilterNorverix.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.Location = New System.Drawing.Point(33, 65)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(141, 13)
        Me.Label193.TabIndex = 248
        Me.Label193.Text = "Face Velocity Filter (Norverix):"
        '
        'lblAirflowVolumeFilterNorverix
        '
        Me.lblAirflowVolumeFilterNorverix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAirflowVolumeFilterNorverix.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAirflowVolumeFilterNorverix.ForeColor = System.Drawing.Color.Blue
        Me.lblAirflowVolumeFilterNorverix.Location = New System.Drawing.Point(176, 23)
        Me.lblAirflowVolumeFilterNorverix.Name = "lblAirflowVolumeFilterNorverix"
        Me.lblAirflowVolumeFilterNorverix.Size = New System.Drawing.Size(76, 20)
        Me.lblAirflowVolumeFilterNorverix.TabIndex = 245
        Me.lblAirflowVolumeFilterNorverix.Text = "x"
        Me.lblAirflowVolumeFilterNorverix.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.Location = New System.Drawing.Point(28, 27)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(146, 13)
        Me.Label195.TabIndex = 246
        Me.Label195.Text = "Airflow Volume Filter (Norverix):"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(4, 0)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(154, 17)
        Me.Label140.TabIndex = 113
        Me.Label140.Text = "DISPLAY (AFC5000)"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.lblHoodSashType)
        Me.Panel5.Controls.Add(Me.Label32)
        Me.Panel5.Controls.Add(Me.lblAirfoilSlotHeight)
        Me.Panel5.Controls.Add(Me.Label26)
        Me.Panel5.Controls.Add(Me.lblBypassSlotHeight)
        Me.Panel5.Controls.Add(Me.Label29)
        Me.Panel5.Controls.Add(Me.lblMaxVertSashWidth)
        Me.Panel5.Controls.Add(Me.Label17)
        Me.Panel5.Controls.Add(Me.lblMaxVertSashHeight)
        Me.Panel5.Controls.Add(Me.Label13)
        Me.Panel5.Controls.Add(Me.lblMaxHorzSashWidth)
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Controls.Add(Me.lblMaxHorzSashHeight)
        Me.Panel5.Controls.Add(Me.Label22)
        Me.Panel5.Controls.Add(Me.Label141)
        Me.Panel5.Location = New System.Drawing.Point(472, 540)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(300, 156)
        Me.Panel5.TabIndex = 148
        '
        'lblHoodSashType
        '
        Me.lblHoodSashType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHoodSashType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHoodSashType.ForeColor = System.Drawing.Color.Blue
        Me.lblHoodSashType.Location = New System.Drawing.Point(102, 24)
        Me.lblHoodSashType.Name = "lblHoodSashType"
        Me.lblHoodSashType.Size = New System.Drawing.Size(194, 20)
        Me.lblHoodSashType.TabIndex = 265
        Me.lblHoodSashType.Text = "x"
        Me.lblHoodSashType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(0, 28)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(99, 13)
        Me.Label32.TabIndex = 266
        Me.Label32.Text = "Sash Configuration:"
        '
        'lblAirfoilSlotHeight
        '
        Me.lblAirfoilSlotHeight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAirfoilSlotHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAirfoilSlotHeight.ForeColor = System.Drawing.Color.Blue
        Me.lblAirfoilSlotHeight.Location = New System.Drawing.Point(156, 104)
        Me.lblAirfoilSlotHeight.Name = "lblAirfoilSlotHeight"
        Me.lblAirfoilSlotHeight.Size = New System.Drawing.Size(51, 20)
        Me.lblAirfoilSlotHeight.TabIndex = 263
        Me.lblAirfoilSlotHeight.Text = "x"
        Me.lblAirfoilSlotHeight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(64, 108)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(90, 13)
        Me.Label26.TabIndex = 264
        Me.Label26.Text = "Airfoil Slot Height:"
        '
        'lblBypassSlotHeight
        '
        Me.lblBypassSlotHeight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBypassSlotHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBypassSlotHeight.ForeColor = System.Drawing.Color.Blue
        Me.lblBypassSlotHeight.Location = New System.Drawing.Point(156, 124)
        Me.lblBypassSlotHeight.Name = "lblBypassSlotHeight"
        Me.lblBypassSlotHeight.Size = New System.Drawing.Size(51, 20)
        Me.lblBypassSlotHeight.TabIndex = 261
        Me.lblBypassSlotHeight.Text = "x"
        Me.lblBypassSlotHeight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(56, 128)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(99, 13)
        Me.Label29.TabIndex = 262
        Me.Label29.Text = "Bypass Slot Height:"
        '
        'lblMaxVertSashWidth
        '
        Me.lblMaxVertSashWidth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMaxVertSashWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxVertSashWidth.ForeColor = System.Drawing.Color.Blue
        Me.lblMaxVertSashWidth.Location = New System.Drawing.Point(96, 76)
        Me.lblMaxVertSashWidth.Name = "lblMaxVertSashWidth"
        Me.lblMaxVertSashWidth.Size = New System.Drawing.Size(51, 20)
        Me.lblMaxVertSashWidth.TabIndex = 259
        Me.lblMaxVertSashWidth.Text = "x"
        Me.lblMaxVertSashWidth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(7, 80)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(86, 13)
        Me.Label17.TabIndex = 260
        Me.Label17.Text = "Vert. Max Width:"
        '
        'lblMaxVertSashHeight
        '
        Me.lblMaxVertSashHeight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMaxVertSashHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxVertSashHeight.ForeColor = System.Drawing.Color.Blue
        Me.lblMaxVertSashHeight.Location = New System.Drawing.Point(96, 56)
        Me.lblMaxVertSashHeight.Name = "lblMaxVertSashHeight"
        Me.lblMaxVertSashHeight.Size = New System.Drawing.Size(51, 20)
        Me.lblMaxVertSashHeight.TabIndex = 257
        Me.lblMaxVertSashHeight.Text = "x"
        Me.lblMaxVertSashHeight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(4, 60)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(89, 13)
        Me.Label13.TabIndex = 258
        Me.Label13.Text = "Vert. Max Height:"
        '
        'lblMaxHorzSashWidth
        '
        Me.lblMaxHorzSashWidth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMaxHorzSashWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxHorzSashWidth.ForeColor = System.Drawing.Color.Blue
        Me.lblMaxHorzSashWidth.Location = New System.Drawing.Point(244, 76)
        Me.lblMaxHorzSashWidth.Name = "lblMaxHorzSashWidth"
        Me.lblMaxHorzSashWidth.Size = New System.Drawing.Size(51, 20)
        Me.lblMaxHorzSashWidth.TabIndex = 255
        Me.lblMaxHorzSashWidth.Text = "x"
        Me.lblMaxHorzSashWidth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(152, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(89, 13)
        Me.Label9.TabIndex = 256
        Me.Label9.Text = "Horz. Max Width:"
        '
        'lblMaxHorzSashHeight
        '
        Me.lblMaxHorzSashHeight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMaxHorzSashHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxHorzSashHeight.ForeColor = System.Drawing.Color.Blue
        Me.lblMaxHorzSashHeight.Location = New System.Drawing.Point(244, 56)
        Me.lblMaxHorzSashHeight.Name = "lblMaxHorzSashHeight"
        Me.lblMaxHorzSashHeight.Size = New System.Drawing.Size(51, 20)
        Me.lblMaxHorzSashHeight.TabIndex = 253
        Me.lblMaxHorzSashHeight.Text = "x"
        Me.lblMaxHorzSashHeight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(149, 60)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(92, 13)
        Me.Label22.TabIndex = 254
        Me.Label22.Text = "Horz. Max Height:"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(4, 0)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(287, 17)
        Me.Label141.TabIndex = 113
        Me.Label141.Text = "SASH CALIBRATION CONFIGURATION"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(5, 697)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 17)
        Me.Label6.TabIndex = 149
        Me.Label6.Text = "NOTES:"
        '
        'frmAVC_ConfigFormPg2_8x11
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(827, 749)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmAVC_ConfigFormPg2_8x11"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AVC Configuration Form"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
