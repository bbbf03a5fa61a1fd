Partial Class frmAVR6Print
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'Label1002
        '
        Me.Label1002.Location = New System.Drawing.Point(317, 207)
        Me.Label1002.Name = "Label1002"
        Me.Label1002.Size = New System.Drawing.Size(170, 13)
        Me.Label1002.TabIndex = 266
        Me.Label1002.Text = "(Maximum Bit Value on the Output)"
        '
        'Label1003
        '
        Me.Label1003.AutoSize = True
        Me.Label1003.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1003.Location = New System.Drawing.Point(317, 181)
        Me.Label1003.Name = "Label1003"
        Me.Label1003.Size = New System.Drawing.Size(167, 13)
        Me.Label1003.TabIndex = 265
        Me.Label1003.Text = "(Minimum Bit Value on the Output)"
        '
        'Label1004
        '
        Me.Label1004.AutoSize = True
        Me.Label1004.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1004.Location = New System.Drawing.Point(317, 129)
        Me.Label1004.Name = "Label1004"
        Me.Label1004.Size = New System.Drawing.Size(116, 13)
        Me.Label1004.TabIndex = 264
        Me.Label1004.Text = "(Point 2 - X Coordinate)"
        '
        'Label1005
        '
        Me.Label1005.AutoSize = True
        Me.Label1005.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1005.Location = New System.Drawing.Point(317, 103)
        Me.Label1005.Name = "Label1005"
        Me.Label1005.Size = New System.Drawing.Size(116, 13)
        Me.Label1005.TabIndex = 263
        Me.Label1005.Text = "(Point 1 - Y Coordinate)"
        '
        'Label1006
        '
        Me.Label1006.AutoSize = True
        Me.Label1006.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1006.Location = New System.Drawing.Point(317, 77)
        Me.Label1006.Name = "Label1006"
        Me.Label1006.Size = New System.Drawing.Size(116, 13)
        Me.Label1006.TabIndex = 262
        Me.Label1006.Text = "(Point 1 - X Coordinate)"
        '
        'Label1007
        '
        Me.Label1007.AutoSize = True
        Me.Label1007.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1007.Location = New System.Drawing.Point(317, 48)
        Me.Label1007.Name = "Label1007"
        Me.Label1007.Size = New System.Drawing.Size(130, 13)
        Me.Label1007.TabIndex = 261
        Me.Label1007.Text = "(Analog Output Full Scale)"
        '
        'tbAVC6_aoScale3
        '
        Me.tbAVC6_aoScale3.Location = New System.Drawing.Point(199, 19)
        Me.tbAVC6_aoScale3.Name = "tbAVC6_aoScale3"
        Me.tbAVC6_aoScale3.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale3.TabIndex = 260
        Me.tbAVC6_aoScale3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale3MaxOutput
        '
        Me.tbAVC6_aoScale3MaxOutput.Location = New System.Drawing.Point(199, 201)
        Me.tbAVC6_aoScale3MaxOutput.Name = "tbAVC6_aoScale3MaxOutput"
        Me.tbAVC6_aoScale3MaxOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale3MaxOutput.TabIndex = 259
        Me.tbAVC6_aoScale3MaxOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale3MinOutput
        '
        Me.tbAVC6_aoScale3MinOutput.Location = New System.Drawing.Point(199, 175)
        Me.tbAVC6_aoScale3MinOutput.Name = "tbAVC6_aoScale3MinOutput"
        Me.tbAVC6_aoScale3MinOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale3MinOutput.TabIndex = 258
        Me.tbAVC6_aoScale3MinOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale3Cal2x
        '
        Me.tbAVC6_aoScale3Cal2x.Location = New System.Drawing.Point(199, 123)
        Me.tbAVC6_aoScale3Cal2x.Name = "tbAVC6_aoScale3Cal2x"
        Me.tbAVC6_aoScale3Cal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale3Cal2x.TabIndex = 257
        Me.tbAVC6_aoScale3Cal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale3Cal1y
        '
        Me.tbAVC6_aoScale3Cal1y.Location = New System.Drawing.Point(199, 97)
        Me.tbAVC6_aoScale3Cal1y.Name = "tbAVC6_aoScale3Cal1y"
        Me.tbAVC6_aoScale3Cal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale3Cal1y.TabIndex = 256
        Me.tbAVC6_aoScale3Cal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale3Cal1x
        '
        Me.tbAVC6_aoScale3Cal1x.Location = New System.Drawing.Point(199, 71)
        Me.tbAVC6_aoScale3Cal1x.Name = "tbAVC6_aoScale3Cal1x"
        Me.tbAVC6_aoScale3Cal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale3Cal1x.TabIndex = 255
        Me.tbAVC6_aoScale3Cal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale3FullScaleOutput
        '
        Me.tbAVC6_aoScale3FullScaleOutput.Location = New System.Drawing.Point(199, 45)
        Me.tbAVC6_aoScale3FullScaleOutput.Name = "tbAVC6_aoScale3FullScaleOutput"
        Me.tbAVC6_aoScale3FullScaleOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale3FullScaleOutput.TabIndex = 254
        Me.tbAVC6_aoScale3FullScaleOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1008
        '
        Me.Label1008.AutoSize = True
        Me.Label1008.Location = New System.Drawing.Point(107, 48)
        Me.Label1008.Name = "Label1008"
        Me.Label1008.Size = New System.Drawing.Size(91, 13)
        Me.Label1008.TabIndex = 247
        Me.Label1008.Text = "Full Scale Output:"
        '
        'Label1009
        '
        Me.Label1009.AutoSize = True
        Me.Label1009.Location = New System.Drawing.Point(98, 74)
        Me.Label1009.Name = "Label1009"
        Me.Label1009.Size = New System.Drawing.Size(100, 13)
        Me.Label1009.TabIndex = 248
        Me.Label1009.Text = "Calibration Point 1x:"
        '
        'Label1010
        '
        Me.Label1010.AutoSize = True
        Me.Label1010.Location = New System.Drawing.Point(98, 100)
        Me.Label1010.Name = "Label1010"
        Me.Label1010.Size = New System.Drawing.Size(100, 13)
        Me.Label1010.TabIndex = 249
        Me.Label1010.Text = "Calibration Point 1y:"
        '
        'Label1011
        '
        Me.Label1011.AutoSize = True
        Me.Label1011.Location = New System.Drawing.Point(98, 125)
        Me.Label1011.Name = "Label1011"
        Me.Label1011.Size = New System.Drawing.Size(100, 13)
        Me.Label1011.TabIndex = 250
        Me.Label1011.Text = "Calibration Point 2x:"
        '
        'Label1012
        '
        Me.Label1012.AutoSize = True
        Me.Label1012.Location = New System.Drawing.Point(112, 178)
        Me.Label1012.Name = "Label1012"
        Me.Label1012.Size = New System.Drawing.Size(86, 13)
        Me.Label1012.TabIndex = 251
        Me.Label1012.Text = "Minimum Output:"
        '
        'Label1013
        '
        Me.Label1013.AutoSize = True
        Me.Label1013.Location = New System.Drawing.Point(109, 204)
        Me.Label1013.Name = "Label1013"
        Me.Label1013.Size = New System.Drawing.Size(89, 13)
        Me.Label1013.TabIndex = 252
        Me.Label1013.Text = "Maximum Output:"
        '
        'Label1014
        '
        Me.Label1014.AutoSize = True
        Me.Label1014.Location = New System.Drawing.Point(69, 22)
        Me.Label1014.Name = "Label1014"
        Me.Label1014.Size = New System.Drawing.Size(129, 13)
        Me.Label1014.TabIndex = 253
        Me.Label1014.Text = "Analog Output 3 Channel:"
        '
        'gbUserInfo
        '
        Me.gbUserInfo.BackColor = System.Drawing.SystemColors.Window
        Me.gbUserInfo.Controls.Add(Me.tbUI_AVC6_diCfg1LcdMessage)
        Me.gbUserInfo.Controls.Add(Me.Label3)
        Me.gbUserInfo.Controls.Add(Me.Label4)
        Me.gbUserInfo.Controls.Add(Me.tbUI_AVC6_diCfg0LcdMessage)
        Me.gbUserInfo.Controls.Add(Me.Label5)
        Me.gbUserInfo.Controls.Add(Me.Label6)
        Me.gbUserInfo.Controls.Add(Me.Label7)
        Me.gbUserInfo.Controls.Add(Me.Label8)
        Me.gbUserInfo.Controls.Add(Me.tbUI_AVC6_vlvId2)
        Me.gbUserInfo.Controls.Add(Me.Label9)
        Me.gbUserInfo.Controls.Add(Me.Label10)
        Me.gbUserInfo.Controls.Add(Me.tbUI_AVC6_vlvId1)
        Me.gbUserInfo.Controls.Add(Me.Label11)
        Me.gbUserInfo.Controls.Add(Me.tbUI_AVC6_BACnetFHSetpointText)
        Me.gbUserInfo.Controls.Add(Me.Label12)
        Me.gbUserInfo.Controls.Add(Me.tbUI_AVC6_BACnetDeviceObjectDescription)
        Me.gbUserInfo.Controls.Add(Me.Label13)
        Me.gbUserInfo.Controls.Add(Me.Label14)
        Me.gbUserInfo.Controls.Add(Me.tbUI_AVC6_BACnetDeviceObjectName)
        Me.gbUserInfo.Controls.Add(Me.Label15)
        Me.gbUserInfo.Controls.Add(Me.Label16)
        Me.gbUserInfo.Controls.Add(Me.Label17)
        Me.gbUserInfo.Controls.Add(Me.Label18)
        Me.gbUserInfo.Controls.Add(Me.Label19)
        Me.gbUserInfo.Controls.Add(Me.Label20)
        Me.gbUserInfo.Controls.Add(Me.tbUI_AVC6_cavSetName4)
        Me.gbUserInfo.Controls.Add(Me.tbUI_AVC6_cavSetName3)
        Me.gbUserInfo.Controls.Add(Me.tbUI_AVC6_cavSetName2)
        Me.gbUserInfo.Controls.Add(Me.tbUI_AVC6_cavSetName1)
        Me.gbUserInfo.Controls.Add(Me.Label33)
        Me.gbUserInfo.Controls.Add(Me.Label34)
        Me.gbUserInfo.Controls.Add(Me.Label35)
        Me.gbUserInfo.Controls.Add(Me.Label36)
        Me.gbUserInfo.Controls.Add(Me.Label37)
        Me.gbUserInfo.Controls.Add(Me.tbUI_AVC6_macAddress)
        Me.gbUserInfo.Controls.Add(Me.Label38)
        Me.gbUserInfo.Controls.Add(Me.tbUI_AVC6_BTTagNumber)
        Me.gbUserInfo.Controls.Add(Me.Label39)
        Me.gbUserInfo.Controls.Add(Me.Label40)
        Me.gbUserInfo.Controls.Add(Me.Label41)
        Me.gbUserInfo.Controls.Add(Me.tbUI_AVC6_DevTagString)
        Me.gbUserInfo.Controls.Add(Me.Label42)
        Me.gbUserInfo.Location = New System.Drawing.Point(125, 96)
        Me.gbUserInfo.Name = "gbUserInfo"
        Me.gbUserInfo.Size = New System.Drawing.Size(543, 400)
        Me.gbUserInfo.TabIndex = 7
        Me.gbUserInfo.TabStop = False
        Me.gbUserInfo.Text = "Information"
        Me.gbUserInfo.Visible = False
        '
        'tbUI_AVC6_diCfg1LcdMessage
        '
        Me.tbUI_AVC6_diCfg1LcdMessage.Location = New System.Drawing.Point(199, 357)
        Me.tbUI_AVC6_diCfg1LcdMessage.Name = "tbUI_AVC6_diCfg1LcdMessage"
        Me.tbUI_AVC6_diCfg1LcdMessage.Size = New System.Drawing.Size(138, 20)
        Me.tbUI_AVC6_diCfg1LcdMessage.TabIndex = 136
        Me.tbUI_AVC6_diCfg1LcdMessage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(343, 360)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(169, 13)
        Me.Label3.TabIndex = 135
        Me.Label3.Text = "(Message to be displayed on LCD)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(94, 360)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 13)
        Me.Label4.TabIndex = 134
        Me.Label4.Text = "DI-2 LCD Message:"
        '
        'tbUI_AVC6_diCfg0LcdMessage
        '
        Me.tbUI_AVC6_diCfg0LcdMessage.Location = New System.Drawing.Point(199, 331)
        Me.tbUI_AVC6_diCfg0LcdMessage.Name = "tbUI_AVC6_diCfg0LcdMessage"
        Me.tbUI_AVC6_diCfg0LcdMessage.Size = New System.Drawing.Size(138, 20)
        Me.tbUI_AVC6_diCfg0LcdMessage.TabIndex = 133
        Me.tbUI_AVC6_diCfg0LcdMessage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(343, 334)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(169, 13)
        Me.Label5.TabIndex = 132
        Me.Label5.Text = "(Message to be displayed on LCD)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(94, 334)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 13)
        Me.Label6.TabIndex = 131
        Me.Label6.Text = "DI-1 LCD Message:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(343, 308)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 13)
        Me.Label7.TabIndex = 130
        Me.Label7.Text = "(Valve 2 ID)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(134, 308)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 13)
        Me.Label8.TabIndex = 129
        Me.Label8.Text = "Valve 2 ID:"
        '
        'tbUI_AVC6_vlvId2
        '
        Me.tbUI_AVC6_vlvId2.Location = New System.Drawing.Point(199, 305)
        Me.tbUI_AVC6_vlvId2.Name = "tbUI_AVC6_vlvId2"
        Me.tbUI_AVC6_vlvId2.Size = New System.Drawing.Size(138, 20)
        Me.tbUI_AVC6_vlvId2.TabIndex = 128
        Me.tbUI_AVC6_vlvId2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(343, 282)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(63, 13)
        Me.Label9.TabIndex = 127
        Me.Label9.Text = "(Valve 1 ID)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(134, 282)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 13)
        Me.Label10.TabIndex = 126
        Me.Label10.Text = "Valve 1 ID:"
        '
        'tbUI_AVC6_vlvId1
        '
        Me.tbUI_AVC6_vlvId1.Location = New System.Drawing.Point(199, 279)
        Me.tbUI_AVC6_vlvId1.Name = "tbUI_AVC6_vlvId1"
        Me.tbUI_AVC6_vlvId1.Size = New System.Drawing.Size(138, 20)
        Me.tbUI_AVC6_vlvId1.TabIndex = 125
        Me.tbUI_AVC6_vlvId1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(343, 256)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(126, 13)
        Me.Label11.TabIndex = 124
        Me.Label11.Text = "(Fume hood setpoint text)"
        '
        'tbUI_AVC6_BACnetFHSetpointText
        '
        Me.tbUI_AVC6_BACnetFHSetpointText.Location = New System.Drawing.Point(199, 253)
        Me.tbUI_AVC6_BACnetFHSetpointText.Name = "tbUI_AVC6_BACnetFHSetpointText"
        Me.tbUI_AVC6_BACnetFHSetpointText.Size = New System.Drawing.Size(138, 20)
        Me.tbUI_AVC6_BACnetFHSetpointText.TabIndex = 123
        Me.tbUI_AVC6_BACnetFHSetpointText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(104, 256)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 13)
        Me.Label12.TabIndex = 122
        Me.Label12.Text = "FH Setpoint Text:"
        '
        'tbUI_AVC6_BACnetDeviceObjectDescription
        '
        Me.tbUI_AVC6_BACnetDeviceObjectDescription.Location = New System.Drawing.Point(199, 227)
        Me.tbUI_AVC6_BACnetDeviceObjectDescription.Name = "tbUI_AVC6_BACnetDeviceObjectDescription"
        Me.tbUI_AVC6_BACnetDeviceObjectDescription.Size = New System.Drawing.Size(138, 20)
        Me.tbUI_AVC6_BACnetDeviceObjectDescription.TabIndex = 121
        Me.tbUI_AVC6_BACnetDeviceObjectDescription.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(343, 230)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(142, 13)
        Me.Label13.TabIndex = 120
        Me.Label13.Text = "(BACnet Device Description)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(71, 230)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(122, 13)
        Me.Label14.TabIndex = 119
        Me.Label14.Text = "Device Obj. Description:"
        '
        'tbUI_AVC6_BACnetDeviceObjectName
        '
        Me.tbUI_AVC6_BACnetDeviceObjectName.Location = New System.Drawing.Point(199, 201)
        Me.tbUI_AVC6_BACnetDeviceObjectName.Name = "tbUI_AVC6_BACnetDeviceObjectName"
        Me.tbUI_AVC6_BACnetDeviceObjectName.Size = New System.Drawing.Size(138, 20)
        Me.tbUI_AVC6_BACnetDeviceObjectName.TabIndex = 118
        Me.tbUI_AVC6_BACnetDeviceObjectName.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(343, 204)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(115, 13)
        Me.Label15.TabIndex = 117
        Me.Label15.Text = "(BACnet Device name)"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(85, 204)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(109, 13)
        Me.Label16.TabIndex = 116
        Me.Label16.Text = "Device Object Name:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(343, 178)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(167, 13)
        Me.Label17.TabIndex = 115
        Me.Label17.Text = "(Constant Airflow Volume 3 Name)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(343, 152)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(167, 13)
        Me.Label18.TabIndex = 114
        Me.Label18.Text = "(Constant Airflow Volume 2 Name)"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(343, 126)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(167, 13)
        Me.Label19.TabIndex = 113
        Me.Label19.Text = "(Constant Airflow Volume 1 Name)"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(342, 100)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(167, 13)
        Me.Label20.TabIndex = 112
        Me.Label20.Text = "(Constant Airflow Volume 0 Name)"
        '
        'tbUI_AVC6_cavSetName4
        '
        Me.tbUI_AVC6_cavSetName4.Location = New System.Drawing.Point(199, 175)
        Me.tbUI_AVC6_cavSetName4.Name = "tbUI_AVC6_cavSetName4"
        Me.tbUI_AVC6_cavSetName4.Size = New System.Drawing.Size(138, 20)
        Me.tbUI_AVC6_cavSetName4.TabIndex = 111
        Me.tbUI_AVC6_cavSetName4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbUI_AVC6_cavSetName3
        '
        Me.tbUI_AVC6_cavSetName3.Location = New System.Drawing.Point(199, 149)
        Me.tbUI_AVC6_cavSetName3.Name = "tbUI_AVC6_cavSetName3"
        Me.tbUI_AVC6_cavSetName3.Size = New System.Drawing.Size(138, 20)
        Me.tbUI_AVC6_cavSetName3.TabIndex = 110
        Me.tbUI_AVC6_cavSetName3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbUI_AVC6_cavSetName2
        '
        Me.tbUI_AVC6_cavSetName2.Location = New System.Drawing.Point(199, 123)
        Me.tbUI_AVC6_cavSetName2.Name = "tbUI_AVC6_cavSetName2"
        Me.tbUI_AVC6_cavSetName2.Size = New System.Drawing.Size(138, 20)
        Me.tbUI_AVC6_cavSetName2.TabIndex = 109
        Me.tbUI_AVC6_cavSetName2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbUI_AVC6_cavSetName1
        '
        Me.tbUI_AVC6_cavSetName1.Location = New System.Drawing.Point(199, 97)
        Me.tbUI_AVC6_cavSetName1.Name = "tbUI_AVC6_cavSetName1"
        Me.tbUI_AVC6_cavSetName1.Size = New System.Drawing.Size(138, 20)
        Me.tbUI_AVC6_cavSetName1.TabIndex = 108
        Me.tbUI_AVC6_cavSetName1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(110, 178)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(84, 13)
        Me.Label33.TabIndex = 107
        Me.Label33.Text = "cavSetName=3:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(110, 152)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(84, 13)
        Me.Label34.TabIndex = 106
        Me.Label34.Text = "cavSetName=2:"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(110, 126)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(84, 13)
        Me.Label35.TabIndex = 105
        Me.Label35.Text = "cavSetName=1:"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(110, 100)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(84, 13)
        Me.Label36.TabIndex = 104
        Me.Label36.Text = "cavSetName=0:"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(342, 74)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(113, 13)
        Me.Label37.TabIndex = 103
        Me.Label37.Text = "(MAC Address [1-127])"
        '
        'tbUI_AVC6_macAddress
        '
        Me.tbUI_AVC6_macAddress.Location = New System.Drawing.Point(199, 71)
        Me.tbUI_AVC6_macAddress.Name = "tbUI_AVC6_macAddress"
        Me.tbUI_AVC6_macAddress.Size = New System.Drawing.Size(138, 20)
        Me.tbUI_AVC6_macAddress.TabIndex = 102
        Me.tbUI_AVC6_macAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(120, 74)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(74, 13)
        Me.Label38.TabIndex = 101
        Me.Label38.Text = "MAC Address:"
        '
        'tbUI_AVC6_BTTagNumber
        '
        Me.tbUI_AVC6_BTTagNumber.BackColor = System.Drawing.Color.Gold
        Me.tbUI_AVC6_BTTagNumber.Location = New System.Drawing.Point(199, 45)
        Me.tbUI_AVC6_BTTagNumber.Name = "tbUI_AVC6_BTTagNumber"
        Me.tbUI_AVC6_BTTagNumber.Size = New System.Drawing.Size(138, 20)
        Me.tbUI_AVC6_BTTagNumber.TabIndex = 99
        Me.tbUI_AVC6_BTTagNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(117, 48)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(77, 13)
        Me.Label39.TabIndex = 98
        Me.Label39.Text = "BT Tag Name:"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(343, 48)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(80, 13)
        Me.Label40.TabIndex = 100
        Me.Label40.Text = "(BT Tag Name)"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(343, 22)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(120, 13)
        Me.Label41.TabIndex = 97
        Me.Label41.Text = "(User Configured Name)"
        '
        'tbUI_AVC6_DevTagString
        '
        Me.tbUI_AVC6_DevTagString.Location = New System.Drawing.Point(199, 19)
        Me.tbUI_AVC6_DevTagString.Name = "tbUI_AVC6_DevTagString"
        Me.tbUI_AVC6_DevTagString.Size = New System.Drawing.Size(138, 20)
        Me.tbUI_AVC6_DevTagString.TabIndex = 96
        Me.tbUI_AVC6_DevTagString.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(128, 22)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(66, 13)
        Me.Label42.TabIndex = 95
        Me.Label42.Text = "Device Tag:"
        '
        'gbAoScale4
        '
        Me.gbAoScale4.BackColor = System.Drawing.SystemColors.Window
        Me.gbAoScale4.Controls.Add(Me.Label1015)
        Me.gbAoScale4.Controls.Add(Me.tbAVC6_aoScale4Cal2y)
        Me.gbAoScale4.Controls.Add(Me.Label1016)
        Me.gbAoScale4.Controls.Add(Me.Label1017)
        Me.gbAoScale4.Controls.Add(Me.Label1018)
        Me.gbAoScale4.Controls.Add(Me.Label1019)
        Me.gbAoScale4.Controls.Add(Me.Label1020)
        Me.gbAoScale4.Controls.Add(Me.Label1021)
        Me.gbAoScale4.Controls.Add(Me.Label1022)
        Me.gbAoScale4.Controls.Add(Me.Label1023)
        Me.gbAoScale4.Controls.Add(Me.tbAVC6_aoScale4)
        Me.gbAoScale4.Controls.Add(Me.tbAVC6_aoScale4MaxOutput)
        Me.gbAoScale4.Controls.Add(Me.tbAVC6_aoScale4MinOutput)
        Me.gbAoScale4.Controls.Add(Me.tbAVC6_aoScale4Cal2x)
        Me.gbAoScale4.Controls.Add(Me.tbAVC6_aoScale4Cal1y)
        Me.gbAoScale4.Controls.Add(Me.tbAVC6_aoScale4Cal1x)
        Me.gbAoScale4.Controls.Add(Me.tbAVC6_aoScale4FullScaleOutput)
        Me.gbAoScale4.Controls.Add(Me.Label1024)
        Me.gbAoScale4.Controls.Add(Me.Label1025)
        Me.gbAoScale4.Controls.Add(Me.Label1026)
        Me.gbAoScale4.Controls.Add(Me.Label1027)
        Me.gbAoScale4.Controls.Add(Me.Label1028)
        Me.gbAoScale4.Controls.Add(Me.Label1029)
        Me.gbAoScale4.Controls.Add(Me.Label1030)
        Me.gbAoScale4.Location = New System.Drawing.Point(125, 96)
        Me.gbAoScale4.Name = "gbAoScale4"
        Me.gbAoScale4.Size = New System.Drawing.Size(543, 247)
        Me.gbAoScale4.TabIndex = 4
        Me.gbAoScale4.TabStop = False
        Me.gbAoScale4.Text = "Analog Output 4 Scale"
        Me.gbAoScale4.Visible = False
        '
        'Label1015
        '
        Me.Label1015.AutoSize = True
        Me.Label1015.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1015.Location = New System.Drawing.Point(317, 155)
        Me.Label1015.Name = "Label1015"
        Me.Label1015.Size = New System.Drawing.Size(116, 13)
        Me.Label1015.TabIndex = 270
        Me.Label1015.Text = "(Point 2 - Y Coordinate)"
        '
        'tbAVC6_aoScale4Cal2y
        '
        Me.tbAVC6_aoScale4Cal2y.Location = New System.Drawing.Point(199, 149)
        Me.tbAVC6_aoScale4Cal2y.Name = "tbAVC6_aoScale4Cal2y"
        Me.tbAVC6_aoScale4Cal2y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale4Cal2y.TabIndex = 269
        Me.tbAVC6_aoScale4Cal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1016
        '
        Me.Label1016.AutoSize = True
        Me.Label1016.Location = New System.Drawing.Point(98, 149)
        Me.Label1016.Name = "Label1016"
        Me.Label1016.Size = New System.Drawing.Size(100, 13)
        Me.Label1016.TabIndex = 268
        Me.Label1016.Text = "Calibration Point 2y:"
        '
        'Label1017
        '
        Me.Label1017.AutoSize = True
        Me.Label1017.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1017.Location = New System.Drawing.Point(317, 22)
        Me.Label1017.Name = "Label1017"
        Me.Label1017.Size = New System.Drawing.Size(52, 13)
        Me.Label1017.TabIndex = 267
        Me.Label1017.Text = "(Channel)"
        '
        'Label1018
        '
        Me.Label1018.AutoSize = True
        Me.Label1018.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1018.Location = New System.Drawing.Point(317, 207)
        Me.Label1018.Name = "Label1018"
        Me.Label1018.Size = New System.Drawing.Size(170, 13)
        Me.Label1018.TabIndex = 266
        Me.Label1018.Text = "(Maximum Bit Value on the Output)"
        '
        'Label1019
        '
        Me.Label1019.AutoSize = True
        Me.Label1019.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1019.Location = New System.Drawing.Point(317, 181)
        Me.Label1019.Name = "Label1019"
        Me.Label1019.Size = New System.Drawing.Size(167, 13)
        Me.Label1019.TabIndex = 265
        Me.Label1019.Text = "(Minimum Bit Value on the Output)"
        '
        'Label1020
        '
        Me.Label1020.AutoSize = True
        Me.Label1020.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1020.Location = New System.Drawing.Point(317, 129)
        Me.Label1020.Name = "Label1020"
        Me.Label1020.Size = New System.Drawing.Size(116, 13)
        Me.Label1020.TabIndex = 264
        Me.Label1020.Text = "(Point 2 - X Coordinate)"
        '
        'Label1021
        '
        Me.Label1021.AutoSize = True
        Me.Label1021.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1021.Location = New System.Drawing.Point(317, 103)
        Me.Label1021.Name = "Label1021"
        Me.Label1021.Size = New System.Drawing.Size(116, 13)
        Me.Label1021.TabIndex = 263
        Me.Label1021.Text = "(Point 1 - Y Coordinate)"
        '
        'Label1022
        '
        Me.Label1022.AutoSize = True
        Me.Label1022.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1022.Location = New System.Drawing.Point(317, 77)
        Me.Label1022.Name = "Label1022"
        Me.Label1022.Size = New System.Drawing.Size(116, 13)
        Me.Label1022.TabIndex = 262
        Me.Label1022.Text = "(Point 1 - X Coordinate)"
        '
        'Label1023
        '
        Me.Label1023.AutoSize = True
        Me.Label1023.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1023.Location = New System.Drawing.Point(317, 48)
        Me.Label1023.Name = "Label1023"
        Me.Label1023.Size = New System.Drawing.Size(130, 13)
        Me.Label1023.TabIndex = 261
        Me.Label1023.Text = "(Analog Output Full Scale)"
        '
        'tbAVC6_aoScale4
        '
        Me.tbAVC6_aoScale4.Location = New System.Drawing.Point(199, 19)
        Me.tbAVC6_aoScale4.Name = "tbAVC6_aoScale4"
        Me.tbAVC6_aoScale4.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale4.TabIndex = 260
        Me.tbAVC6_aoScale4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale4MaxOutput
        '
        Me.tbAVC6_aoScale4MaxOutput.Location = New System.Drawing.Point(199, 201)
        Me.tbAVC6_aoScale4MaxOutput.Name = "tbAVC6_aoScale4MaxOutput"
        Me.tbAVC6_aoScale4MaxOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale4MaxOutput.TabIndex = 259
        Me.tbAVC6_aoScale4MaxOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale4MinOutput
        '
        Me.tbAVC6_aoScale4MinOutput.Location = New System.Drawing.Point(199, 175)
        Me.tbAVC6_aoScale4MinOutput.Name = "tbAVC6_aoScale4MinOutput"
        Me.tbAVC6_aoScale4MinOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale4MinOutput.TabIndex = 258
        Me.tbAVC6_aoScale4MinOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale4Cal2x
        '
        Me.tbAVC6_aoScale4Cal2x.Location = New System.Drawing.Point(199, 123)
        Me.tbAVC6_aoScale4Cal2x.Name = "tbAVC6_aoScale4Cal2x"
        Me.tbAVC6_aoScale4Cal2x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale4Cal2x.TabIndex = 257
        Me.tbAVC6_aoScale4Cal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale4Cal1y
        '
        Me.tbAVC6_aoScale4Cal1y.Location = New System.Drawing.Point(199, 97)
        Me.tbAVC6_aoScale4Cal1y.Name = "tbAVC6_aoScale4Cal1y"
        Me.tbAVC6_aoScale4Cal1y.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale4Cal1y.TabIndex = 256
        Me.tbAVC6_aoScale4Cal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale4Cal1x
        '
        Me.tbAVC6_aoScale4Cal1x.Location = New System.Drawing.Point(199, 71)
        Me.tbAVC6_aoScale4Cal1x.Name = "tbAVC6_aoScale4Cal1x"
        Me.tbAVC6_aoScale4Cal1x.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale4Cal1x.TabIndex = 255
        Me.tbAVC6_aoScale4Cal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale4FullScaleOutput
        '
        Me.tbAVC6_aoScale4FullScaleOutput.Location = New System.Drawing.Point(199, 45)
        Me.tbAVC6_aoScale4FullScaleOutput.Name = "tbAVC6_aoScale4FullScaleOutput"
        Me.tbAVC6_aoScale4FullScaleOutput.Size = New System.Drawing.Size(112, 20)
        Me.tbAVC6_aoScale4FullScaleOutput.TabIndex = 254
        Me.tbAVC6_aoScale4FullScaleOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1024
        '
        Me.Label1024.AutoSize = True
        Me.Label1024.Location = New System.Drawing.Point(107, 48)
        Me.Label1024.Name = "Label1024"
        Me.Label1024.Size = New System.Drawing.Size(91, 13)
        Me.Label1024.TabIndex = 247
        Me.Label1024.Text = "Full Scale Output:"
        '
        'Label1025
        '
        Me.Label1025.AutoSize = True
        Me.Label1025.Location = New System.Drawing.Point(98, 74)
        Me.Label1025.Name = "Label1025"
        Me.Label1025.Size = New System.Drawing.Size(100, 13)
        Me.Label1025.TabIndex = 248
        Me.Label1025.Text = "Calibration Point 1x:"
        '
        'Label1026
        '
        Me.Label1026.AutoSize = True
        Me.Label1026.Location = New System.Drawing.Point(98, 100)
        Me.Label1026.Name = "Label1026"
        Me.Label1026.Size = New System.Drawing.Size(100, 13)
        Me.Label1026.TabIndex = 249
        Me.Label1026.Text = "Calibration Point 1y:"
        '
        'Label1027
        '
        Me.Label1027.AutoSize = True
        Me.Label1027.Location = New System.Drawing.Point(98, 125)
        Me.Label1027.Name = "Label1027"
        Me.Label1027.Size = New System.Drawing.Size(100, 13)
        Me.Label1027.TabIndex = 250
        Me.Label1027.Text = "Calibration Point 2x:"
        '
        'Label1028
        '
        Me.Label1028.AutoSize = True
        Me.Label1028.Location = New System.Drawing.Point(112, 178)
        Me.Label1028.Name = "Label1028"
        Me.Label1028.Size = New System.Drawing.Size(86, 13)
        Me.Label1028.TabIndex = 251
        Me.Label1028.Text = "Minimum Output:"
        '
        'Label1029
        '
        Me.Label1029.AutoSize = True
        Me.Label1029.Location = New System.Drawing.Point(109, 204)
        Me.Label1029.Name = "Label1029"
        Me.Label1029.Size = New System.Drawing.Size(89, 13)
        Me.Label1029.TabIndex = 252
        Me.Label1029.Text = "Maximum Output:"
        '
        'Label1030
        '
        Me.Label1030.AutoSize = True
        Me.Label1030.Location = New System.Drawing.Point(69, 22)
        Me.Label1030.Name = "Label1030"
        Me.Label1030.Size = New System.Drawing.Size(129, 13)
        Me.Label1030.TabIndex = 253
        Me.Label1030.Text = "Analog Output 4 Channel:"
        '
        'gbAoCfg1
        '
        Me.gbAoCfg1.BackColor = System.Drawing.SystemColors.Window
        Me.gbAoCfg1.Controls.Add(Me.Label1031)
        Me.gbAoCfg1.Controls.Add(Me.Label1032)
        Me.gbAoCfg1.Controls.Add(Me.Label1033)
        Me.gbAoCfg1.Controls.Add(Me.Label1034)
        Me.gbAoCfg1.Controls.Add(Me.tbAVC6_AoCfg1UserSetting)
        Me.gbAoCfg1.Controls.Add(Me.tbAVC6_AoCfg1Mode)
        Me.gbAoCfg1.Controls.Add(Me.tbAVC6_AoCfg1Units)
        Me.gbAoCfg1.Controls.Add(Me.tbAVC6_AoCfg1)
        Me.gbAoCfg1.Controls.Add(Me.Label1035)
        Me.gbAoCfg1.Controls.Add(Me.Label1036)
        Me.gbAoCfg1.Controls.Add(Me.Label1037)
        Me.gbAoCfg1.Controls.Add(Me.Label1038)
        Me.gbAoCfg1.Location = New System.Drawing.Point(125, 96)
        Me.gbAoCfg1.Name = "gbAoCfg1"
        Me.gbAoCfg1.Size = New System.Drawing.Size(543, 138)
        Me.gbAoCfg1.TabIndex = 8
        Me.gbAoCfg1.TabStop = False
        Me.gbAoCfg1.Text = "Analog Output 1 Configuration"
        Me.gbAoCfg1.Visible = False
        '
        'Label1031
        '
        Me.Label1031.AutoSize = True
        Me.Label1031.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1031.Location = New System.Drawing.Point(305, 100)
        Me.Label1031.Name = "Label1031"
        Me.Label1031.Size = New System.Drawing.Size(196, 13)
        Me.Label1031.TabIndex = 24
        Me.Label1031.Text = "(The User Setting for the 1st analog out)"
        '
        'Label1032
        '
        Me.Label1032.AutoSize = True
        Me.Label1032.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1032.Location = New System.Drawing.Point(305, 74)
        Me.Label1032.Name = "Label1032"
        Me.Label1032.Size = New System.Drawing.Size(164, 13)
        Me.Label1032.TabIndex = 23
        Me.Label1032.Text = "(The mode for the 1st analog out)"
        '
        'Label1033
        '
        Me.Label1033.AutoSize = True
        Me.Label1033.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1033.Location = New System.Drawing.Point(305, 48)
        Me.Label1033.Name = "Label1033"
        Me.Label1033.Size = New System.Drawing.Size(160, 13)
        Me.Label1033.TabIndex = 22
        Me.Label1033.Text = "(The units for the 1st analog out)"
        '
        'Label1034
        '
        Me.Label1034.AutoSize = True
        Me.Label1034.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1034.Location = New System.Drawing.Point(305, 22)
        Me.Label1034.Name = "Label1034"
        Me.Label1034.Size = New System.Drawing.Size(52, 13)
        Me.Label1034.TabIndex = 21
        Me.Label1034.Text = "(Channel)"
        '
        'tbAVC6_AoCfg1UserSetting
        '
        Me.tbAVC6_AoCfg1UserSetting.Location = New System.Drawing.Point(199, 97)
        Me.tbAVC6_AoCfg1UserSetting.Name = "tbAVC6_AoCfg1UserSetting"
        Me.tbAVC6_AoCfg1UserSetting.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg1UserSetting.TabIndex = 20
        Me.tbAVC6_AoCfg1UserSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfg1Mode
        '
        Me.tbAVC6_AoCfg1Mode.Location = New System.Drawing.Point(199, 71)
        Me.tbAVC6_AoCfg1Mode.Name = "tbAVC6_AoCfg1Mode"
        Me.tbAVC6_AoCfg1Mode.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg1Mode.TabIndex = 19
        Me.tbAVC6_AoCfg1Mode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfg1Units
        '
        Me.tbAVC6_AoCfg1Units.Location = New System.Drawing.Point(199, 45)
        Me.tbAVC6_AoCfg1Units.Name = "tbAVC6_AoCfg1Units"
        Me.tbAVC6_AoCfg1Units.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg1Units.TabIndex = 18
        Me.tbAVC6_AoCfg1Units.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_AoCfg1
        '
        Me.tbAVC6_AoCfg1.Location = New System.Drawing.Point(199, 19)
        Me.tbAVC6_AoCfg1.Name = "tbAVC6_AoCfg1"
        Me.tbAVC6_AoCfg1.Size = New System.Drawing.Size(100, 20)
        Me.tbAVC6_AoCfg1.TabIndex = 17
        Me.tbAVC6_AoCfg1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1035
        '
        Me.Label1035.AutoSize = True
        Me.Label1035.Location = New System.Drawing.Point(93, 100)
        Me.Label1035.Name = "Label1035"
        Me.Label1035.Size = New System.Drawing.Size(100, 13)
        Me.Label1035.TabIndex = 16
        Me.Label1035.Text = "AoCfg1UserSetting:"
        '
        'Label1036
        '
        Me.Label1036.AutoSize = True
        Me.Label1036.Location = New System.Drawing.Point(121, 74)
        Me.Label1036.Name = "Label1036"
        Me.Label1036.Size = New System.Drawing.Size(72, 13)
        Me.Label1036.TabIndex = 15
        Me.Label1036.Text = "AoCfg1Mode:"
        '
        'Label1037
        '
        Me.Label1037.AutoSize = True
        Me.Label1037.Location = New System.Drawing.Point(124, 48)
        Me.Label1037.Name = "Label1037"
        Me.Label1037.Size = New System.Drawing.Size(69, 13)
        Me.Label1037.TabIndex = 14
        Me.Label1037.Text = "AoCfg1Units:"
        '
        'Label1038
        '
        Me.Label1038.AutoSize = True
        Me.Label1038.Location = New System.Drawing.Point(111, 22)
        Me.Label1038.Name = "Label1038"
        Me.Label1038.Size = New System.Drawing.Size(81, 13)
        Me.Label1038.TabIndex = 13
        Me.Label1038.Text = "AoCfg Channel:"
        '
        'gbAoCfg2
        '
        Me.gbAoCfg2.BackColor = System.Drawing.SystemColors.Window
        Me.gbAoCfg2.Controls.Add(Me.Label1039)
        Me.gbAoCfg2.Controls.Add(Me.Label1040)
        Me.gbAoCfg2.Controls.Add(Me.Label1041)
        Me.gbAoCfg2.Controls.Add(Me.Label1042)
        Me.gbAoCfg2.Controls.Add(Me.tbAVC6_AoCfg2UserSetting)
        Me.gbAoCfg2.Controls.Add(Me.tbAVC6_AoCfg2Mode)
        Me.gbAoCfg2.Controls.Add(Me.tbAVC6_AoCfg2Units)
        Me.gbAoCfg2.Controls.Add(Me.tbAVC6_AoCfg2)
        Me.gbAoCfg2.Controls.Add(Me.Label1043)
        Me.gbAoCfg2.Controls.Add(Me.Label1044)
        Me.gbAoCfg2.Controls.Add(Me.Label1045)
        Me.gbAoCfg2.Controls.Add(Me.Label1046)
        Me.gbAoCfg2.Location = New System.Drawing.Point(125, 96)
        Me.gbAoCfg2.Name = "gbAoCfg2"
        Me.gbAoCfg2.Size = New System.Drawing.Size(543, 138)
        Me.gbAoCfg2.TabIndex = 8
        Me.gbAoCfg2.TabStop = False
        Me.gbAoCfg2.Text = "Analog Output 2 Configuration"
        Me.gbAoCfg2.Visible = False
        '
        'Label1039
        '
        Me.Label1039.AutoSize = True
        Me.Label1039.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1039.Location = New System.Drawing.Point(305, 100)
        Me.Label1039.Name = "Label1039"
        Me.Label1039.Size = New System.Drawing.Size(116, 13)
        Me.Label1039.TabIndex = 36
        Me.Label1039.Text = "(AAoCfg2 User Setting)"
        '
        'Label1040
        '
        Me.Label1040.AutoSize = True
        Me.Label1040.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1040.Location = New System.Drawing.Point(305, 74)
        Me.Label1040.Name = "Label1040"
        Me.Label1040.Size = New System.Drawing.Size(78, 13)
        Me.Label1040.TabIndex = 35
        Me.Label1040.Text = "(AoCfg2 Mode)"
        '
        'Label1041
        '
        Me.Label1041.AutoSize = True
        Me.Label1041.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1041.Location = New System.Drawing.Point(305, 48)
        Me.Label1041.Name = "Label1041"
        Me.Label1041.Size = New System.Drawing.Size(75, 13)
        Me.Label1041.TabIndex = 34
        Me.Label1041.Text = "(AoCfg2 Units)"
        '
        'Label1042
        '
        Me.Label1042.AutoSize = True
        Me.Label1042.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1042.Location = New System.Drawing.Point(305, 22)
        Me.Label1042.Name = "Label1042"
        Me.Label1042.Size = New System.Drawing.Size(52, 13)
        Me.Label1042.TabIndex = 33
        Me.Label1042.Text = "(Channel)"
    End Sub

End Class
