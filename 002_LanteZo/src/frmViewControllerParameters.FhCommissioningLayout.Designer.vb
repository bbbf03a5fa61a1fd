Partial Public Class frmViewControllerParameters
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Me.Label203.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.Location = New System.Drawing.Point(255, 117)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(73, 17)
        Me.Label203.TabIndex = 169
        Me.Label203.Text = "Mfg. Date:"
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.Location = New System.Drawing.Point(199, 168)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(129, 17)
        Me.Label204.TabIndex = 168
        Me.Label204.Text = "FlashWriteCounter:"
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.Location = New System.Drawing.Point(291, 100)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(37, 17)
        Me.Label205.TabIndex = 167
        Me.Label205.Text = "eSn:"
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.Location = New System.Drawing.Point(334, 556)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(140, 17)
        Me.Label206.TabIndex = 166
        Me.Label206.Text = "aoScale1_Maxoutput"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label206.Visible = False
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.Location = New System.Drawing.Point(334, 537)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(140, 17)
        Me.Label207.TabIndex = 165
        Me.Label207.Text = "aoScale1_MinOutput"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label207.Visible = False
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.Location = New System.Drawing.Point(334, 518)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(110, 17)
        Me.Label208.TabIndex = 164
        Me.Label208.Text = "aoScale1_Cal2y"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label208.Visible = False
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.Location = New System.Drawing.Point(334, 499)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(109, 17)
        Me.Label209.TabIndex = 163
        Me.Label209.Text = "aoScale1_Cal2x"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label209.Visible = False
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.Location = New System.Drawing.Point(334, 480)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(110, 17)
        Me.Label210.TabIndex = 162
        Me.Label210.Text = "aoScale1_Cal1y"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label210.Visible = False
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.Location = New System.Drawing.Point(334, 461)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(109, 17)
        Me.Label211.TabIndex = 161
        Me.Label211.Text = "aoScale1_Cal1x"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label211.Visible = False
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.Location = New System.Drawing.Point(334, 424)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(175, 17)
        Me.Label212.TabIndex = 160
        Me.Label212.Text = "aoScale1_FullScaleOutput"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label212.Visible = False
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.Location = New System.Drawing.Point(334, 407)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(87, 17)
        Me.Label213.TabIndex = 157
        Me.Label213.Text = "aoOffValue1"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label213.Visible = False
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.Location = New System.Drawing.Point(334, 388)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(107, 17)
        Me.Label214.TabIndex = 156
        Me.Label214.Text = "aoDataSource1"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label214.Visible = False
        '
        'lblAO
        '
        Me.lblAO.AutoSize = True
        Me.lblAO.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAO.Location = New System.Drawing.Point(334, 369)
        Me.lblAO.Name = "lblAO"
        Me.lblAO.Size = New System.Drawing.Size(53, 17)
        Me.lblAO.TabIndex = 155
        Me.lblAO.Text = "aoCfg1"
        Me.lblAO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAO.Visible = False
        '
        'lblModelNumberFH
        '
        Me.lblModelNumberFH.AutoSize = True
        Me.lblModelNumberFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModelNumberFH.Location = New System.Drawing.Point(334, 151)
        Me.lblModelNumberFH.Name = "lblModelNumberFH"
        Me.lblModelNumberFH.Size = New System.Drawing.Size(96, 17)
        Me.lblModelNumberFH.TabIndex = 154
        Me.lblModelNumberFH.Text = "ModelNumber"
        Me.lblModelNumberFH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTagNameFH
        '
        Me.lblTagNameFH.AutoSize = True
        Me.lblTagNameFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTagNameFH.Location = New System.Drawing.Point(334, 134)
        Me.lblTagNameFH.Name = "lblTagNameFH"
        Me.lblTagNameFH.Size = New System.Drawing.Size(70, 17)
        Me.lblTagNameFH.TabIndex = 153
        Me.lblTagNameFH.Text = "TagName"
        Me.lblTagNameFH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFlashWriteCounterFH
        '
        Me.lblFlashWriteCounterFH.AutoSize = True
        Me.lblFlashWriteCounterFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFlashWriteCounterFH.Location = New System.Drawing.Point(334, 168)
        Me.lblFlashWriteCounterFH.Name = "lblFlashWriteCounterFH"
        Me.lblFlashWriteCounterFH.Size = New System.Drawing.Size(125, 17)
        Me.lblFlashWriteCounterFH.TabIndex = 149
        Me.lblFlashWriteCounterFH.Text = "FlashWriteCounter"
        Me.lblFlashWriteCounterFH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMfgDateFH
        '
        Me.lblMfgDateFH.AutoSize = True
        Me.lblMfgDateFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMfgDateFH.Location = New System.Drawing.Point(334, 117)
        Me.lblMfgDateFH.Name = "lblMfgDateFH"
        Me.lblMfgDateFH.Size = New System.Drawing.Size(59, 17)
        Me.lblMfgDateFH.TabIndex = 148
        Me.lblMfgDateFH.Text = "Mfgdate"
        Me.lblMfgDateFH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEsnFH
        '
        Me.lblEsnFH.AutoSize = True
        Me.lblEsnFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEsnFH.Location = New System.Drawing.Point(334, 100)
        Me.lblEsnFH.Name = "lblEsnFH"
        Me.lblEsnFH.Size = New System.Drawing.Size(33, 17)
        Me.lblEsnFH.TabIndex = 84
        Me.lblEsnFH.Text = "eSn"
        Me.lblEsnFH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDisplayVersionFH
        '
        Me.lblDisplayVersionFH.AutoSize = True
        Me.lblDisplayVersionFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDisplayVersionFH.Location = New System.Drawing.Point(334, 221)
        Me.lblDisplayVersionFH.Name = "lblDisplayVersionFH"
        Me.lblDisplayVersionFH.Size = New System.Drawing.Size(106, 17)
        Me.lblDisplayVersionFH.TabIndex = 78
        Me.lblDisplayVersionFH.Text = "display_version"
        Me.lblDisplayVersionFH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFWRevisionFH
        '
        Me.lblFWRevisionFH.AutoSize = True
        Me.lblFWRevisionFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFWRevisionFH.Location = New System.Drawing.Point(334, 204)
        Me.lblFWRevisionFH.Name = "lblFWRevisionFH"
        Me.lblFWRevisionFH.Size = New System.Drawing.Size(83, 17)
        Me.lblFWRevisionFH.TabIndex = 72
        Me.lblFWRevisionFH.Text = "FWRevision"
        Me.lblFWRevisionFH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSysInfo1DisplayConnectedFH
        '
        Me.lblSysInfo1DisplayConnectedFH.AutoSize = True
        Me.lblSysInfo1DisplayConnectedFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSysInfo1DisplayConnectedFH.Location = New System.Drawing.Point(334, 335)
        Me.lblSysInfo1DisplayConnectedFH.Name = "lblSysInfo1DisplayConnectedFH"
        Me.lblSysInfo1DisplayConnectedFH.Size = New System.Drawing.Size(174, 17)
        Me.lblSysInfo1DisplayConnectedFH.TabIndex = 69
        Me.lblSysInfo1DisplayConnectedFH.Text = "sysInfo1DisplayConnected"
        Me.lblSysInfo1DisplayConnectedFH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSysInfo1ACPowerStateFH
        '
        Me.lblSysInfo1ACPowerStateFH.AutoSize = True
        Me.lblSysInfo1ACPowerStateFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSysInfo1ACPowerStateFH.Location = New System.Drawing.Point(334, 316)
        Me.lblSysInfo1ACPowerStateFH.Name = "lblSysInfo1ACPowerStateFH"
        Me.lblSysInfo1ACPowerStateFH.Size = New System.Drawing.Size(148, 17)
        Me.lblSysInfo1ACPowerStateFH.TabIndex = 68
        Me.lblSysInfo1ACPowerStateFH.Text = "sysInfo1AcPowerState"
        Me.lblSysInfo1ACPowerStateFH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSysInfo1DaughterBoardStateFH
        '
        Me.lblSysInfo1DaughterBoardStateFH.AutoSize = True
        Me.lblSysInfo1DaughterBoardStateFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSysInfo1DaughterBoardStateFH.Location = New System.Drawing.Point(334, 297)
        Me.lblSysInfo1DaughterBoardStateFH.Name = "lblSysInfo1DaughterBoardStateFH"
        Me.lblSysInfo1DaughterBoardStateFH.Size = New System.Drawing.Size(190, 17)
        Me.lblSysInfo1DaughterBoardStateFH.TabIndex = 67
        Me.lblSysInfo1DaughterBoardStateFH.Text = "sysInfo1DaughterBoardState"
        Me.lblSysInfo1DaughterBoardStateFH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSysInfo1USBSwitchStateFH
        '
        Me.lblSysInfo1USBSwitchStateFH.AutoSize = True
        Me.lblSysInfo1USBSwitchStateFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSysInfo1USBSwitchStateFH.Location = New System.Drawing.Point(334, 278)
        Me.lblSysInfo1USBSwitchStateFH.Name = "lblSysInfo1USBSwitchStateFH"
        Me.lblSysInfo1USBSwitchStateFH.Size = New System.Drawing.Size(158, 17)
        Me.lblSysInfo1USBSwitchStateFH.TabIndex = 66
        Me.lblSysInfo1USBSwitchStateFH.Text = "sysInfo1UsbSwitchState"
        Me.lblSysInfo1USBSwitchStateFH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSysInfo1BACnetBoardStateFH
        '
        Me.lblSysInfo1BACnetBoardStateFH.AutoSize = True
        Me.lblSysInfo1BACnetBoardStateFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSysInfo1BACnetBoardStateFH.Location = New System.Drawing.Point(334, 259)
        Me.lblSysInfo1BACnetBoardStateFH.Name = "lblSysInfo1BACnetBoardStateFH"
        Me.lblSysInfo1BACnetBoardStateFH.Size = New System.Drawing.Size(178, 17)
        Me.lblSysInfo1BACnetBoardStateFH.TabIndex = 65
        Me.lblSysInfo1BACnetBoardStateFH.Text = "sysInfo1BACnetBoardState"
        Me.lblSysInfo1BACnetBoardStateFH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabFHCommissioningPage
        '
        Me.TabFHCommissioningPage.BackColor = System.Drawing.Color.White
        Me.TabFHCommissioningPage.Controls.Add(Me.Label114)
        Me.TabFHCommissioningPage.Controls.Add(Me.lblCommishaoScale2_FullScaleOutputFH)
        Me.TabFHCommissioningPage.Controls.Add(Me.Label153)
        Me.TabFHCommissioningPage.Controls.Add(Me.Label154)
        Me.TabFHCommissioningPage.Controls.Add(Me.lblCommishaoDataSource2Fh)
        Me.TabFHCommissioningPage.Controls.Add(Me.lblCommishaoCfg2FH)
        Me.TabFHCommissioningPage.Controls.Add(Me.Label157)
        Me.TabFHCommissioningPage.Controls.Add(Me.lblCommishaoScale1_FullScaleOutputFH)
        Me.TabFHCommissioningPage.Controls.Add(Me.Label161)
        Me.TabFHCommissioningPage.Controls.Add(Me.Label162)
        Me.TabFHCommissioningPage.Controls.Add(Me.lblCommishaoDataSource1FH)
        Me.TabFHCommissioningPage.Controls.Add(Me.lblCommishaoCfg1FH)
        Me.TabFHCommissioningPage.Controls.Add(Me.TextBox2)
        Me.TabFHCommissioningPage.Controls.Add(Me.lblCommishBACnetFH)
        Me.TabFHCommissioningPage.Controls.Add(Me.Label235)
        Me.TabFHCommissioningPage.Controls.Add(Me.Label236)
        Me.TabFHCommissioningPage.Controls.Add(Me.Label237)
        Me.TabFHCommissioningPage.Controls.Add(Me.lblCommishModelNumberFH)
        Me.TabFHCommissioningPage.Controls.Add(Me.lblCommishTagNameFH)
        Me.TabFHCommissioningPage.Controls.Add(Me.lblCommisheSnFH)
        Me.TabFHCommissioningPage.Controls.Add(Me.Label241)
        Me.TabFHCommissioningPage.Controls.Add(Me.Label242)
        Me.TabFHCommissioningPage.Controls.Add(Me.Label243)
        Me.TabFHCommissioningPage.Controls.Add(Me.Label244)
        Me.TabFHCommissioningPage.Controls.Add(Me.Label245)
        Me.TabFHCommissioningPage.Controls.Add(Me.lblCommishbacDevIdFH)
        Me.TabFHCommissioningPage.Controls.Add(Me.lblCommishbacDeviceObjectDescriptionFH)
        Me.TabFHCommissioningPage.Controls.Add(Me.lblCommishbacDeviceObjectNameFH)
        Me.TabFHCommissioningPage.Controls.Add(Me.lblCommishbacBaudFH)
        Me.TabFHCommissioningPage.Controls.Add(Me.lblCommishmacAddrFH)
        Me.TabFHCommissioningPage.Controls.Add(Me.Label251)
        Me.TabFHCommissioningPage.Controls.Add(Me.Label252)
        Me.TabFHCommissioningPage.Controls.Add(Me.Label253)
        Me.TabFHCommissioningPage.Controls.Add(Me.Label254)
        Me.TabFHCommissioningPage.Controls.Add(Me.lblCommishfpmCalLoHzFH)
        Me.TabFHCommissioningPage.Controls.Add(Me.Label256)
        Me.TabFHCommissioningPage.Controls.Add(Me.lblCommishfpmCalHighFpmFH)
        Me.TabFHCommissioningPage.Controls.Add(Me.lblCommishfpmCalHighHzFH)
        Me.TabFHCommissioningPage.Controls.Add(Me.lblCommishfpmCalLoFpmFH)
        Me.TabFHCommissioningPage.Controls.Add(Me.Label260)
        Me.TabFHCommissioningPage.Controls.Add(Me.Label261)
        Me.TabFHCommissioningPage.Controls.Add(Me.Label262)
        Me.TabFHCommissioningPage.Controls.Add(Me.lblCommishMaxCfmFH)
        Me.TabFHCommissioningPage.Controls.Add(Me.lblCommishadjVol1FH)
        Me.TabFHCommissioningPage.Controls.Add(Me.Panel19)
        Me.TabFHCommissioningPage.Location = New System.Drawing.Point(4, 28)
        Me.TabFHCommissioningPage.Name = "TabFHCommissioningPage"
        Me.TabFHCommissioningPage.Padding = New System.Windows.Forms.Padding(3)
        Me.TabFHCommissioningPage.Size = New System.Drawing.Size(704, 625)
        Me.TabFHCommissioningPage.TabIndex = 4
        Me.TabFHCommissioningPage.Text = "Balancer Info"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(38, 225)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(105, 17)
        Me.Label114.TabIndex = 273
        Me.Label114.Text = "AO2 Full Scale:"
        '
        'lblCommishaoScale2_FullScaleOutputFH
        '
        Me.lblCommishaoScale2_FullScaleOutputFH.AutoSize = True
        Me.lblCommishaoScale2_FullScaleOutputFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishaoScale2_FullScaleOutputFH.Location = New System.Drawing.Point(141, 225)
        Me.lblCommishaoScale2_FullScaleOutputFH.Name = "lblCommishaoScale2_FullScaleOutputFH"
        Me.lblCommishaoScale2_FullScaleOutputFH.Size = New System.Drawing.Size(175, 17)
        Me.lblCommishaoScale2_FullScaleOutputFH.TabIndex = 272
        Me.lblCommishaoScale2_FullScaleOutputFH.Text = "aoScale2_FullScaleOutput"
        Me.lblCommishaoScale2_FullScaleOutputFH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(11, 208)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(132, 17)
        Me.Label153.TabIndex = 271
        Me.Label153.Text = "AO2 Signal Source:"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(24, 189)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(119, 17)
        Me.Label154.TabIndex = 270
        Me.Label154.Text = "AO2 Signal Type:"
        '
        'lblCommishaoDataSource2Fh
        '
        Me.lblCommishaoDataSource2Fh.AutoSize = True
        Me.lblCommishaoDataSource2Fh.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishaoDataSource2Fh.Location = New System.Drawing.Point(141, 208)
        Me.lblCommishaoDataSource2Fh.Name = "lblCommishaoDataSource2Fh"
        Me.lblCommishaoDataSource2Fh.Size = New System.Drawing.Size(107, 17)
        Me.lblCommishaoDataSource2Fh.TabIndex = 269
        Me.lblCommishaoDataSource2Fh.Text = "aoDataSource2"
        Me.lblCommishaoDataSource2Fh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCommishaoCfg2FH
        '
        Me.lblCommishaoCfg2FH.AutoSize = True
        Me.lblCommishaoCfg2FH.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishaoCfg2FH.Location = New System.Drawing.Point(141, 189)
        Me.lblCommishaoCfg2FH.Name = "lblCommishaoCfg2FH"
        Me.lblCommishaoCfg2FH.Size = New System.Drawing.Size(53, 17)
        Me.lblCommishaoCfg2FH.TabIndex = 268
        Me.lblCommishaoCfg2FH.Text = "aoCfg2"
        Me.lblCommishaoCfg2FH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(38, 172)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(105, 17)
        Me.Label157.TabIndex = 267
        Me.Label157.Text = "AO1 Full Scale:"
        '
        'lblCommishaoScale1_FullScaleOutputFH
        '
        Me.lblCommishaoScale1_FullScaleOutputFH.AutoSize = True
        Me.lblCommishaoScale1_FullScaleOutputFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishaoScale1_FullScaleOutputFH.Location = New System.Drawing.Point(141, 172)
        Me.lblCommishaoScale1_FullScaleOutputFH.Name = "lblCommishaoScale1_FullScaleOutputFH"
        Me.lblCommishaoScale1_FullScaleOutputFH.Size = New System.Drawing.Size(175, 17)
        Me.lblCommishaoScale1_FullScaleOutputFH.TabIndex = 266
        Me.lblCommishaoScale1_FullScaleOutputFH.Text = "aoScale1_FullScaleOutput"
        Me.lblCommishaoScale1_FullScaleOutputFH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(11, 155)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(132, 17)
        Me.Label161.TabIndex = 265
        Me.Label161.Text = "AO1 Signal Source:"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(24, 136)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(119, 17)
        Me.Label162.TabIndex = 264
        Me.Label162.Text = "AO1 Signal Type:"
        '
        'lblCommishaoDataSource1FH
        '
        Me.lblCommishaoDataSource1FH.AutoSize = True
        Me.lblCommishaoDataSource1FH.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishaoDataSource1FH.Location = New System.Drawing.Point(141, 155)
        Me.lblCommishaoDataSource1FH.Name = "lblCommishaoDataSource1FH"
        Me.lblCommishaoDataSource1FH.Size = New System.Drawing.Size(107, 17)
        Me.lblCommishaoDataSource1FH.TabIndex = 263
        Me.lblCommishaoDataSource1FH.Text = "aoDataSource1"
        Me.lblCommishaoDataSource1FH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCommishaoCfg1FH
        '
        Me.lblCommishaoCfg1FH.AutoSize = True
        Me.lblCommishaoCfg1FH.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishaoCfg1FH.Location = New System.Drawing.Point(141, 136)
        Me.lblCommishaoCfg1FH.Name = "lblCommishaoCfg1FH"
        Me.lblCommishaoCfg1FH.Size = New System.Drawing.Size(53, 17)
        Me.lblCommishaoCfg1FH.TabIndex = 262
        Me.lblCommishaoCfg1FH.Text = "aoCfg1"
        Me.lblCommishaoCfg1FH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(11, 350)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(685, 267)
        Me.TextBox2.TabIndex = 255
        Me.TextBox2.Text = "This text IS NOT saved to the device." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Use the Print Function and print" &
    " to a PDF file to save your notes."
        '
        'lblCommishBACnetFH
        '
        Me.lblCommishBACnetFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishBACnetFH.Location = New System.Drawing.Point(328, 229)
        Me.lblCommishBACnetFH.Name = "lblCommishBACnetFH"
        Me.lblCommishBACnetFH.Size = New System.Drawing.Size(291, 16)
        Me.lblCommishBACnetFH.TabIndex = 254
        Me.lblCommishBACnetFH.Text = "BACnet"
        Me.lblCommishBACnetFH.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.Location = New System.Drawing.Point(363, 56)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(104, 17)
        Me.Label235.TabIndex = 245
        Me.Label235.Text = "Model Number:"
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.Location = New System.Drawing.Point(389, 39)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(78, 17)
        Me.Label236.TabIndex = 244
        Me.Label236.Text = "Tag Name:"
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.Location = New System.Drawing.Point(430, 22)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(37, 17)
        Me.Label237.TabIndex = 243
        Me.Label237.Text = "eSn:"
        '
        'lblCommishModelNumberFH
        '
        Me.lblCommishModelNumberFH.AutoSize = True
        Me.lblCommishModelNumberFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishModelNumberFH.Location = New System.Drawing.Point(473, 56)
        Me.lblCommishModelNumberFH.Name = "lblCommishModelNumberFH"
        Me.lblCommishModelNumberFH.Size = New System.Drawing.Size(96, 17)
        Me.lblCommishModelNumberFH.TabIndex = 242
        Me.lblCommishModelNumberFH.Text = "ModelNumber"
        Me.lblCommishModelNumberFH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCommishTagNameFH
        '
        Me.lblCommishTagNameFH.AutoSize = True
        Me.lblCommishTagNameFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishTagNameFH.Location = New System.Drawing.Point(473, 39)
        Me.lblCommishTagNameFH.Name = "lblCommishTagNameFH"
        Me.lblCommishTagNameFH.Size = New System.Drawing.Size(70, 17)
        Me.lblCommishTagNameFH.TabIndex = 241
        Me.lblCommishTagNameFH.Text = "TagName"
        Me.lblCommishTagNameFH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCommisheSnFH
        '
        Me.lblCommisheSnFH.AutoSize = True
        Me.lblCommisheSnFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommisheSnFH.Location = New System.Drawing.Point(473, 22)
        Me.lblCommisheSnFH.Name = "lblCommisheSnFH"
        Me.lblCommisheSnFH.Size = New System.Drawing.Size(33, 17)
        Me.lblCommisheSnFH.TabIndex = 240
        Me.lblCommisheSnFH.Text = "eSn"
        Me.lblCommisheSnFH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.Location = New System.Drawing.Point(349, 311)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(118, 16)
        Me.Label241.TabIndex = 233
        Me.Label241.Text = "BACnet Device ID:"
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.Location = New System.Drawing.Point(285, 295)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(182, 16)
        Me.Label242.TabIndex = 231
        Me.Label242.Text = "BACnet Dev. Obj. Description"
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.Location = New System.Drawing.Point(313, 278)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(154, 16)
        Me.Label243.TabIndex = 230
        Me.Label243.Text = "BACnet Dev. Obj. Name:"
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.Location = New System.Drawing.Point(344, 261)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(123, 16)
        Me.Label244.TabIndex = 229
        Me.Label244.Text = "BACnet Baud Rate:"
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.Location = New System.Drawing.Point(325, 245)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(142, 16)
        Me.Label245.TabIndex = 228
        Me.Label245.Text = "BACnet MAC Address:"
        '
        'lblCommishbacDevIdFH
        '
        Me.lblCommishbacDevIdFH.AutoSize = True
        Me.lblCommishbacDevIdFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishbacDevIdFH.Location = New System.Drawing.Point(473, 312)
        Me.lblCommishbacDevIdFH.Name = "lblCommishbacDevIdFH"
        Me.lblCommishbacDevIdFH.Size = New System.Drawing.Size(67, 16)
        Me.lblCommishbacDevIdFH.TabIndex = 227
        Me.lblCommishbacDevIdFH.Text = "bacDevId"
        '
        'lblCommishbacDeviceObjectDescriptionFH
        '
        Me.lblCommishbacDeviceObjectDescriptionFH.AutoSize = True
        Me.lblCommishbacDeviceObjectDescriptionFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishbacDeviceObjectDescriptionFH.Location = New System.Drawing.Point(473, 295)
        Me.lblCommishbacDeviceObjectDescriptionFH.Name = "lblCommishbacDeviceObjectDescriptionFH"
        Me.lblCommishbacDeviceObjectDescriptionFH.Size = New System.Drawing.Size(177, 16)
        Me.lblCommishbacDeviceObjectDescriptionFH.TabIndex = 225
        Me.lblCommishbacDeviceObjectDescriptionFH.Text = "bacdeviceobjectDescription"
        '
        'lblCommishbacDeviceObjectNameFH
        '
        Me.lblCommishbacDeviceObjectNameFH.AutoSize = True
        Me.lblCommishbacDeviceObjectNameFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishbacDeviceObjectNameFH.Location = New System.Drawing.Point(473, 278)
        Me.lblCommishbacDeviceObjectNameFH.Name = "lblCommishbacDeviceObjectNameFH"
        Me.lblCommishbacDeviceObjectNameFH.Size = New System.Drawing.Size(148, 16)
        Me.lblCommishbacDeviceObjectNameFH.TabIndex = 224
        Me.lblCommishbacDeviceObjectNameFH.Text = "bacDeviceobjectName"
        '
        'lblCommishbacBaudFH
        '
        Me.lblCommishbacBaudFH.AutoSize = True
        Me.lblCommishbacBaudFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishbacBaudFH.Location = New System.Drawing.Point(473, 261)
        Me.lblCommishbacBaudFH.Name = "lblCommishbacBaudFH"
        Me.lblCommishbacBaudFH.Size = New System.Drawing.Size(192, 16)
        Me.lblCommishbacBaudFH.TabIndex = 223
        Me.lblCommishbacBaudFH.Text = "BACnet Hardware Not Installed"
        '
        'lblCommishmacAddrFH
        '
        Me.lblCommishmacAddrFH.AutoSize = True
        Me.lblCommishmacAddrFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishmacAddrFH.Location = New System.Drawing.Point(473, 245)
        Me.lblCommishmacAddrFH.Name = "lblCommishmacAddrFH"
        Me.lblCommishmacAddrFH.Size = New System.Drawing.Size(63, 16)
        Me.lblCommishmacAddrFH.TabIndex = 222
        Me.lblCommishmacAddrFH.Text = "macAddr"
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(399, 156)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(68, 16)
        Me.Label251.TabIndex = 221
        Me.Label251.Text = "Cal Lo Hz:"
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.Location = New System.Drawing.Point(354, 206)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(113, 16)
        Me.Label252.TabIndex = 220
        Me.Label252.Text = "Cal High Velocity:"
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.Location = New System.Drawing.Point(387, 190)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(81, 16)
        Me.Label253.TabIndex = 219
        Me.Label253.Text = "Cal High Hz:"
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label254.Location = New System.Drawing.Point(367, 173)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(100, 16)
        Me.Label254.TabIndex = 218
        Me.Label254.Text = "Cal Lo Velocity:"
        '
        'lblCommishfpmCalLoHzFH
        '
        Me.lblCommishfpmCalLoHzFH.AutoSize = True
        Me.lblCommishfpmCalLoHzFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishfpmCalLoHzFH.Location = New System.Drawing.Point(473, 156)
        Me.lblCommishfpmCalLoHzFH.Name = "lblCommishfpmCalLoHzFH"
        Me.lblCommishfpmCalLoHzFH.Size = New System.Drawing.Size(81, 16)
        Me.lblCommishfpmCalLoHzFH.TabIndex = 217
        Me.lblCommishfpmCalLoHzFH.Text = "fpmCalLoHz"
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.Location = New System.Drawing.Point(408, 136)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(161, 16)
        Me.Label256.TabIndex = 216
        Me.Label256.Text = "Sensor 1-2 Calibration"
        '
        'lblCommishfpmCalHighFpmFH
        '
        Me.lblCommishfpmCalHighFpmFH.AutoSize = True
        Me.lblCommishfpmCalHighFpmFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishfpmCalHighFpmFH.Location = New System.Drawing.Point(473, 207)
        Me.lblCommishfpmCalHighFpmFH.Name = "lblCommishfpmCalHighFpmFH"
        Me.lblCommishfpmCalHighFpmFH.Size = New System.Drawing.Size(105, 16)
        Me.lblCommishfpmCalHighFpmFH.TabIndex = 215
        Me.lblCommishfpmCalHighFpmFH.Text = "fpmCalHighFpm"
        '
        'lblCommishfpmCalHighHzFH
        '
        Me.lblCommishfpmCalHighHzFH.AutoSize = True
        Me.lblCommishfpmCalHighHzFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishfpmCalHighHzFH.Location = New System.Drawing.Point(474, 190)
        Me.lblCommishfpmCalHighHzFH.Name = "lblCommishfpmCalHighHzFH"
        Me.lblCommishfpmCalHighHzFH.Size = New System.Drawing.Size(91, 16)
        Me.lblCommishfpmCalHighHzFH.TabIndex = 214
        Me.lblCommishfpmCalHighHzFH.Text = "fpmCalhighHz"
        '
        'lblCommishfpmCalLoFpmFH
        '
        Me.lblCommishfpmCalLoFpmFH.AutoSize = True
        Me.lblCommishfpmCalLoFpmFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishfpmCalLoFpmFH.Location = New System.Drawing.Point(473, 173)
        Me.lblCommishfpmCalLoFpmFH.Name = "lblCommishfpmCalLoFpmFH"
        Me.lblCommishfpmCalLoFpmFH.Size = New System.Drawing.Size(92, 16)
        Me.lblCommishfpmCalLoFpmFH.TabIndex = 213
        Me.lblCommishfpmCalLoFpmFH.Text = "fpmCalLoFpm"
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label260.Location = New System.Drawing.Point(6, 330)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(114, 17)
        Me.Label260.TabIndex = 193
        Me.Label260.Text = "FIELD NOTES:"
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.Location = New System.Drawing.Point(365, 77)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(102, 16)
        Me.Label261.TabIndex = 191
        Me.Label261.Text = "Balancer Offset:"
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label262.Location = New System.Drawing.Point(304, 97)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(163, 16)
        Me.Label262.TabIndex = 184
        Me.Label262.Text = "Full Scale Volume Range:"
        '
        'lblCommishMaxCfmFH
        '
        Me.lblCommishMaxCfmFH.AutoSize = True
        Me.lblCommishMaxCfmFH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishMaxCfmFH.Location = New System.Drawing.Point(473, 97)
        Me.lblCommishMaxCfmFH.Name = "lblCommishMaxCfmFH"
        Me.lblCommishMaxCfmFH.Size = New System.Drawing.Size(56, 16)
        Me.lblCommishMaxCfmFH.TabIndex = 178
        Me.lblCommishMaxCfmFH.Text = "maxCfm"
        '
        'lblCommishadjVol1FH
        '
        Me.lblCommishadjVol1FH.AutoSize = True
        Me.lblCommishadjVol1FH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishadjVol1FH.Location = New System.Drawing.Point(473, 77)
        Me.lblCommishadjVol1FH.Name = "lblCommishadjVol1FH"
        Me.lblCommishadjVol1FH.Size = New System.Drawing.Size(54, 16)
        Me.lblCommishadjVol1FH.TabIndex = 170
        Me.lblCommishadjVol1FH.Text = "adjVol1"
        '
        'Panel19
        '
        Me.Panel19.BackgroundImage = My.Resources.Resources.Valdarel_color_Logo_BG
        Me.Panel19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel19.Location = New System.Drawing.Point(3, 3)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(172, 82)
        Me.Panel19.TabIndex = 251
        '
        'TabFHAlarms
        '
        Me.TabFHAlarms.BackColor = System.Drawing.Color.White
        Me.TabFHAlarms.Controls.Add(Me.Panel20)
        Me.TabFHAlarms.Controls.Add(Me.Panel23)
        Me.TabFHAlarms.Location = New System.Drawing.Point(4, 28)
        Me.TabFHAlarms.Name = "TabFHAlarms"
        Me.TabFHAlarms.Padding = New System.Windows.Forms.Padding(3)
        Me.TabFHAlarms.Size = New System.Drawing.Size(704, 625)
        Me.TabFHAlarms.TabIndex = 5
        Me.TabFHAlarms.Text = "Alarms"
        '
        'Panel20
        '
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.Label368)
        Me.Panel20.Controls.Add(Me.Label369)
        Me.Panel20.Controls.Add(Me.Label370)
        Me.Panel20.Controls.Add(Me.Label371)
        Me.Panel20.Controls.Add(Me.Label372)
        Me.Panel20.Controls.Add(Me.Label373)
        Me.Panel20.Controls.Add(Me.Label374)
        Me.Panel20.Controls.Add(Me.Label375)
        Me.Panel20.Controls.Add(Me.Label376)
        Me.Panel20.Controls.Add(Me.Label377)
        Me.Panel20.Controls.Add(Me.Label378)
        Me.Panel20.Controls.Add(Me.Label379)
        Me.Panel20.Controls.Add(Me.Label380)
        Me.Panel20.Controls.Add(Me.Label381)
        Me.Panel20.Controls.Add(Me.Label288)
        Me.Panel20.Controls.Add(Me.Label289)
        Me.Panel20.Controls.Add(Me.Label290)
        Me.Panel20.Controls.Add(Me.Label291)
        Me.Panel20.Controls.Add(Me.Label358)
        Me.Panel20.Controls.Add(Me.Label359)
        Me.Panel20.Controls.Add(Me.Label360)
        Me.Panel20.Controls.Add(Me.Label361)
        Me.Panel20.Controls.Add(Me.Label362)
        Me.Panel20.Controls.Add(Me.Label363)
        Me.Panel20.Controls.Add(Me.Label364)
        Me.Panel20.Controls.Add(Me.Label365)
        Me.Panel20.Controls.Add(Me.Label366)
        Me.Panel20.Controls.Add(Me.Label367)
        Me.Panel20.Controls.Add(Me.Label265)
        Me.Panel20.Controls.Add(Me.lblAlarmRelayNormalCondition)
        Me.Panel20.Controls.Add(Me.lblSashPositionAlarmOutDelay)
        Me.Panel20.Controls.Add(Me.lblSashPositionAlarmInDelay)
        Me.Panel20.Controls.Add(Me.lblSetpointVolDevAlarmOutDelay)
        Me.Panel20.Controls.Add(Me.lblSetpointVolDevAlarmInDelay)
        Me.Panel20.Controls.Add(Me.lblVolAlarmOutDelay)
        Me.Panel20.Controls.Add(Me.lblVolAlarmInDelay)
        Me.Panel20.Controls.Add(Me.lblSetpointVelDevAlarmOutDelay)
        Me.Panel20.Controls.Add(Me.lblSetpointVelDevAlarmInDelay)
        Me.Panel20.Controls.Add(Me.lblVelAlarmOutDelay)
        Me.Panel20.Controls.Add(Me.lblVelAlarmInDelay)
        Me.Panel20.Controls.Add(Me.Label266)
        Me.Panel20.Controls.Add(Me.Label267)
        Me.Panel20.Controls.Add(Me.Label268)
        Me.Panel20.Controls.Add(Me.Label269)
        Me.Panel20.Controls.Add(Me.lblSashPositionAlarmClosedClosed)
        Me.Panel20.Controls.Add(Me.lblSashPositionAlarmOpenClosed)
        Me.Panel20.Controls.Add(Me.lblSashPositionAlarmClosedOpen)
        Me.Panel20.Controls.Add(Me.lblSashPositionAlarmOpenOpen)
        Me.Panel20.Controls.Add(Me.lblSashPositionAlarmEnableState)
        Me.Panel20.Controls.Add(Me.Label270)
        Me.Panel20.Controls.Add(Me.Label271)
        Me.Panel20.Controls.Add(Me.lblVolSetpointDevClosedClosed)
        Me.Panel20.Controls.Add(Me.lblVolSetpointDevOpenClosed)
        Me.Panel20.Controls.Add(Me.lblVolSetpointDevClosedOpen)
        Me.Panel20.Controls.Add(Me.lblVolSetpointDevOpenOpen)
        Me.Panel20.Controls.Add(Me.lblVolSetpointDeviationAlarmEnableState)
        Me.Panel20.Controls.Add(Me.lblVolAlarmEnableState)
        Me.Panel20.Controls.Add(Me.Label272)
        Me.Panel20.Controls.Add(Me.Label273)
        Me.Panel20.Controls.Add(Me.lblHighVolClosedClosed)
        Me.Panel20.Controls.Add(Me.lblHighVolOpenClosed)
        Me.Panel20.Controls.Add(Me.lblHighVolClosedOpen)
        Me.Panel20.Controls.Add(Me.lblHighVolOpenOpen)
        Me.Panel20.Controls.Add(Me.lblLowVolClosedClosed)
        Me.Panel20.Controls.Add(Me.lblLowVolOpenClosed)
        Me.Panel20.Controls.Add(Me.lblLowVolClosedOpen)
        Me.Panel20.Controls.Add(Me.lblLowVolOpenOpen)
        Me.Panel20.Controls.Add(Me.Label274)
        Me.Panel20.Controls.Add(Me.Label275)
        Me.Panel20.Controls.Add(Me.lblFaceVelSetpointDevClosedClosed)
        Me.Panel20.Controls.Add(Me.lblFaceVelSetpointDevOpenClosed)
        Me.Panel20.Controls.Add(Me.lblFaceVelSetpointDevClosedOpen)
        Me.Panel20.Controls.Add(Me.lblFaceVelSetpointDevOpenOpen)
        Me.Panel20.Controls.Add(Me.lblVelSetpointDeviationAlarmEnableState)
        Me.Panel20.Controls.Add(Me.lblVelAlarmEnableState)
        Me.Panel20.Controls.Add(Me.Label276)
        Me.Panel20.Controls.Add(Me.lbl64)
        Me.Panel20.Controls.Add(Me.lblHighVelClosedClosed)
        Me.Panel20.Controls.Add(Me.lblHighVelOpenClosed)
        Me.Panel20.Controls.Add(Me.lblHighVelClosedOpen)
        Me.Panel20.Controls.Add(Me.lblHighVelOpenOpen)
        Me.Panel20.Controls.Add(Me.lblLowVelClosedClosed)
        Me.Panel20.Controls.Add(Me.lblLowVelOpenClosed)
        Me.Panel20.Controls.Add(Me.lblLowVelClosedOpen)
        Me.Panel20.Controls.Add(Me.lblLowVelOpenOpen)
        Me.Panel20.Controls.Add(Me.Label277)
        Me.Panel20.Controls.Add(Me.Label278)
        Me.Panel20.Controls.Add(Me.Label279)
        Me.Panel20.Controls.Add(Me.Label280)
        Me.Panel20.Controls.Add(Me.Label281)
        Me.Panel20.Controls.Add(Me.Label282)
        Me.Panel20.Controls.Add(Me.Label283)
        Me.Panel20.Controls.Add(Me.Label284)
        Me.Panel20.Controls.Add(Me.Label285)
        Me.Panel20.Controls.Add(Me.Label286)
        Me.Panel20.Controls.Add(Me.lblDi2EnableDisable)
        Me.Panel20.Controls.Add(Me.lblDi1EnableDisable)
        Me.Panel20.Controls.Add(Me.Label287)
        Me.Panel20.Location = New System.Drawing.Point(176, 3)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(411, 616)
        Me.Panel20.TabIndex = 253
        '
        'Label368
        '
        Me.Label368.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle

    End Sub

End Class
