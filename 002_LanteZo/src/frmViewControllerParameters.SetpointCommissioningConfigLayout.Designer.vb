Partial Class frmViewControllerParameters
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        'This function holds the form InitializeComponent code because the file size was large for the vb editor
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmViewControllerParameters))
        '
        'TabCommissioningPage
        '
        Me.TabCommissioningPage.Size = New System.Drawing.Size(704, 625)
        Me.TabCommissioningPage.TabIndex = 4
        Me.TabCommissioningPage.Text = "Balancer Info"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(37, 230)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(105, 17)
        Me.Label107.TabIndex = 261
        Me.Label107.Text = "AO2 Full Scale:"
        '
        'lblCommishaoScale2_FullScaleOutput
        '
        Me.lblCommishaoScale2_FullScaleOutput.AutoSize = True
        Me.lblCommishaoScale2_FullScaleOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishaoScale2_FullScaleOutput.Location = New System.Drawing.Point(140, 230)
        Me.lblCommishaoScale2_FullScaleOutput.Name = "lblCommishaoScale2_FullScaleOutput"
        Me.lblCommishaoScale2_FullScaleOutput.Size = New System.Drawing.Size(175, 17)
        Me.lblCommishaoScale2_FullScaleOutput.TabIndex = 260
        Me.lblCommishaoScale2_FullScaleOutput.Text = "aoScale2_FullScaleOutput"
        Me.lblCommishaoScale2_FullScaleOutput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(10, 213)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(132, 17)
        Me.Label115.TabIndex = 259
        Me.Label115.Text = "AO2 Signal Source:"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(23, 194)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(119, 17)
        Me.Label150.TabIndex = 258
        Me.Label150.Text = "AO2 Signal Type:"
        '
        'lblCommishaoDataSource2
        '
        Me.lblCommishaoDataSource2.AutoSize = True
        Me.lblCommishaoDataSource2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishaoDataSource2.Location = New System.Drawing.Point(140, 213)
        Me.lblCommishaoDataSource2.Name = "lblCommishaoDataSource2"
        Me.lblCommishaoDataSource2.Size = New System.Drawing.Size(107, 17)
        Me.lblCommishaoDataSource2.TabIndex = 257
        Me.lblCommishaoDataSource2.Text = "aoDataSource2"
        Me.lblCommishaoDataSource2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCommishaoCfg2
        '
        Me.lblCommishaoCfg2.AutoSize = True
        Me.lblCommishaoCfg2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishaoCfg2.Location = New System.Drawing.Point(140, 194)
        Me.lblCommishaoCfg2.Name = "lblCommishaoCfg2"
        Me.lblCommishaoCfg2.Size = New System.Drawing.Size(53, 17)
        Me.lblCommishaoCfg2.TabIndex = 256
        Me.lblCommishaoCfg2.Text = "aoCfg2"
        Me.lblCommishaoCfg2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCommisheSn
        '
        Me.lblCommisheSn.AutoSize = True
        Me.lblCommisheSn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommisheSn.Location = New System.Drawing.Point(473, 22)
        Me.lblCommisheSn.Name = "lblCommisheSn"
        Me.lblCommisheSn.Size = New System.Drawing.Size(33, 17)
        Me.lblCommisheSn.TabIndex = 240
        Me.lblCommisheSn.Text = "eSn"
        Me.lblCommisheSn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(349, 311)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(118, 16)
        Me.Label71.TabIndex = 233
        Me.Label71.Text = "BACnet Device ID:"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(285, 295)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(182, 16)
        Me.Label73.TabIndex = 231
        Me.Label73.Text = "BACnet Dev. Obj. Description"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(313, 278)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(154, 16)
        Me.Label76.TabIndex = 230
        Me.Label76.Text = "BACnet Dev. Obj. Name:"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(344, 261)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(123, 16)
        Me.Label79.TabIndex = 229
        Me.Label79.Text = "BACnet Baud Rate:"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(325, 245)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(142, 16)
        Me.Label80.TabIndex = 228
        Me.Label80.Text = "BACnet MAC Address:"
        '
        'lblCommishbacDevId
        '
        Me.lblCommishbacDevId.AutoSize = True
        Me.lblCommishbacDevId.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishbacDevId.Location = New System.Drawing.Point(473, 312)
        Me.lblCommishbacDevId.Name = "lblCommishbacDevId"
        Me.lblCommishbacDevId.Size = New System.Drawing.Size(67, 16)
        Me.lblCommishbacDevId.TabIndex = 227
        Me.lblCommishbacDevId.Text = "bacDevId"
        '
        'lblCommishbacdeviceobjectDescription
        '
        Me.lblCommishbacdeviceobjectDescription.AutoSize = True
        Me.lblCommishbacdeviceobjectDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishbacdeviceobjectDescription.Location = New System.Drawing.Point(473, 295)
        Me.lblCommishbacdeviceobjectDescription.Name = "lblCommishbacdeviceobjectDescription"
        Me.lblCommishbacdeviceobjectDescription.Size = New System.Drawing.Size(177, 16)
        Me.lblCommishbacdeviceobjectDescription.TabIndex = 225
        Me.lblCommishbacdeviceobjectDescription.Text = "bacdeviceobjectDescription"
        '
        'lblCommishbacDeviceobjectName
        '
        Me.lblCommishbacDeviceobjectName.AutoSize = True
        Me.lblCommishbacDeviceobjectName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishbacDeviceobjectName.Location = New System.Drawing.Point(473, 278)
        Me.lblCommishbacDeviceobjectName.Name = "lblCommishbacDeviceobjectName"
        Me.lblCommishbacDeviceobjectName.Size = New System.Drawing.Size(148, 16)
        Me.lblCommishbacDeviceobjectName.TabIndex = 224
        Me.lblCommishbacDeviceobjectName.Text = "bacDeviceobjectName"
        '
        'lblCommishbacBaud
        '
        Me.lblCommishbacBaud.AutoSize = True
        Me.lblCommishbacBaud.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishbacBaud.Location = New System.Drawing.Point(473, 261)
        Me.lblCommishbacBaud.Name = "lblCommishbacBaud"
        Me.lblCommishbacBaud.Size = New System.Drawing.Size(192, 16)
        Me.lblCommishbacBaud.TabIndex = 223
        Me.lblCommishbacBaud.Text = "BACnet Hardware Not Installed"
        '
        'lblCommishmacAddr
        '
        Me.lblCommishmacAddr.AutoSize = True
        Me.lblCommishmacAddr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishmacAddr.Location = New System.Drawing.Point(473, 245)
        Me.lblCommishmacAddr.Name = "lblCommishmacAddr"
        Me.lblCommishmacAddr.Size = New System.Drawing.Size(63, 16)
        Me.lblCommishmacAddr.TabIndex = 222
        Me.lblCommishmacAddr.Text = "macAddr"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(399, 156)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(68, 16)
        Me.Label58.TabIndex = 221
        Me.Label58.Text = "Cal Lo Hz:"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(354, 206)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(113, 16)
        Me.Label60.TabIndex = 220
        Me.Label60.Text = "Cal High Velocity:"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(387, 190)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(81, 16)
        Me.Label62.TabIndex = 219
        Me.Label62.Text = "Cal High Hz:"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(367, 173)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(100, 16)
        Me.Label63.TabIndex = 218
        Me.Label63.Text = "Cal Lo Velocity:"
        '
        'lblCommishfpmCalLoHz
        '
        Me.lblCommishfpmCalLoHz.AutoSize = True
        Me.lblCommishfpmCalLoHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishfpmCalLoHz.Location = New System.Drawing.Point(473, 156)
        Me.lblCommishfpmCalLoHz.Name = "lblCommishfpmCalLoHz"
        Me.lblCommishfpmCalLoHz.Size = New System.Drawing.Size(81, 16)
        Me.lblCommishfpmCalLoHz.TabIndex = 217
        Me.lblCommishfpmCalLoHz.Text = "fpmCalLoHz"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(408, 136)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(161, 16)
        Me.Label70.TabIndex = 216
        Me.Label70.Text = "Sensor 1-2 Calibration"
        '
        'lblCommishfpmCalHighFpm
        '
        Me.lblCommishfpmCalHighFpm.AutoSize = True
        Me.lblCommishfpmCalHighFpm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishfpmCalHighFpm.Location = New System.Drawing.Point(473, 207)
        Me.lblCommishfpmCalHighFpm.Name = "lblCommishfpmCalHighFpm"
        Me.lblCommishfpmCalHighFpm.Size = New System.Drawing.Size(105, 16)
        Me.lblCommishfpmCalHighFpm.TabIndex = 215
        Me.lblCommishfpmCalHighFpm.Text = "fpmCalHighFpm"
        '
        'lblCommishfpmCalhighHz
        '
        Me.lblCommishfpmCalhighHz.AutoSize = True
        Me.lblCommishfpmCalhighHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishfpmCalhighHz.Location = New System.Drawing.Point(474, 190)
        Me.lblCommishfpmCalhighHz.Name = "lblCommishfpmCalhighHz"
        Me.lblCommishfpmCalhighHz.Size = New System.Drawing.Size(91, 16)
        Me.lblCommishfpmCalhighHz.TabIndex = 214
        Me.lblCommishfpmCalhighHz.Text = "fpmCalhighHz"
        '
        'lblCommishfpmCalLoFpm
        '
        Me.lblCommishfpmCalLoFpm.AutoSize = True
        Me.lblCommishfpmCalLoFpm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishfpmCalLoFpm.Location = New System.Drawing.Point(473, 173)
        Me.lblCommishfpmCalLoFpm.Name = "lblCommishfpmCalLoFpm"
        Me.lblCommishfpmCalLoFpm.Size = New System.Drawing.Size(92, 16)
        Me.lblCommishfpmCalLoFpm.TabIndex = 213
        Me.lblCommishfpmCalLoFpm.Text = "fpmCalLoFpm"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(6, 330)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(114, 17)
        Me.Label57.TabIndex = 193
        Me.Label57.Text = "FIELD NOTES:"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(365, 75)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(102, 16)
        Me.Label134.TabIndex = 191
        Me.Label134.Text = "Balancer Offset:"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(304, 95)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(163, 16)
        Me.Label141.TabIndex = 184
        Me.Label141.Text = "Full Scale Volume Range:"
        '
        'lblCommishMaxCfm
        '
        Me.lblCommishMaxCfm.AutoSize = True
        Me.lblCommishMaxCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishMaxCfm.Location = New System.Drawing.Point(473, 95)
        Me.lblCommishMaxCfm.Name = "lblCommishMaxCfm"
        Me.lblCommishMaxCfm.Size = New System.Drawing.Size(56, 16)
        Me.lblCommishMaxCfm.TabIndex = 178
        Me.lblCommishMaxCfm.Text = "maxCfm"
        '
        'lblCommishAdjVol1
        '
        Me.lblCommishAdjVol1.AutoSize = True
        Me.lblCommishAdjVol1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommishAdjVol1.Location = New System.Drawing.Point(473, 75)
        Me.lblCommishAdjVol1.Name = "lblCommishAdjVol1"
        Me.lblCommishAdjVol1.Size = New System.Drawing.Size(54, 16)
        Me.lblCommishAdjVol1.TabIndex = 170
        Me.lblCommishAdjVol1.Text = "adjVol1"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.Valdarel_color_Logo_BG
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(172, 82)
        Me.Panel1.TabIndex = 251
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(24, 686)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(364, 13)
        Me.Label140.TabIndex = 16
        Me.Label140.Text = "AVC Airflow Controller               Valdarel LLC                www.airflowvendor" & _
            ".example "
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(199, 537)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(129, 17)
        Me.Label29.TabIndex = 197
        Me.Label29.Text = "AO Cal Min Output:"
        Me.Label29.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(253, 518)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(75, 17)
        Me.Label30.TabIndex = 196
        Me.Label30.Text = "AO Cal 2y:"
        Me.Label30.Visible = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(254, 499)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(74, 17)
        Me.Label31.TabIndex = 195
        Me.Label31.Text = "AO Cal 2x:"
        Me.Label31.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(253, 480)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(75, 17)
        Me.Label32.TabIndex = 194
        Me.Label32.Text = "AO Cal 1y:"
        Me.Label32.Visible = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(254, 461)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(74, 17)
        Me.Label33.TabIndex = 193
        Me.Label33.Text = "AO Cal 1x:"
        Me.Label33.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(231, 424)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(97, 17)
        Me.Label34.TabIndex = 192
        Me.Label34.Text = "AO Full Scale:"
        Me.Label34.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(218, 221)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(110, 17)
        Me.Label20.TabIndex = 187
        Me.Label20.Text = "Display Version:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(201, 204)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(127, 17)
        Me.Label26.TabIndex = 181
        Me.Label26.Text = "Firmware Revision:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(198, 335)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(130, 17)
        Me.Label11.TabIndex = 179
        Me.Label11.Text = "Display Connected:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(178, 316)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(150, 17)
        Me.Label12.TabIndex = 178
        Me.Label12.Text = "24v Power Connected:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(167, 297)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(161, 17)
        Me.Label13.TabIndex = 177
        Me.Label13.Text = "Accunet Board Installed:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(189, 278)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(139, 17)
        Me.Label14.TabIndex = 176
        Me.Label14.Text = "Usb Power Selected:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(171, 259)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(157, 17)
        Me.Label15.TabIndex = 175
        Me.Label15.Text = "BACnet Board Installed:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(196, 556)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(132, 17)
        Me.Label28.TabIndex = 198
        Me.Label28.Text = "AO Cal Max Output:"
        Me.Label28.Visible = False
        '
        'lblDateTimeStamp
        '
        Me.lblDateTimeStamp.AutoSize = True
        Me.lblDateTimeStamp.Location = New System.Drawing.Point(571, 686)
        Me.lblDateTimeStamp.Name = "lblDateTimeStamp"
        Me.lblDateTimeStamp.Size = New System.Drawing.Size(51, 13)
        Me.lblDateTimeStamp.TabIndex = 15
        Me.lblDateTimeStamp.Text = "Label143"
        Me.lblDateTimeStamp.Visible = False
        '
        'CurrentTabToolStripMenuItem
        '
        Me.CurrentTabToolStripMenuItem.Name = "CurrentTabToolStripMenuItem"
        Me.CurrentTabToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CurrentTabToolStripMenuItem.Text = "Current Tab"
        '
        'AllTabsToolStripMenuItem
        '
        Me.AllTabsToolStripMenuItem.Name = "AllTabsToolStripMenuItem"
        Me.AllTabsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AllTabsToolStripMenuItem.Text = "All Tabs"
        '
        'PrintToolStripMenuItem1
        '
        Me.PrintToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllTabsToolStripMenuItem, Me.CurrentTabToolStripMenuItem})
        Me.PrintToolStripMenuItem1.Name = "PrintToolStripMenuItem1"
        Me.PrintToolStripMenuItem1.Size = New System.Drawing.Size(44, 20)
        Me.PrintToolStripMenuItem1.Text = "Print"
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem1})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(737, 24)
        Me.MenuStrip.TabIndex = 14
        Me.MenuStrip.Text = "MenuStrip1"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.AllowPrintToFile = False
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(167, 407)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(161, 17)
        Me.Label8.TabIndex = 174
        Me.Label8.Text = "AO Manual Mode Value:"
        Me.Label8.Visible = False
        '
        'lblCfg_BACnet
        '
        Me.lblCfg_BACnet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCfg_BACnet.Location = New System.Drawing.Point(220, 285)
        Me.lblCfg_BACnet.Name = "lblCfg_BACnet"
        Me.lblCfg_BACnet.Size = New System.Drawing.Size(240, 16)
        Me.lblCfg_BACnet.TabIndex = 255
        Me.lblCfg_BACnet.Text = "BACnet"
        Me.lblCfg_BACnet.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(244, 164)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(90, 16)
        Me.Label35.TabIndex = 171
        Me.Label35.Text = "Display Units:"
        '
        'TabConfiguration
        '
        Me.TabConfiguration.BackColor = System.Drawing.Color.White
        Me.TabConfiguration.Controls.Add(Me.lblCfg_flUnits1VelDisplay)
        Me.TabConfiguration.Controls.Add(Me.Label156)
        Me.TabConfiguration.Controls.Add(Me.lblCfg_BACnet)
        Me.TabConfiguration.Controls.Add(Me.Label35)
        Me.TabConfiguration.Controls.Add(Me.Label38)
        Me.TabConfiguration.Controls.Add(Me.Label40)
        Me.TabConfiguration.Controls.Add(Me.Label45)
        Me.TabConfiguration.Controls.Add(Me.Label47)
        Me.TabConfiguration.Controls.Add(Me.Label48)
        Me.TabConfiguration.Controls.Add(Me.Label49)
        Me.TabConfiguration.Controls.Add(Me.Label50)
        Me.TabConfiguration.Controls.Add(Me.Label6)
        Me.TabConfiguration.Controls.Add(Me.lblCfg_flUnits1VolDisplay)
        Me.TabConfiguration.Controls.Add(Me.lblCfg_flUnits1)
        Me.TabConfiguration.Controls.Add(Me.lblCfg_actCh)
        Me.TabConfiguration.Controls.Add(Me.Label37)
        Me.TabConfiguration.Controls.Add(Me.lblCfg_bacDevId)
        Me.TabConfiguration.Controls.Add(Me.lblCfg_bacdeviceobjectDescription)
        Me.TabConfiguration.Controls.Add(Me.lblCfg_bacDeviceobjectName)
        Me.TabConfiguration.Controls.Add(Me.lblCfg_bacBaud)
        Me.TabConfiguration.Controls.Add(Me.lblCfg_macAddr)
        Me.TabConfiguration.Controls.Add(Me.Panel3)
        Me.TabConfiguration.Location = New System.Drawing.Point(4, 28)
        Me.TabConfiguration.Name = "TabConfiguration"
        Me.TabConfiguration.Size = New System.Drawing.Size(704, 625)
        Me.TabConfiguration.TabIndex = 2
        Me.TabConfiguration.Text = "Configuration"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(270, 301)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(64, 16)
        Me.Label38.TabIndex = 169
        Me.Label38.Text = "Vol Units:"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(227, 239)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(107, 16)
        Me.Label40.TabIndex = 167
        Me.Label40.Text = "Active Channels:"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(216, 400)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(118, 16)
        Me.Label45.TabIndex = 162
        Me.Label45.Text = "BACnet Device ID:"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(152, 384)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(182, 16)
        Me.Label47.TabIndex = 160
        Me.Label47.Text = "BACnet Dev. Obj. Description"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(180, 367)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(154, 16)
        Me.Label48.TabIndex = 159
        Me.Label48.Text = "BACnet Dev. Obj. Name:"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(211, 350)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(123, 16)
        Me.Label49.TabIndex = 158
        Me.Label49.Text = "BACnet Baud Rate:"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(192, 334)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(142, 16)
        Me.Label50.TabIndex = 157
        Me.Label50.Text = "BACnet MAC Address:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(287, 146)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(93, 16)
        Me.Label6.TabIndex = 156
        Me.Label6.Text = "Airflow Units"
        '
        'lblCfg_flUnits1VolDisplay
        '
        Me.lblCfg_flUnits1VolDisplay.AutoSize = True
        Me.lblCfg_flUnits1VolDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCfg_flUnits1VolDisplay.Location = New System.Drawing.Point(340, 164)
        Me.lblCfg_flUnits1VolDisplay.Name = "lblCfg_flUnits1VolDisplay"
        Me.lblCfg_flUnits1VolDisplay.Size = New System.Drawing.Size(117, 16)
        Me.lblCfg_flUnits1VolDisplay.TabIndex = 155
        Me.lblCfg_flUnits1VolDisplay.Text = "flUnits1VolDisplay"
        '
        'lblCfg_flUnits1
        '
        Me.lblCfg_flUnits1.AutoSize = True
        Me.lblCfg_flUnits1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCfg_flUnits1.Location = New System.Drawing.Point(340, 301)
        Me.lblCfg_flUnits1.Name = "lblCfg_flUnits1"
        Me.lblCfg_flUnits1.Size = New System.Drawing.Size(51, 16)
        Me.lblCfg_flUnits1.TabIndex = 153
        Me.lblCfg_flUnits1.Text = "flUnits1"
        '
        'lblCfg_actCh
        '
        Me.lblCfg_actCh.AutoSize = True
        Me.lblCfg_actCh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCfg_actCh.Location = New System.Drawing.Point(338, 239)
        Me.lblCfg_actCh.Name = "lblCfg_actCh"
        Me.lblCfg_actCh.Size = New System.Drawing.Size(104, 16)
        Me.lblCfg_actCh.TabIndex = 150
        Me.lblCfg_actCh.Text = "Active Channels"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(270, 217)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(126, 16)
        Me.Label37.TabIndex = 149
        Me.Label37.Text = "Application Type"
        '
        'lblCfg_bacDevId
        '
        Me.lblCfg_bacDevId.AutoSize = True
        Me.lblCfg_bacDevId.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCfg_bacDevId.Location = New System.Drawing.Point(340, 401)
        Me.lblCfg_bacDevId.Name = "lblCfg_bacDevId"
        Me.lblCfg_bacDevId.Size = New System.Drawing.Size(67, 16)
        Me.lblCfg_bacDevId.TabIndex = 143
        Me.lblCfg_bacDevId.Text = "bacDevId"
        '
        'lblCfg_bacdeviceobjectDescription
        '
        Me.lblCfg_bacdeviceobjectDescription.AutoSize = True
        Me.lblCfg_bacdeviceobjectDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCfg_bacdeviceobjectDescription.Location = New System.Drawing.Point(340, 384)
        Me.lblCfg_bacdeviceobjectDescription.Name = "lblCfg_bacdeviceobjectDescription"
        Me.lblCfg_bacdeviceobjectDescription.Size = New System.Drawing.Size(177, 16)
        Me.lblCfg_bacdeviceobjectDescription.TabIndex = 66
        Me.lblCfg_bacdeviceobjectDescription.Text = "bacdeviceobjectDescription"
        '
        'lblCfg_bacDeviceobjectName
        '
        Me.lblCfg_bacDeviceobjectName.AutoSize = True
        Me.lblCfg_bacDeviceobjectName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCfg_bacDeviceobjectName.Location = New System.Drawing.Point(340, 367)
        Me.lblCfg_bacDeviceobjectName.Name = "lblCfg_bacDeviceobjectName"
        Me.lblCfg_bacDeviceobjectName.Size = New System.Drawing.Size(148, 16)
        Me.lblCfg_bacDeviceobjectName.TabIndex = 65
        Me.lblCfg_bacDeviceobjectName.Text = "bacDeviceobjectName"
        '
        'lblCfg_bacBaud
        '
        Me.lblCfg_bacBaud.AutoSize = True
        Me.lblCfg_bacBaud.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCfg_bacBaud.Location = New System.Drawing.Point(340, 350)
        Me.lblCfg_bacBaud.Name = "lblCfg_bacBaud"
        Me.lblCfg_bacBaud.Size = New System.Drawing.Size(192, 16)
        Me.lblCfg_bacBaud.TabIndex = 64
        Me.lblCfg_bacBaud.Text = "BACnet Hardware Not Installed"
        '
        'lblCfg_macAddr
        '
        Me.lblCfg_macAddr.AutoSize = True
        Me.lblCfg_macAddr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCfg_macAddr.Location = New System.Drawing.Point(340, 334)
        Me.lblCfg_macAddr.Name = "lblCfg_macAddr"
        Me.lblCfg_macAddr.Size = New System.Drawing.Size(63, 16)
        Me.lblCfg_macAddr.TabIndex = 63
        Me.lblCfg_macAddr.Text = "macAddr"
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = My.Resources.Resources.Valdarel_color_Logo_BG
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(172, 82)
        Me.Panel3.TabIndex = 253
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(384, 433)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(83, 16)
        Me.Label99.TabIndex = 229
        Me.Label99.Text = "Sensor 4 Off:"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(384, 416)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(83, 16)
        Me.Label100.TabIndex = 228
        Me.Label100.Text = "Sensor 3 Off:"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(384, 399)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(83, 16)
        Me.Label101.TabIndex = 227
        Me.Label101.Text = "Sensor 2 Off:"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(384, 382)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(83, 16)
        Me.Label102.TabIndex = 226
        Me.Label102.Text = "Sensor 1 Off:"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(145, 433)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(84, 16)
        Me.Label53.TabIndex = 213
        Me.Label53.Text = "Sensor 4 On:"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(276, 261)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(68, 16)
        Me.Label119.TabIndex = 212
        Me.Label119.Text = "Cal Lo Hz:"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(231, 312)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(111, 16)
        Me.Label120.TabIndex = 211
        Me.Label120.Text = "Cal High Volume:"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(264, 295)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(81, 16)
        Me.Label123.TabIndex = 210
        Me.Label123.Text = "Cal High Hz:"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(244, 278)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(98, 16)
        Me.Label124.TabIndex = 209
        Me.Label124.Text = "Cal Lo Volume:"
        '
        'tcControllerSetpointParameters
        '
        Me.tcControllerSetpointParameters.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tcControllerSetpointParameters.Controls.Add(Me.TabAdjustment)
        Me.tcControllerSetpointParameters.Controls.Add(Me.TabCalibration)
        Me.tcControllerSetpointParameters.Controls.Add(Me.TabConfiguration)
        Me.tcControllerSetpointParameters.Controls.Add(Me.TabInformation)
        Me.tcControllerSetpointParameters.Controls.Add(Me.TabCommissioningPage)
        Me.tcControllerSetpointParameters.Controls.Add(Me.TabAlarms)
        Me.tcControllerSetpointParameters.Controls.Add(Me.TabInputs)
        Me.tcControllerSetpointParameters.Controls.Add(Me.TabOutputs)
        Me.tcControllerSetpointParameters.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcControllerSetpointParameters.Location = New System.Drawing.Point(12, 27)
        Me.tcControllerSetpointParameters.Name = "tcControllerSetpointParameters"
        Me.tcControllerSetpointParameters.SelectedIndex = 0
        Me.tcControllerSetpointParameters.Size = New System.Drawing.Size(712, 657)
        Me.tcControllerSetpointParameters.TabIndex = 13
        '
        'TabAdjustment
        '
        Me.TabAdjustment.BackColor = System.Drawing.Color.White
        Me.TabAdjustment.Controls.Add(Me.lblAdj_maxCfm3_4)
        Me.TabAdjustment.Controls.Add(Me.Label41)
        Me.TabAdjustment.Controls.Add(Me.Label36)
        Me.TabAdjustment.Controls.Add(Me.Label1)
        Me.TabAdjustment.Controls.Add(Me.lblAdj_adjVol0)
        Me.TabAdjustment.Controls.Add(Me.Panel5)
        Me.TabAdjustment.Controls.Add(Me.Label133)
        Me.TabAdjustment.Controls.Add(Me.Label127)
        Me.TabAdjustment.Controls.Add(Me.lblAdj_maxCfm1_2)
        Me.TabAdjustment.Controls.Add(Me.lblAdj_adjVol1)
        Me.TabAdjustment.Location = New System.Drawing.Point(4, 28)
        Me.TabAdjustment.Name = "TabAdjustment"
        Me.TabAdjustment.Padding = New System.Windows.Forms.Padding(3)
        Me.TabAdjustment.Size = New System.Drawing.Size(704, 625)
        Me.TabAdjustment.TabIndex = 0
        Me.TabAdjustment.Text = "Adjustment"
        '
        'lblAdj_maxCfm3_4
        '
        Me.lblAdj_maxCfm3_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAdj_maxCfm3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdj_maxCfm3_4.Location = New System.Drawing.Point(374, 314)
        Me.lblAdj_maxCfm3_4.Name = "lblAdj_maxCfm3_4"
        Me.lblAdj_maxCfm3_4.Size = New System.Drawing.Size(70, 25)
        Me.lblAdj_maxCfm3_4.TabIndex = 258
        Me.lblAdj_maxCfm3_4.Text = "maxCfm"
        Me.lblAdj_maxCfm3_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(374, 268)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(70, 22)
        Me.Label41.TabIndex = 257
        Me.Label41.Text = "3 - 4"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(303, 268)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(70, 22)
        Me.Label36.TabIndex = 256
        Me.Label36.Text = "1 - 2"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(303, 245)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(141, 23)
        Me.Label1.TabIndex = 255
        Me.Label1.Text = "Valve Sensor Pair"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAdj_adjVol0
        '
        Me.lblAdj_adjVol0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAdj_adjVol0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdj_adjVol0.Location = New System.Drawing.Point(303, 290)
        Me.lblAdj_adjVol0.Name = "lblAdj_adjVol0"
        Me.lblAdj_adjVol0.Size = New System.Drawing.Size(70, 24)
        Me.lblAdj_adjVol0.TabIndex = 254
        Me.lblAdj_adjVol0.Text = "adjVol0"
        Me.lblAdj_adjVol0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = My.Resources.Resources.Valdarel_color_Logo_BG
        Me.Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel5.Location = New System.Drawing.Point(3, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(172, 82)
        Me.Panel5.TabIndex = 253
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(199, 294)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(102, 16)
        Me.Label133.TabIndex = 169
        Me.Label133.Text = "Balancer Offset:"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(219, 319)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(82, 16)
        Me.Label127.TabIndex = 162
        Me.Label127.Text = "Max Volume"
        '
        'lblAdj_maxCfm1_2
        '
        Me.lblAdj_maxCfm1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAdj_maxCfm1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdj_maxCfm1_2.Location = New System.Drawing.Point(303, 314)
        Me.lblAdj_maxCfm1_2.Name = "lblAdj_maxCfm1_2"
        Me.lblAdj_maxCfm1_2.Size = New System.Drawing.Size(70, 25)
        Me.lblAdj_maxCfm1_2.TabIndex = 156
        Me.lblAdj_maxCfm1_2.Text = "maxCfm"
        Me.lblAdj_maxCfm1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAdj_adjVol1
        '
        Me.lblAdj_adjVol1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub
End Class
