Partial Class frmViewControllerParameters
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'lblAdj_adjVol1
        '
        Me.lblAdj_adjVol1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdj_adjVol1.Location = New System.Drawing.Point(374, 290)
        Me.lblAdj_adjVol1.Name = "lblAdj_adjVol1"
        Me.lblAdj_adjVol1.Size = New System.Drawing.Size(70, 24)
        Me.lblAdj_adjVol1.TabIndex = 148
        Me.lblAdj_adjVol1.Text = "adjVol1"
        Me.lblAdj_adjVol1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabCalibration
        '
        Me.TabCalibration.BackColor = System.Drawing.Color.White
        Me.TabCalibration.Controls.Add(Me.Panel4)
        Me.TabCalibration.Controls.Add(Me.Label99)
        Me.TabCalibration.Controls.Add(Me.Label100)
        Me.TabCalibration.Controls.Add(Me.Label101)
        Me.TabCalibration.Controls.Add(Me.Label102)
        Me.TabCalibration.Controls.Add(Me.Label53)
        Me.TabCalibration.Controls.Add(Me.Label119)
        Me.TabCalibration.Controls.Add(Me.Label120)
        Me.TabCalibration.Controls.Add(Me.Label123)
        Me.TabCalibration.Controls.Add(Me.Label124)
        Me.TabCalibration.Controls.Add(Me.Label84)
        Me.TabCalibration.Controls.Add(Me.Label85)
        Me.TabCalibration.Controls.Add(Me.Label86)
        Me.TabCalibration.Controls.Add(Me.lblCal_fpmCalLoHz)
        Me.TabCalibration.Controls.Add(Me.Label74)
        Me.TabCalibration.Controls.Add(Me.lblCal_fpmCalHighFpm)
        Me.TabCalibration.Controls.Add(Me.lblCal_fpmCalhighHz)
        Me.TabCalibration.Controls.Add(Me.lblCal_fpmCalLoFpm)
        Me.TabCalibration.Controls.Add(Me.lblCal_sensorOff4)
        Me.TabCalibration.Controls.Add(Me.lblCal_sensorOff3)
        Me.TabCalibration.Controls.Add(Me.lblCal_sensorOff2)
        Me.TabCalibration.Controls.Add(Me.lblCal_sensorOff1)
        Me.TabCalibration.Controls.Add(Me.Label67)
        Me.TabCalibration.Controls.Add(Me.Label68)
        Me.TabCalibration.Controls.Add(Me.lblCal_sensorOn4)
        Me.TabCalibration.Controls.Add(Me.lblCal_sensorOn3)
        Me.TabCalibration.Controls.Add(Me.lblCal_sensorOn2)
        Me.TabCalibration.Controls.Add(Me.lblCal_sensorOn1)
        Me.TabCalibration.Location = New System.Drawing.Point(4, 28)
        Me.TabCalibration.Name = "TabCalibration"
        Me.TabCalibration.Padding = New System.Windows.Forms.Padding(3)
        Me.TabCalibration.Size = New System.Drawing.Size(704, 625)
        Me.TabCalibration.TabIndex = 1
        Me.TabCalibration.Text = "Calibration"
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = My.Resources.Resources.Valdarel_color_Logo_BG
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel4.Location = New System.Drawing.Point(3, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(172, 82)
        Me.Panel4.TabIndex = 257
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(145, 416)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(84, 16)
        Me.Label84.TabIndex = 163
        Me.Label84.Text = "Sensor 3 On:"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(145, 399)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(84, 16)
        Me.Label85.TabIndex = 162
        Me.Label85.Text = "Sensor 2 On:"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(145, 382)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(84, 16)
        Me.Label86.TabIndex = 161
        Me.Label86.Text = "Sensor 1 On:"
        '
        'lblCal_fpmCalLoHz
        '
        Me.lblCal_fpmCalLoHz.AutoSize = True
        Me.lblCal_fpmCalLoHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCal_fpmCalLoHz.Location = New System.Drawing.Point(350, 261)
        Me.lblCal_fpmCalLoHz.Name = "lblCal_fpmCalLoHz"
        Me.lblCal_fpmCalLoHz.Size = New System.Drawing.Size(81, 16)
        Me.lblCal_fpmCalLoHz.TabIndex = 160
        Me.lblCal_fpmCalLoHz.Text = "fpmCalLoHz"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(274, 242)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(136, 16)
        Me.Label74.TabIndex = 159
        Me.Label74.Text = "Sensor Calibration"
        '
        'lblCal_fpmCalHighFpm
        '
        Me.lblCal_fpmCalHighFpm.AutoSize = True
        Me.lblCal_fpmCalHighFpm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCal_fpmCalHighFpm.Location = New System.Drawing.Point(350, 312)
        Me.lblCal_fpmCalHighFpm.Name = "lblCal_fpmCalHighFpm"
        Me.lblCal_fpmCalHighFpm.Size = New System.Drawing.Size(105, 16)
        Me.lblCal_fpmCalHighFpm.TabIndex = 158
        Me.lblCal_fpmCalHighFpm.Text = "fpmCalHighFpm"
        '
        'lblCal_fpmCalhighHz
        '
        Me.lblCal_fpmCalhighHz.AutoSize = True
        Me.lblCal_fpmCalhighHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCal_fpmCalhighHz.Location = New System.Drawing.Point(351, 295)
        Me.lblCal_fpmCalhighHz.Name = "lblCal_fpmCalhighHz"
        Me.lblCal_fpmCalhighHz.Size = New System.Drawing.Size(91, 16)
        Me.lblCal_fpmCalhighHz.TabIndex = 157
        Me.lblCal_fpmCalhighHz.Text = "fpmCalhighHz"
        '
        'lblCal_fpmCalLoFpm
        '
        Me.lblCal_fpmCalLoFpm.AutoSize = True
        Me.lblCal_fpmCalLoFpm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCal_fpmCalLoFpm.Location = New System.Drawing.Point(350, 278)
        Me.lblCal_fpmCalLoFpm.Name = "lblCal_fpmCalLoFpm"
        Me.lblCal_fpmCalLoFpm.Size = New System.Drawing.Size(92, 16)
        Me.lblCal_fpmCalLoFpm.TabIndex = 156
        Me.lblCal_fpmCalLoFpm.Text = "fpmCalLoFpm"
        '
        'lblCal_sensorOff4
        '
        Me.lblCal_sensorOff4.AutoSize = True
        Me.lblCal_sensorOff4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCal_sensorOff4.Location = New System.Drawing.Point(473, 433)
        Me.lblCal_sensorOff4.Name = "lblCal_sensorOff4"
        Me.lblCal_sensorOff4.Size = New System.Drawing.Size(72, 16)
        Me.lblCal_sensorOff4.TabIndex = 126
        Me.lblCal_sensorOff4.Text = "sensorOff4"
        '
        'lblCal_sensorOff3
        '
        Me.lblCal_sensorOff3.AutoSize = True
        Me.lblCal_sensorOff3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCal_sensorOff3.Location = New System.Drawing.Point(473, 416)
        Me.lblCal_sensorOff3.Name = "lblCal_sensorOff3"
        Me.lblCal_sensorOff3.Size = New System.Drawing.Size(72, 16)
        Me.lblCal_sensorOff3.TabIndex = 125
        Me.lblCal_sensorOff3.Text = "sensorOff3"
        '
        'lblCal_sensorOff2
        '
        Me.lblCal_sensorOff2.AutoSize = True
        Me.lblCal_sensorOff2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCal_sensorOff2.Location = New System.Drawing.Point(473, 399)
        Me.lblCal_sensorOff2.Name = "lblCal_sensorOff2"
        Me.lblCal_sensorOff2.Size = New System.Drawing.Size(72, 16)
        Me.lblCal_sensorOff2.TabIndex = 124
        Me.lblCal_sensorOff2.Text = "sensorOff2"
        '
        'lblCal_sensorOff1
        '
        Me.lblCal_sensorOff1.AutoSize = True
        Me.lblCal_sensorOff1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCal_sensorOff1.Location = New System.Drawing.Point(473, 382)
        Me.lblCal_sensorOff1.Name = "lblCal_sensorOff1"
        Me.lblCal_sensorOff1.Size = New System.Drawing.Size(72, 16)
        Me.lblCal_sensorOff1.TabIndex = 123
        Me.lblCal_sensorOff1.Text = "sensorOff1"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(389, 363)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(150, 16)
        Me.Label67.TabIndex = 116
        Me.Label67.Text = "SensorOff Threshold"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(145, 363)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(154, 16)
        Me.Label68.TabIndex = 115
        Me.Label68.Text = "Sensor On Threshold"
        '
        'lblCal_sensorOn4
        '
        Me.lblCal_sensorOn4.AutoSize = True
        Me.lblCal_sensorOn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCal_sensorOn4.Location = New System.Drawing.Point(235, 433)
        Me.lblCal_sensorOn4.Name = "lblCal_sensorOn4"
        Me.lblCal_sensorOn4.Size = New System.Drawing.Size(73, 16)
        Me.lblCal_sensorOn4.TabIndex = 108
        Me.lblCal_sensorOn4.Text = "sensorOn4"
        '
        'lblCal_sensorOn3
        '
        Me.lblCal_sensorOn3.AutoSize = True
        Me.lblCal_sensorOn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCal_sensorOn3.Location = New System.Drawing.Point(235, 416)
        Me.lblCal_sensorOn3.Name = "lblCal_sensorOn3"
        Me.lblCal_sensorOn3.Size = New System.Drawing.Size(73, 16)
        Me.lblCal_sensorOn3.TabIndex = 107
        Me.lblCal_sensorOn3.Text = "sensorOn3"
        '
        'lblCal_sensorOn2
        '
        Me.lblCal_sensorOn2.AutoSize = True
        Me.lblCal_sensorOn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCal_sensorOn2.Location = New System.Drawing.Point(235, 399)
        Me.lblCal_sensorOn2.Name = "lblCal_sensorOn2"
        Me.lblCal_sensorOn2.Size = New System.Drawing.Size(73, 16)
        Me.lblCal_sensorOn2.TabIndex = 106
        Me.lblCal_sensorOn2.Text = "sensorOn2"
        '
        'lblCal_sensorOn1
        '
        Me.lblCal_sensorOn1.AutoSize = True
        Me.lblCal_sensorOn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCal_sensorOn1.Location = New System.Drawing.Point(235, 382)
        Me.lblCal_sensorOn1.Name = "lblCal_sensorOn1"
        Me.lblCal_sensorOn1.Size = New System.Drawing.Size(73, 16)
        Me.lblCal_sensorOn1.TabIndex = 105
        Me.lblCal_sensorOn1.Text = "sensorOn1"
        '
        'TabInformation
        '
        Me.TabInformation.BackColor = System.Drawing.Color.White
        Me.TabInformation.Controls.Add(Me.Panel2)
        Me.TabInformation.Controls.Add(Me.Label28)
        Me.TabInformation.Controls.Add(Me.Label29)
        Me.TabInformation.Controls.Add(Me.Label30)
        Me.TabInformation.Controls.Add(Me.Label31)
        Me.TabInformation.Controls.Add(Me.Label32)
        Me.TabInformation.Controls.Add(Me.Label33)
        Me.TabInformation.Controls.Add(Me.Label34)
        Me.TabInformation.Controls.Add(Me.Label20)
        Me.TabInformation.Controls.Add(Me.Label26)
        Me.TabInformation.Controls.Add(Me.Label11)
        Me.TabInformation.Controls.Add(Me.Label12)
        Me.TabInformation.Controls.Add(Me.Label13)
        Me.TabInformation.Controls.Add(Me.Label14)
        Me.TabInformation.Controls.Add(Me.Label15)
        Me.TabInformation.Controls.Add(Me.Label8)
        Me.TabInformation.Controls.Add(Me.Label9)
        Me.TabInformation.Controls.Add(Me.Label10)
        Me.TabInformation.Controls.Add(Me.Label7)
        Me.TabInformation.Controls.Add(Me.Label5)
        Me.TabInformation.Controls.Add(Me.Label4)
        Me.TabInformation.Controls.Add(Me.Label3)
        Me.TabInformation.Controls.Add(Me.Label2)
        Me.TabInformation.Controls.Add(Me.lblInfo_aoScale1_Maxoutput)
        Me.TabInformation.Controls.Add(Me.lblInfo_aoScale1_MinOutput)
        Me.TabInformation.Controls.Add(Me.lblInfo_aoScale1_Cal2y)
        Me.TabInformation.Controls.Add(Me.lblInfo_aoScale1_Cal2x)
        Me.TabInformation.Controls.Add(Me.lblInfo_aoScale1_Cal1y)
        Me.TabInformation.Controls.Add(Me.lblInfo_aoScale1_Cal1x)
        Me.TabInformation.Controls.Add(Me.lblInfo_aoScale1_FullScaleOutput)
        Me.TabInformation.Controls.Add(Me.lblInfo_aoOffValue1)
        Me.TabInformation.Controls.Add(Me.lblInfo_aoDataSource1)
        Me.TabInformation.Controls.Add(Me.lblInfo_aoCfg1)
        Me.TabInformation.Controls.Add(Me.lblInfo_ModelNumber)
        Me.TabInformation.Controls.Add(Me.lblInfo_TagName)
        Me.TabInformation.Controls.Add(Me.lblInfo_FlashWriteCounter)
        Me.TabInformation.Controls.Add(Me.lblInfo_Mfgdate)
        Me.TabInformation.Controls.Add(Me.lblInfo_eSn)
        Me.TabInformation.Controls.Add(Me.lblInfo_display_version)
        Me.TabInformation.Controls.Add(Me.lblInfo_FWRevision)
        Me.TabInformation.Controls.Add(Me.lblInfo_sysInfo1DisplayConnected)
        Me.TabInformation.Controls.Add(Me.lblInfo_sysInfo1AcPowerState)
        Me.TabInformation.Controls.Add(Me.lblInfo_sysInfo1DaughterBoardState)
        Me.TabInformation.Controls.Add(Me.lblInfo_sysInfo1UsbSwitchState)
        Me.TabInformation.Controls.Add(Me.lblInfo_sysInfo1BACnetBoardState)
        Me.TabInformation.Location = New System.Drawing.Point(4, 28)
        Me.TabInformation.Name = "TabInformation"
        Me.TabInformation.Size = New System.Drawing.Size(704, 625)
        Me.TabInformation.TabIndex = 3
        Me.TabInformation.Text = "Information"
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.Valdarel_color_Logo_BG
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(172, 82)
        Me.Panel2.TabIndex = 252
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(204, 388)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(124, 17)
        Me.Label9.TabIndex = 173
        Me.Label9.Text = "AO Signal Source:"
        Me.Label9.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(217, 369)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(111, 17)
        Me.Label10.TabIndex = 172
        Me.Label10.Text = "AO Signal Type:"
        Me.Label10.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(224, 151)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 17)
        Me.Label7.TabIndex = 171
        Me.Label7.Text = "Model Number:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(250, 134)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 17)
        Me.Label5.TabIndex = 170
        Me.Label5.Text = "Tag Name:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(255, 117)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 17)
        Me.Label4.TabIndex = 169
        Me.Label4.Text = "Mfg. Date:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(199, 168)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(129, 17)
        Me.Label3.TabIndex = 168
        Me.Label3.Text = "FlashWriteCounter:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(291, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 17)
        Me.Label2.TabIndex = 167
        Me.Label2.Text = "eSn:"
        '
        'lblInfo_aoScale1_Maxoutput
        '
        Me.lblInfo_aoScale1_Maxoutput.AutoSize = True
        Me.lblInfo_aoScale1_Maxoutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_aoScale1_Maxoutput.Location = New System.Drawing.Point(334, 556)
        Me.lblInfo_aoScale1_Maxoutput.Name = "lblInfo_aoScale1_Maxoutput"
        Me.lblInfo_aoScale1_Maxoutput.Size = New System.Drawing.Size(140, 17)
        Me.lblInfo_aoScale1_Maxoutput.TabIndex = 166
        Me.lblInfo_aoScale1_Maxoutput.Text = "aoScale1_Maxoutput"
        Me.lblInfo_aoScale1_Maxoutput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInfo_aoScale1_Maxoutput.Visible = False
        '
        'lblInfo_aoScale1_MinOutput
        '
        Me.lblInfo_aoScale1_MinOutput.AutoSize = True
        Me.lblInfo_aoScale1_MinOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_aoScale1_MinOutput.Location = New System.Drawing.Point(334, 537)
        Me.lblInfo_aoScale1_MinOutput.Name = "lblInfo_aoScale1_MinOutput"
        Me.lblInfo_aoScale1_MinOutput.Size = New System.Drawing.Size(140, 17)
        Me.lblInfo_aoScale1_MinOutput.TabIndex = 165
        Me.lblInfo_aoScale1_MinOutput.Text = "aoScale1_MinOutput"
        Me.lblInfo_aoScale1_MinOutput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInfo_aoScale1_MinOutput.Visible = False
        '
        'lblInfo_aoScale1_Cal2y
        '
        Me.lblInfo_aoScale1_Cal2y.AutoSize = True
        Me.lblInfo_aoScale1_Cal2y.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_aoScale1_Cal2y.Location = New System.Drawing.Point(334, 518)
        Me.lblInfo_aoScale1_Cal2y.Name = "lblInfo_aoScale1_Cal2y"
        Me.lblInfo_aoScale1_Cal2y.Size = New System.Drawing.Size(110, 17)
        Me.lblInfo_aoScale1_Cal2y.TabIndex = 164
        Me.lblInfo_aoScale1_Cal2y.Text = "aoScale1_Cal2y"
        Me.lblInfo_aoScale1_Cal2y.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInfo_aoScale1_Cal2y.Visible = False
        '
        'lblInfo_aoScale1_Cal2x
        '
        Me.lblInfo_aoScale1_Cal2x.AutoSize = True
        Me.lblInfo_aoScale1_Cal2x.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_aoScale1_Cal2x.Location = New System.Drawing.Point(334, 499)
        Me.lblInfo_aoScale1_Cal2x.Name = "lblInfo_aoScale1_Cal2x"
        Me.lblInfo_aoScale1_Cal2x.Size = New System.Drawing.Size(109, 17)
        Me.lblInfo_aoScale1_Cal2x.TabIndex = 163
        Me.lblInfo_aoScale1_Cal2x.Text = "aoScale1_Cal2x"
        Me.lblInfo_aoScale1_Cal2x.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInfo_aoScale1_Cal2x.Visible = False
        '
        'lblInfo_aoScale1_Cal1y
        '
        Me.lblInfo_aoScale1_Cal1y.AutoSize = True
        Me.lblInfo_aoScale1_Cal1y.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_aoScale1_Cal1y.Location = New System.Drawing.Point(334, 480)
        Me.lblInfo_aoScale1_Cal1y.Name = "lblInfo_aoScale1_Cal1y"
        Me.lblInfo_aoScale1_Cal1y.Size = New System.Drawing.Size(110, 17)
        Me.lblInfo_aoScale1_Cal1y.TabIndex = 162
        Me.lblInfo_aoScale1_Cal1y.Text = "aoScale1_Cal1y"
        Me.lblInfo_aoScale1_Cal1y.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInfo_aoScale1_Cal1y.Visible = False
        '
        'lblInfo_aoScale1_Cal1x
        '
        Me.lblInfo_aoScale1_Cal1x.AutoSize = True
        Me.lblInfo_aoScale1_Cal1x.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_aoScale1_Cal1x.Location = New System.Drawing.Point(334, 461)
        Me.lblInfo_aoScale1_Cal1x.Name = "lblInfo_aoScale1_Cal1x"
        Me.lblInfo_aoScale1_Cal1x.Size = New System.Drawing.Size(109, 17)
        Me.lblInfo_aoScale1_Cal1x.TabIndex = 161
        Me.lblInfo_aoScale1_Cal1x.Text = "aoScale1_Cal1x"
        Me.lblInfo_aoScale1_Cal1x.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInfo_aoScale1_Cal1x.Visible = False
        '
        'lblInfo_aoScale1_FullScaleOutput
        '
        Me.lblInfo_aoScale1_FullScaleOutput.AutoSize = True
        Me.lblInfo_aoScale1_FullScaleOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_aoScale1_FullScaleOutput.Location = New System.Drawing.Point(334, 424)
        Me.lblInfo_aoScale1_FullScaleOutput.Name = "lblInfo_aoScale1_FullScaleOutput"
        Me.lblInfo_aoScale1_FullScaleOutput.Size = New System.Drawing.Size(175, 17)
        Me.lblInfo_aoScale1_FullScaleOutput.TabIndex = 160
        Me.lblInfo_aoScale1_FullScaleOutput.Text = "aoScale1_FullScaleOutput"
        Me.lblInfo_aoScale1_FullScaleOutput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInfo_aoScale1_FullScaleOutput.Visible = False
        '
        'lblInfo_aoOffValue1
        '
        Me.lblInfo_aoOffValue1.AutoSize = True
        Me.lblInfo_aoOffValue1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_aoOffValue1.Location = New System.Drawing.Point(334, 407)
        Me.lblInfo_aoOffValue1.Name = "lblInfo_aoOffValue1"
        Me.lblInfo_aoOffValue1.Size = New System.Drawing.Size(87, 17)
        Me.lblInfo_aoOffValue1.TabIndex = 157
        Me.lblInfo_aoOffValue1.Text = "aoOffValue1"
        Me.lblInfo_aoOffValue1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInfo_aoOffValue1.Visible = False
        '
        'lblInfo_aoDataSource1
        '
        Me.lblInfo_aoDataSource1.AutoSize = True
        Me.lblInfo_aoDataSource1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_aoDataSource1.Location = New System.Drawing.Point(334, 388)
        Me.lblInfo_aoDataSource1.Name = "lblInfo_aoDataSource1"
        Me.lblInfo_aoDataSource1.Size = New System.Drawing.Size(107, 17)
        Me.lblInfo_aoDataSource1.TabIndex = 156
        Me.lblInfo_aoDataSource1.Text = "aoDataSource1"
        Me.lblInfo_aoDataSource1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInfo_aoDataSource1.Visible = False
        '
        'lblInfo_aoCfg1
        '
        Me.lblInfo_aoCfg1.AutoSize = True
        Me.lblInfo_aoCfg1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_aoCfg1.Location = New System.Drawing.Point(334, 369)
        Me.lblInfo_aoCfg1.Name = "lblInfo_aoCfg1"
        Me.lblInfo_aoCfg1.Size = New System.Drawing.Size(53, 17)
        Me.lblInfo_aoCfg1.TabIndex = 155
        Me.lblInfo_aoCfg1.Text = "aoCfg1"
        Me.lblInfo_aoCfg1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblInfo_aoCfg1.Visible = False
        '
        'lblInfo_ModelNumber
        '
        Me.lblInfo_ModelNumber.AutoSize = True
        Me.lblInfo_ModelNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_ModelNumber.Location = New System.Drawing.Point(334, 151)
        Me.lblInfo_ModelNumber.Name = "lblInfo_ModelNumber"
        Me.lblInfo_ModelNumber.Size = New System.Drawing.Size(96, 17)
        Me.lblInfo_ModelNumber.TabIndex = 154
        Me.lblInfo_ModelNumber.Text = "ModelNumber"
        Me.lblInfo_ModelNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_TagName
        '
        Me.lblInfo_TagName.AutoSize = True
        Me.lblInfo_TagName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_TagName.Location = New System.Drawing.Point(334, 134)
        Me.lblInfo_TagName.Name = "lblInfo_TagName"
        Me.lblInfo_TagName.Size = New System.Drawing.Size(70, 17)
        Me.lblInfo_TagName.TabIndex = 153
        Me.lblInfo_TagName.Text = "TagName"
        Me.lblInfo_TagName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_FlashWriteCounter
        '
        Me.lblInfo_FlashWriteCounter.AutoSize = True
        Me.lblInfo_FlashWriteCounter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_FlashWriteCounter.Location = New System.Drawing.Point(334, 168)
        Me.lblInfo_FlashWriteCounter.Name = "lblInfo_FlashWriteCounter"
        Me.lblInfo_FlashWriteCounter.Size = New System.Drawing.Size(125, 17)
        Me.lblInfo_FlashWriteCounter.TabIndex = 149
        Me.lblInfo_FlashWriteCounter.Text = "FlashWriteCounter"
        Me.lblInfo_FlashWriteCounter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_Mfgdate
        '
        Me.lblInfo_Mfgdate.AutoSize = True
        Me.lblInfo_Mfgdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_Mfgdate.Location = New System.Drawing.Point(334, 117)
        Me.lblInfo_Mfgdate.Name = "lblInfo_Mfgdate"
        Me.lblInfo_Mfgdate.Size = New System.Drawing.Size(59, 17)
        Me.lblInfo_Mfgdate.TabIndex = 148
        Me.lblInfo_Mfgdate.Text = "Mfgdate"
        Me.lblInfo_Mfgdate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_eSn
        '
        Me.lblInfo_eSn.AutoSize = True
        Me.lblInfo_eSn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_eSn.Location = New System.Drawing.Point(334, 100)
        Me.lblInfo_eSn.Name = "lblInfo_eSn"
        Me.lblInfo_eSn.Size = New System.Drawing.Size(33, 17)
        Me.lblInfo_eSn.TabIndex = 84
        Me.lblInfo_eSn.Text = "eSn"
        Me.lblInfo_eSn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_display_version
        '
        Me.lblInfo_display_version.AutoSize = True
        Me.lblInfo_display_version.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_display_version.Location = New System.Drawing.Point(334, 221)
        Me.lblInfo_display_version.Name = "lblInfo_display_version"
        Me.lblInfo_display_version.Size = New System.Drawing.Size(106, 17)
        Me.lblInfo_display_version.TabIndex = 78
        Me.lblInfo_display_version.Text = "display_version"
        Me.lblInfo_display_version.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_FWRevision
        '
        Me.lblInfo_FWRevision.AutoSize = True
        Me.lblInfo_FWRevision.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_FWRevision.Location = New System.Drawing.Point(334, 204)
        Me.lblInfo_FWRevision.Name = "lblInfo_FWRevision"
        Me.lblInfo_FWRevision.Size = New System.Drawing.Size(83, 17)
        Me.lblInfo_FWRevision.TabIndex = 72
        Me.lblInfo_FWRevision.Text = "FWRevision"
        Me.lblInfo_FWRevision.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_sysInfo1DisplayConnected
        '
        Me.lblInfo_sysInfo1DisplayConnected.AutoSize = True
        Me.lblInfo_sysInfo1DisplayConnected.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_sysInfo1DisplayConnected.Location = New System.Drawing.Point(334, 335)
        Me.lblInfo_sysInfo1DisplayConnected.Name = "lblInfo_sysInfo1DisplayConnected"
        Me.lblInfo_sysInfo1DisplayConnected.Size = New System.Drawing.Size(174, 17)
        Me.lblInfo_sysInfo1DisplayConnected.TabIndex = 69
        Me.lblInfo_sysInfo1DisplayConnected.Text = "sysInfo1DisplayConnected"
        Me.lblInfo_sysInfo1DisplayConnected.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_sysInfo1AcPowerState
        '
        Me.lblInfo_sysInfo1AcPowerState.AutoSize = True
        Me.lblInfo_sysInfo1AcPowerState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_sysInfo1AcPowerState.Location = New System.Drawing.Point(334, 316)
        Me.lblInfo_sysInfo1AcPowerState.Name = "lblInfo_sysInfo1AcPowerState"
        Me.lblInfo_sysInfo1AcPowerState.Size = New System.Drawing.Size(148, 17)
        Me.lblInfo_sysInfo1AcPowerState.TabIndex = 68
        Me.lblInfo_sysInfo1AcPowerState.Text = "sysInfo1AcPowerState"
        Me.lblInfo_sysInfo1AcPowerState.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_sysInfo1DaughterBoardState
        '
        Me.lblInfo_sysInfo1DaughterBoardState.AutoSize = True
        Me.lblInfo_sysInfo1DaughterBoardState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_sysInfo1DaughterBoardState.Location = New System.Drawing.Point(334, 297)
        Me.lblInfo_sysInfo1DaughterBoardState.Name = "lblInfo_sysInfo1DaughterBoardState"
        Me.lblInfo_sysInfo1DaughterBoardState.Size = New System.Drawing.Size(190, 17)
        Me.lblInfo_sysInfo1DaughterBoardState.TabIndex = 67
        Me.lblInfo_sysInfo1DaughterBoardState.Text = "sysInfo1DaughterBoardState"
        Me.lblInfo_sysInfo1DaughterBoardState.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_sysInfo1UsbSwitchState
        '
        Me.lblInfo_sysInfo1UsbSwitchState.AutoSize = True
        Me.lblInfo_sysInfo1UsbSwitchState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_sysInfo1UsbSwitchState.Location = New System.Drawing.Point(334, 278)
        Me.lblInfo_sysInfo1UsbSwitchState.Name = "lblInfo_sysInfo1UsbSwitchState"
        Me.lblInfo_sysInfo1UsbSwitchState.Size = New System.Drawing.Size(158, 17)
        Me.lblInfo_sysInfo1UsbSwitchState.TabIndex = 66
        Me.lblInfo_sysInfo1UsbSwitchState.Text = "sysInfo1UsbSwitchState"
        Me.lblInfo_sysInfo1UsbSwitchState.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInfo_sysInfo1BACnetBoardState
        '
        Me.lblInfo_sysInfo1BACnetBoardState.AutoSize = True
        Me.lblInfo_sysInfo1BACnetBoardState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo_sysInfo1BACnetBoardState.Location = New System.Drawing.Point(334, 259)
        Me.lblInfo_sysInfo1BACnetBoardState.Name = "lblInfo_sysInfo1BACnetBoardState"
        Me.lblInfo_sysInfo1BACnetBoardState.Size = New System.Drawing.Size(178, 17)
        Me.lblInfo_sysInfo1BACnetBoardState.TabIndex = 65
        Me.lblInfo_sysInfo1BACnetBoardState.Text = "sysInfo1BACnetBoardState"
        Me.lblInfo_sysInfo1BACnetBoardState.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabAlarms
        '
        Me.TabAlarms.BackColor = System.Drawing.Color.White
        Me.TabAlarms.Controls.Add(Me.Panel14)
        Me.TabAlarms.Controls.Add(Me.Panel10)
        Me.TabAlarms.Controls.Add(Me.Panel6)
        Me.TabAlarms.Location = New System.Drawing.Point(4, 28)
        Me.TabAlarms.Name = "TabAlarms"
        Me.TabAlarms.Padding = New System.Windows.Forms.Padding(3)
        Me.TabAlarms.Size = New System.Drawing.Size(704, 625)
        Me.TabAlarms.TabIndex = 5
        Me.TabAlarms.Text = "Alarms"
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Label93)
        Me.Panel14.Controls.Add(Me.Label94)
        Me.Panel14.Controls.Add(Me.lblFlowAlarmInDelay)
        Me.Panel14.Controls.Add(Me.lblLowFlowAlarm)
        Me.Panel14.Controls.Add(Me.Label95)
        Me.Panel14.Controls.Add(Me.Label96)
        Me.Panel14.Controls.Add(Me.lblHighFlowAlarm)
        Me.Panel14.Controls.Add(Me.Label97)
        Me.Panel14.Controls.Add(Me.Label98)
        Me.Panel14.Controls.Add(Me.Label103)
        Me.Panel14.Controls.Add(Me.lblFlowAlarmState)
        Me.Panel14.Controls.Add(Me.Label104)
        Me.Panel14.Controls.Add(Me.Label105)
        Me.Panel14.Controls.Add(Me.Label106)
        Me.Panel14.Controls.Add(Me.lblFlowAlarmOutDelay)
        Me.Panel14.Location = New System.Drawing.Point(197, 226)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(356, 136)
        Me.Panel14.TabIndex = 254
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(20, 4)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(224, 17)
        Me.Label93.TabIndex = 122
        Me.Label93.Text = "Airflow Volume Alarm Settings"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(104, 53)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(111, 13)
        Me.Label94.TabIndex = 106
        Me.Label94.Text = "Airflow Low Alarm:"
        '
        'lblFlowAlarmInDelay
        '
        Me.lblFlowAlarmInDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFlowAlarmInDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFlowAlarmInDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblFlowAlarmInDelay.Location = New System.Drawing.Point(216, 68)
        Me.lblFlowAlarmInDelay.Name = "lblFlowAlarmInDelay"
        Me.lblFlowAlarmInDelay.Size = New System.Drawing.Size(60, 20)
        Me.lblFlowAlarmInDelay.TabIndex = 107
        Me.lblFlowAlarmInDelay.Text = "x"
        Me.lblFlowAlarmInDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLowFlowAlarm
        '
        Me.lblLowFlowAlarm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLowFlowAlarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowFlowAlarm.ForeColor = System.Drawing.Color.Blue
        Me.lblLowFlowAlarm.Location = New System.Drawing.Point(216, 49)
        Me.lblLowFlowAlarm.Name = "lblLowFlowAlarm"
        Me.lblLowFlowAlarm.Size = New System.Drawing.Size(60, 20)
        Me.lblLowFlowAlarm.TabIndex = 105
        Me.lblLowFlowAlarm.Text = "x"
        Me.lblLowFlowAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(100, 34)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(114, 13)
        Me.Label95.TabIndex = 104
        Me.Label95.Text = "Airflow High Alarm:"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(282, 53)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(25, 13)
        Me.Label96.TabIndex = 139
        Me.Label96.Text = "Vol"
        '
        'lblHighFlowAlarm
        '
        Me.lblHighFlowAlarm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHighFlowAlarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighFlowAlarm.ForeColor = System.Drawing.Color.Blue
        Me.lblHighFlowAlarm.Location = New System.Drawing.Point(216, 30)
        Me.lblHighFlowAlarm.Name = "lblHighFlowAlarm"
        Me.lblHighFlowAlarm.Size = New System.Drawing.Size(60, 20)
        Me.lblHighFlowAlarm.TabIndex = 108
        Me.lblHighFlowAlarm.Text = "x"
        Me.lblHighFlowAlarm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(282, 34)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(25, 13)
        Me.Label97.TabIndex = 138
        Me.Label97.Text = "Vol"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(84, 72)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(130, 13)
        Me.Label98.TabIndex = 109
        Me.Label98.Text = "Airflow Alarm inDelay:"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(80, 109)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(134, 13)
        Me.Label103.TabIndex = 112
        Me.Label103.Text = "Airflow Alarm Enabled:"
        '
        'lblFlowAlarmState
        '
        Me.lblFlowAlarmState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFlowAlarmState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFlowAlarmState.ForeColor = System.Drawing.Color.Blue
        Me.lblFlowAlarmState.Location = New System.Drawing.Point(216, 105)
        Me.lblFlowAlarmState.Name = "lblFlowAlarmState"
        Me.lblFlowAlarmState.Size = New System.Drawing.Size(60, 20)
        Me.lblFlowAlarmState.TabIndex = 111
        Me.lblFlowAlarmState.Text = "x"
        Me.lblFlowAlarmState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(282, 90)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(50, 13)
        Me.Label104.TabIndex = 127
        Me.Label104.Text = "Second"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(76, 90)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(138, 13)
        Me.Label105.TabIndex = 110
        Me.Label105.Text = "Airflow Alarm outDelay:"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(282, 72)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(50, 13)
        Me.Label106.TabIndex = 126
        Me.Label106.Text = "Second"
        '
        'lblFlowAlarmOutDelay
        '
        Me.lblFlowAlarmOutDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFlowAlarmOutDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFlowAlarmOutDelay.ForeColor = System.Drawing.Color.Blue
        Me.lblFlowAlarmOutDelay.Location = New System.Drawing.Point(216, 86)
        Me.lblFlowAlarmOutDelay.Name = "lblFlowAlarmOutDelay"
        Me.lblFlowAlarmOutDelay.Size = New System.Drawing.Size(60, 20)
        Me.lblFlowAlarmOutDelay.TabIndex = 114
        Me.lblFlowAlarmOutDelay.Text = "x"
        Me.lblFlowAlarmOutDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.pnlStptDevConfig)
        Me.Panel10.Location = New System.Drawing.Point(197, 100)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(356, 120)
        Me.Panel10.TabIndex = 253
        '
        'pnlStptDevConfig
        '
        Me.pnlStptDevConfig.Controls.Add(Me.Label59)
        Me.pnlStptDevConfig.Controls.Add(Me.Label72)
        Me.pnlStptDevConfig.Controls.Add(Me.lblStptDeviation)
        Me.pnlStptDevConfig.Controls.Add(Me.Label22)
        Me.pnlStptDevConfig.Controls.Add(Me.Label23)
        Me.pnlStptDevConfig.Controls.Add(Me.Label77)
        Me.pnlStptDevConfig.Controls.Add(Me.Label56)
        Me.pnlStptDevConfig.Controls.Add(Me.lblStptDeviationAlarmState)
        Me.pnlStptDevConfig.Controls.Add(Me.lblStptDeviationOutDelay)
        Me.pnlStptDevConfig.Controls.Add(Me.Label42)
        Me.pnlStptDevConfig.Controls.Add(Me.lblStptDeviationInDelay)
        Me.pnlStptDevConfig.Controls.Add(Me.Label24)
        Me.pnlStptDevConfig.Location = New System.Drawing.Point(8, 8)
        Me.pnlStptDevConfig.Name = "pnlStptDevConfig"
        Me.pnlStptDevConfig.Size = New System.Drawing.Size(324, 96)
        Me.pnlStptDevConfig.TabIndex = 131
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(4, 4)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(251, 17)
        Me.Label59.TabIndex = 123
        Me.Label59.Text = "Setpoint Deviation Alarm Settings"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(272, 46)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(50, 13)
        Me.Label72.TabIndex = 129
        Me.Label72.Text = "Second"
        '
        'lblStptDeviation
        '
        Me.lblStptDeviation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStptDeviation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStptDeviation.ForeColor = System.Drawing.Color.Blue
        Me.lblStptDeviation.Location = New System.Drawing.Point(208, 24)
        Me.lblStptDeviation.Name = "lblStptDeviation"
        Me.lblStptDeviation.Size = New System.Drawing.Size(60, 18)
        Me.lblStptDeviation.TabIndex = 113
        Me.lblStptDeviation.Text = "x"
        Me.lblStptDeviation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(272, 65)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(50, 13)
        Me.Label22.TabIndex = 130
        Me.Label22.Text = "Second"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(88, 26)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(116, 13)
        Me.Label23.TabIndex = 115
        Me.Label23.Text = "Setpoint Deviation:"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(272, 28)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(16, 13)
        Me.Label77.TabIndex = 128
        Me.Label77.Text = "%"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(52, 61)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(154, 13)
        Me.Label56.TabIndex = 118
        Me.Label56.Text = "Deviation Alarm outDelay:"
        '
        'lblStptDeviationAlarmState
        '
        Me.lblStptDeviationAlarmState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStptDeviationAlarmState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStptDeviationAlarmState.ForeColor = System.Drawing.Color.Blue
        Me.lblStptDeviationAlarmState.Location = New System.Drawing.Point(208, 75)
        Me.lblStptDeviationAlarmState.Name = "lblStptDeviationAlarmState"
        Me.lblStptDeviationAlarmState.Size = New System.Drawing.Size(60, 18)
        Me.lblStptDeviationAlarmState.TabIndex = 119
        Me.lblStptDeviationAlarmState.Text = "x"
        Me.lblStptDeviationAlarmState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStptDeviationOutDelay
        '
        Me.lblStptDeviationOutDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStptDeviationOutDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
