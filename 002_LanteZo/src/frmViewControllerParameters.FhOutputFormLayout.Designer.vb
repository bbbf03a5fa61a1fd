Partial Class frmViewControllerParameters
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        '
        'lblCalPoint2_1_1
        '
        Me.lblCalPoint2_1_1.TabIndex = 209
        Me.lblCalPoint2_1_1.Text = "x"
        Me.lblCalPoint2_1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label317.Location = New System.Drawing.Point(44, 191)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(73, 13)
        Me.Label317.TabIndex = 210
        Me.Label317.Text = "Cal. Point 2.1:"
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
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label318.Location = New System.Drawing.Point(44, 172)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(73, 13)
        Me.Label318.TabIndex = 208
        Me.Label318.Text = "Cal. Point 1.2:"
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
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label319.Location = New System.Drawing.Point(45, 153)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(73, 13)
        Me.Label319.TabIndex = 206
        Me.Label319.Text = "Cal. Point 1.1:"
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
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label320.Location = New System.Drawing.Point(18, 134)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(99, 13)
        Me.Label320.TabIndex = 204
        Me.Label320.Text = "Face Velocity Filter:"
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
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label321.Location = New System.Drawing.Point(13, 115)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(104, 13)
        Me.Label321.TabIndex = 202
        Me.Label321.Text = "Airflow Volume Filter:"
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
        'Label322
        '
        Me.Label322.AutoSize = True
        Me.Label322.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label322.Location = New System.Drawing.Point(60, 96)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(58, 13)
        Me.Label322.TabIndex = 200
        Me.Label322.Text = "FS Output:"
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
        'Label323
        '
        Me.Label323.AutoSize = True
        Me.Label323.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label323.Location = New System.Drawing.Point(52, 77)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(66, 13)
        Me.Label323.TabIndex = 198
        Me.Label323.Text = "Signal Type:"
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
        'Label324
        '
        Me.Label324.AutoSize = True
        Me.Label324.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label324.Location = New System.Drawing.Point(42, 58)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(76, 13)
        Me.Label324.TabIndex = 196
        Me.Label324.Text = "Signal Source:"
        '
        'Label325
        '
        Me.Label325.AutoSize = True
        Me.Label325.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label325.Location = New System.Drawing.Point(364, 21)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(61, 26)
        Me.Label325.TabIndex = 194
        Me.Label325.Text = "ANALOG" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OUTPUT 3"
        '
        'Label326
        '
        Me.Label326.AutoSize = True
        Me.Label326.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label326.Location = New System.Drawing.Point(256, 21)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(61, 26)
        Me.Label326.TabIndex = 193
        Me.Label326.Text = "ANALOG" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OUTPUT 2"
        '
        'Label327
        '
        Me.Label327.AutoSize = True
        Me.Label327.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label327.Location = New System.Drawing.Point(144, 22)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(61, 26)
        Me.Label327.TabIndex = 192
        Me.Label327.Text = "ANALOG" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OUTPUT 1"
        '
        'Label328
        '
        Me.Label328.AutoSize = True
        Me.Label328.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label328.Location = New System.Drawing.Point(4, 0)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(273, 17)
        Me.Label328.TabIndex = 113
        Me.Label328.Text = "ANALOG OUTPUT CONFIGURATION"
        '
        'lblCfg_flUnits1VelDisplay
        '
        Me.lblCfg_flUnits1VelDisplay.AutoSize = True
        Me.lblCfg_flUnits1VelDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCfg_flUnits1VelDisplay.Location = New System.Drawing.Point(340, 181)
        Me.lblCfg_flUnits1VelDisplay.Name = "lblCfg_flUnits1VelDisplay"
        Me.lblCfg_flUnits1VelDisplay.Size = New System.Drawing.Size(117, 16)
        Me.lblCfg_flUnits1VelDisplay.TabIndex = 263
        Me.lblCfg_flUnits1VelDisplay.Text = "flUnits1VelDisplay"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(218, 181)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(116, 16)
        Me.Label156.TabIndex = 262
        Me.Label156.Text = "Display Vel. Units:"
        '
        'frmViewControllerParameters
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(737, 708)
        Me.Controls.Add(Me.Label140)
        Me.Controls.Add(Me.lblDateTimeStamp)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.tcControllerSetpointParameters)
        Me.Controls.Add(Me.tcControllerFHParameters)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmViewControllerParameters"
        Me.Text = "frmViewControllerParameters"
        Me.TabCommissioningPage.ResumeLayout(False)
        Me.TabCommissioningPage.PerformLayout()
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.TabConfiguration.ResumeLayout(False)
        Me.TabConfiguration.PerformLayout()
        Me.tcControllerSetpointParameters.ResumeLayout(False)
        Me.TabAdjustment.ResumeLayout(False)
        Me.TabAdjustment.PerformLayout()
        Me.TabCalibration.ResumeLayout(False)
        Me.TabCalibration.PerformLayout()
        Me.TabInformation.ResumeLayout(False)
        Me.TabInformation.PerformLayout()
        Me.TabAlarms.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.pnlStptDevConfig.ResumeLayout(False)
        Me.pnlStptDevConfig.PerformLayout()
        Me.TabInputs.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.TabOutputs.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.tcControllerFHParameters.ResumeLayout(False)
        Me.TabFHAdjustment.ResumeLayout(False)
        Me.TabFHAdjustment.PerformLayout()
        Me.TabFHCalibration.ResumeLayout(False)
        Me.TabFHCalibration.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.TabFHConfiguration.ResumeLayout(False)
        Me.TabFHConfiguration.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.TabFHInformation.ResumeLayout(False)
        Me.TabFHInformation.PerformLayout()
        Me.TabFHCommissioningPage.ResumeLayout(False)
        Me.TabFHCommissioningPage.PerformLayout()
        Me.TabFHAlarms.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.TabFHInputs.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.TabFHOutputs.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
