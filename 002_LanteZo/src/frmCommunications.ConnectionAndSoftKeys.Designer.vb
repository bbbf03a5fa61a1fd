Partial Class frmCommunications
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCommunications))
        '
        'btnAVC5_Mark
        '
        Me.btnAVC5_Mark.Size = New System.Drawing.Size(77, 23)
        Me.btnAVC5_Mark.TabIndex = 61
        Me.btnAVC5_Mark.TabStop = False
        Me.btnAVC5_Mark.Text = "Mark"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_Mark, resources.GetString("btnAVC5_Mark.ToolTip"))
        Me.btnAVC5_Mark.UseVisualStyleBackColor = False
        '
        'btnAVC5_flshWrite
        '
        Me.btnAVC5_flshWrite.BackColor = System.Drawing.Color.White
        Me.btnAVC5_flshWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_flshWrite.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAVC5_flshWrite.Location = New System.Drawing.Point(6, 53)
        Me.btnAVC5_flshWrite.Name = "btnAVC5_flshWrite"
        Me.btnAVC5_flshWrite.Size = New System.Drawing.Size(77, 23)
        Me.btnAVC5_flshWrite.TabIndex = 57
        Me.btnAVC5_flshWrite.TabStop = False
        Me.btnAVC5_flshWrite.Text = "flshWrite"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_flshWrite, "Save current ram operating configuration parameters to flash")
        Me.btnAVC5_flshWrite.UseVisualStyleBackColor = False
        '
        'btnAVC5_sysReset
        '
        Me.btnAVC5_sysReset.BackColor = System.Drawing.Color.White
        Me.btnAVC5_sysReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_sysReset.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAVC5_sysReset.Location = New System.Drawing.Point(6, 128)
        Me.btnAVC5_sysReset.Name = "btnAVC5_sysReset"
        Me.btnAVC5_sysReset.Size = New System.Drawing.Size(77, 23)
        Me.btnAVC5_sysReset.TabIndex = 60
        Me.btnAVC5_sysReset.TabStop = False
        Me.btnAVC5_sysReset.Text = "sysReset"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_sysReset, "Reset sequence")
        Me.btnAVC5_sysReset.UseVisualStyleBackColor = False
        '
        'btnAVC5_dataDump
        '
        Me.btnAVC5_dataDump.BackColor = System.Drawing.Color.White
        Me.btnAVC5_dataDump.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_dataDump.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAVC5_dataDump.Location = New System.Drawing.Point(6, 153)
        Me.btnAVC5_dataDump.Name = "btnAVC5_dataDump"
        Me.btnAVC5_dataDump.Size = New System.Drawing.Size(77, 23)
        Me.btnAVC5_dataDump.TabIndex = 58
        Me.btnAVC5_dataDump.TabStop = False
        Me.btnAVC5_dataDump.Text = "dataDump"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_dataDump, "Dump all transmitter configurable data -")
        Me.btnAVC5_dataDump.UseVisualStyleBackColor = False
        '
        'btnAVC5_flshDflt
        '
        Me.btnAVC5_flshDflt.BackColor = System.Drawing.Color.White
        Me.btnAVC5_flshDflt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_flshDflt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAVC5_flshDflt.Location = New System.Drawing.Point(6, 78)
        Me.btnAVC5_flshDflt.Name = "btnAVC5_flshDflt"
        Me.btnAVC5_flshDflt.Size = New System.Drawing.Size(77, 23)
        Me.btnAVC5_flshDflt.TabIndex = 63
        Me.btnAVC5_flshDflt.TabStop = False
        Me.btnAVC5_flshDflt.Text = "flshDflt"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_flshDflt, "Restore factory default configuration to Ram (Does not write flash)")
        Me.btnAVC5_flshDflt.UseVisualStyleBackColor = False
        '
        'btnAVC5_bslReq
        '
        Me.btnAVC5_bslReq.BackColor = System.Drawing.Color.White
        Me.btnAVC5_bslReq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_bslReq.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAVC5_bslReq.Location = New System.Drawing.Point(6, 178)
        Me.btnAVC5_bslReq.Name = "btnAVC5_bslReq"
        Me.btnAVC5_bslReq.Size = New System.Drawing.Size(77, 23)
        Me.btnAVC5_bslReq.TabIndex = 59
        Me.btnAVC5_bslReq.TabStop = False
        Me.btnAVC5_bslReq.Text = "bslReq"
        Me.btnAVC5_bslReq.UseVisualStyleBackColor = False
        '
        'btnSend
        '
        Me.btnSend.Enabled = False
        Me.btnSend.Location = New System.Drawing.Point(532, 13)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(75, 23)
        Me.btnSend.TabIndex = 6
        Me.btnSend.Text = "Send"
        Me.btnSend.UseVisualStyleBackColor = True
        '
        'txtReceived
        '
        Me.txtReceived.Location = New System.Drawing.Point(11, 38)
        Me.txtReceived.Name = "txtReceived"
        Me.txtReceived.ReadOnly = True
        Me.txtReceived.Size = New System.Drawing.Size(596, 20)
        Me.txtReceived.TabIndex = 1
        '
        'txtSend
        '
        Me.txtSend.Location = New System.Drawing.Point(11, 15)
        Me.txtSend.Name = "txtSend"
        Me.txtSend.Size = New System.Drawing.Size(515, 20)
        Me.txtSend.TabIndex = 0
        '
        'lblReceivedError
        '
        Me.lblReceivedError.AutoSize = True
        Me.lblReceivedError.ForeColor = System.Drawing.Color.Red
        Me.lblReceivedError.Location = New System.Drawing.Point(8, 58)
        Me.lblReceivedError.Name = "lblReceivedError"
        Me.lblReceivedError.Size = New System.Drawing.Size(10, 13)
        Me.lblReceivedError.TabIndex = 67
        Me.lblReceivedError.Text = "-"
        '
        'btnBTConnect
        '
        Me.btnBTConnect.Enabled = False
        Me.btnBTConnect.Location = New System.Drawing.Point(986, 220)
        Me.btnBTConnect.Name = "btnBTConnect"
        Me.btnBTConnect.Size = New System.Drawing.Size(134, 20)
        Me.btnBTConnect.TabIndex = 119
        Me.btnBTConnect.TabStop = False
        Me.btnBTConnect.Text = "Connect"
        Me.btnBTConnect.UseVisualStyleBackColor = True
        Me.btnBTConnect.Visible = False
        '
        'btnAVC5_demoMode
        '
        Me.btnAVC5_demoMode.BackColor = System.Drawing.Color.White
        Me.btnAVC5_demoMode.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_demoMode.Enabled = False
        Me.btnAVC5_demoMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_demoMode.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_demoMode.Location = New System.Drawing.Point(1046, 115)
        Me.btnAVC5_demoMode.Name = "btnAVC5_demoMode"
        Me.btnAVC5_demoMode.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_demoMode.TabIndex = 90
        Me.btnAVC5_demoMode.TabStop = False
        Me.btnAVC5_demoMode.Text = "demoMode"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_demoMode, "Toggle random flow generator (0=off)")
        Me.btnAVC5_demoMode.UseVisualStyleBackColor = False
        Me.btnAVC5_demoMode.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(677, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 13)
        Me.Label3.TabIndex = 74
        Me.Label3.Text = "ms"
        '
        'txtTmrPullInt
        '
        Me.txtTmrPullInt.Location = New System.Drawing.Point(612, 13)
        Me.txtTmrPullInt.Name = "txtTmrPullInt"
        Me.txtTmrPullInt.Size = New System.Drawing.Size(63, 20)
        Me.txtTmrPullInt.TabIndex = 73
        Me.txtTmrPullInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkPull
        '
        Me.chkPull.AutoSize = True
        Me.chkPull.Location = New System.Drawing.Point(703, 17)
        Me.chkPull.Name = "chkPull"
        Me.chkPull.Size = New System.Drawing.Size(43, 17)
        Me.chkPull.TabIndex = 72
        Me.chkPull.Text = "Pull"
        Me.chkPull.UseVisualStyleBackColor = True
        '
        'btnSoftKey1
        '
        Me.btnSoftKey1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSoftKey1.Location = New System.Drawing.Point(34, 11)
        Me.btnSoftKey1.Name = "btnSoftKey1"
        Me.btnSoftKey1.Size = New System.Drawing.Size(80, 23)
        Me.btnSoftKey1.TabIndex = 66
        Me.btnSoftKey1.TabStop = False
        Me.btnSoftKey1.Text = "Soft Key"
        Me.btnSoftKey1.UseVisualStyleBackColor = True
        '
        'btnSoftKey5
        '
        Me.btnSoftKey5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSoftKey5.Location = New System.Drawing.Point(509, 11)
        Me.btnSoftKey5.Name = "btnSoftKey5"
        Me.btnSoftKey5.Size = New System.Drawing.Size(80, 23)
        Me.btnSoftKey5.TabIndex = 65
        Me.btnSoftKey5.TabStop = False
        Me.btnSoftKey5.Text = "Soft Key"
        Me.btnSoftKey5.UseVisualStyleBackColor = True
        '
        'btnSoftKey2
        '
        Me.btnSoftKey2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSoftKey2.Location = New System.Drawing.Point(152, 11)
        Me.btnSoftKey2.Name = "btnSoftKey2"
        Me.btnSoftKey2.Size = New System.Drawing.Size(80, 23)
        Me.btnSoftKey2.TabIndex = 64
        Me.btnSoftKey2.TabStop = False
        Me.btnSoftKey2.Text = "Soft Key"
        Me.btnSoftKey2.UseVisualStyleBackColor = True
        '
        'btnSoftkey3
        '
        Me.btnSoftkey3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSoftkey3.Location = New System.Drawing.Point(271, 11)
        Me.btnSoftkey3.Name = "btnSoftkey3"
        Me.btnSoftkey3.Size = New System.Drawing.Size(80, 23)
        Me.btnSoftkey3.TabIndex = 63
        Me.btnSoftkey3.TabStop = False
        Me.btnSoftkey3.Text = "Soft Key"
        Me.btnSoftkey3.UseVisualStyleBackColor = True
        '
        'btnSoftKey4
        '
        Me.btnSoftKey4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSoftKey4.Location = New System.Drawing.Point(390, 11)
        Me.btnSoftKey4.Name = "btnSoftKey4"
        Me.btnSoftKey4.Size = New System.Drawing.Size(80, 23)
        Me.btnSoftKey4.TabIndex = 62
        Me.btnSoftKey4.TabStop = False
        Me.btnSoftKey4.Text = "Soft Key"
        Me.btnSoftKey4.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.OldLace
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(898, 369)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 13)
        Me.Label1.TabIndex = 58
        Me.Label1.Text = "Select USB:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolTip1
        '
        Me.ToolTip1.ShowAlways = True
        '
        'chkRemoveFileEncryption
        '
        Me.chkRemoveFileEncryption.AutoSize = True
        Me.chkRemoveFileEncryption.Location = New System.Drawing.Point(98, 3)
        Me.chkRemoveFileEncryption.Name = "chkRemoveFileEncryption"
        Me.chkRemoveFileEncryption.Size = New System.Drawing.Size(138, 17)
        Me.chkRemoveFileEncryption.TabIndex = 98
        Me.chkRemoveFileEncryption.Text = "Remove File Encryption"
        Me.ToolTip1.SetToolTip(Me.chkRemoveFileEncryption, "Use Plain Text In The Configuration Files." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.chkRemoveFileEncryption.UseVisualStyleBackColor = True
        Me.chkRemoveFileEncryption.Visible = False
        '
        'chkFactoryMode
        '
        Me.chkFactoryMode.AutoSize = True
        Me.chkFactoryMode.Location = New System.Drawing.Point(3, 36)
        Me.chkFactoryMode.Name = "chkFactoryMode"
        Me.chkFactoryMode.Size = New System.Drawing.Size(91, 17)
        Me.chkFactoryMode.TabIndex = 97
        Me.chkFactoryMode.Text = "Factory Mode"
        Me.ToolTip1.SetToolTip(Me.chkFactoryMode, "Allow Access To:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     Min Rated Velocity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     Min Rated Volume." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     Max Rated Volume." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "     Airflow Window.")
        Me.chkFactoryMode.UseVisualStyleBackColor = True
        Me.chkFactoryMode.Visible = False
        '
        'chkShowAllComm
        '
        Me.chkShowAllComm.AutoSize = True
        Me.chkShowAllComm.Location = New System.Drawing.Point(3, 3)
        Me.chkShowAllComm.Name = "chkShowAllComm"
        Me.chkShowAllComm.Size = New System.Drawing.Size(99, 17)
        Me.chkShowAllComm.TabIndex = 96
        Me.chkShowAllComm.Text = "Show All Comm"
        Me.ToolTip1.SetToolTip(Me.chkShowAllComm, "Expand Communications Form." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Allow Access To Command Reques" & _
        "ts." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.chkShowAllComm.UseVisualStyleBackColor = True
        Me.chkShowAllComm.Visible = False
        '
        'chkDebugMode
        '
        Me.chkDebugMode.AutoSize = True
        Me.chkDebugMode.Location = New System.Drawing.Point(340, 2)
        Me.chkDebugMode.Name = "chkDebugMode"
        Me.chkDebugMode.Size = New System.Drawing.Size(88, 17)
        Me.chkDebugMode.TabIndex = 102
        Me.chkDebugMode.Text = "Debug Mode"
        Me.chkDebugMode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.chkDebugMode, "Turn On ALL Error Traps." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Display Simple Level Error Messages." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Display case select error messages")
        Me.chkDebugMode.UseVisualStyleBackColor = True
        Me.chkDebugMode.Visible = False
        '
        'cmboComPort
        '
        Me.cmboComPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmboComPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboComPort.FormattingEnabled = True
        Me.cmboComPort.Location = New System.Drawing.Point(986, 366)
        Me.cmboComPort.Name = "cmboComPort"
        Me.cmboComPort.Size = New System.Drawing.Size(146, 21)
        Me.cmboComPort.TabIndex = 53
        Me.cmboComPort.TabStop = False
        Me.ToolTip1.SetToolTip(Me.cmboComPort, "Select a Comm Port to connect to device")
        '
        'chkCalibrationMode
        '
        Me.chkCalibrationMode.AutoSize = True
        Me.chkCalibrationMode.Location = New System.Drawing.Point(98, 19)
        Me.chkCalibrationMode.Name = "chkCalibrationMode"
        Me.chkCalibrationMode.Size = New System.Drawing.Size(105, 17)
        Me.chkCalibrationMode.TabIndex = 103
        Me.chkCalibrationMode.Text = "Calibration Mode"
        Me.ToolTip1.SetToolTip(Me.chkCalibrationMode, "Enable Tools>Calibration Pulldown Selection"& Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   > Access to Sensor Calibration "& _
                "Offsets"& Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   > Access to Airflow Calibration Constants"& Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   > Display Live Velocity and Hz Mea"& _
                "surements" & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10))
        Me.chkCalibrationMode.UseVisualStyleBackColor = True
        Me.chkCalibrationMode.Visible = False
        '
        'chkDebugModeV
        '
        Me.chkDebugModeV.AutoSize = True
        Me.chkDebugModeV.Location = New System.Drawing.Point(340, 19)
        Me.chkDebugModeV.Name = "chkDebugModeV"
        Me.chkDebugModeV.Size = New System.Drawing.Size(98, 17)
        Me.chkDebugModeV.TabIndex = 104
        Me.chkDebugModeV.Text = "Debug Mode V"
        Me.chkDebugModeV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.chkDebugModeV, "Turn On ALL Error Traps." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Display Source Code Level Error Messages.")
        Me.chkDebugModeV.UseVisualStyleBackColor = True
        Me.chkDebugModeV.Visible = False
        '
        'txtMainPollTimerInterval
        '
        Me.txtMainPollTimerInterval.Location = New System.Drawing.Point(771, 11)
        Me.txtMainPollTimerInterval.Name = "txtMainPollTimerInterval"
        Me.txtMainPollTimerInterval.Size = New System.Drawing.Size(36, 20)
        Me.txtMainPollTimerInterval.TabIndex = 105
        Me.txtMainPollTimerInterval.Text = "500"
        Me.ToolTip1.SetToolTip(Me.txtMainPollTimerInterval, "Setting this to value to low can realy screw things up!")
        Me.txtMainPollTimerInterval.Visible = False
        '
        'lbBTDevices
        '
        Me.lbBTDevices.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbBTDevices.DisplayMember = "Name"
        Me.lbBTDevices.Enabled = False
        Me.lbBTDevices.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbBTDevices.FormattingEnabled = True
        Me.lbBTDevices.HorizontalScrollbar = True
        Me.lbBTDevices.Location = New System.Drawing.Point(154, 8)
        Me.lbBTDevices.Name = "lbBTDevices"
        Me.lbBTDevices.Size = New System.Drawing.Size(138, 93)
        Me.lbBTDevices.Sorted = True
        Me.lbBTDevices.TabIndex = 136
        Me.ToolTip1.SetToolTip(Me.lbBTDevices, "Double-click to select a Bluetooth Device")
        '
        'chkWaveformCounters
        '
        Me.chkWaveformCounters.AutoSize = True
        Me.chkWaveformCounters.Location = New System.Drawing.Point(98, 36)
        Me.chkWaveformCounters.Name = "chkWaveformCounters"
        Me.chkWaveformCounters.Size = New System.Drawing.Size(111, 17)
        Me.chkWaveformCounters.TabIndex = 108
        Me.chkWaveformCounters.Text = "Waveform Counts"
        Me.ToolTip1.SetToolTip(Me.chkWaveformCounters, "Enables the counters for plotpoints on the waveform graph")
        Me.chkWaveformCounters.UseVisualStyleBackColor = True
        Me.chkWaveformCounters.Visible = False
        '
        'btnSetUserLevel
        '
        Me.btnSetUserLevel.Location = New System.Drawing.Point(735, 40)
        Me.btnSetUserLevel.Name = "btnSetUserLevel"
        Me.btnSetUserLevel.Size = New System.Drawing.Size(72, 20)
        Me.btnSetUserLevel.TabIndex = 111
        Me.btnSetUserLevel.Text = "User Level"
        Me.btnSetUserLevel.UseVisualStyleBackColor = True
        Me.btnSetUserLevel.Visible = False
        '
        'btnConnect
        '
        Me.btnConnect.Enabled = False
        Me.btnConnect.Location = New System.Drawing.Point(986, 80)
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.Size = New System.Drawing.Size(70, 23)
        Me.btnConnect.TabIndex = 55
        Me.btnConnect.TabStop = False
        Me.btnConnect.Text = "Connect"
        Me.btnConnect.UseVisualStyleBackColor = True
        Me.btnConnect.Visible = False
        '
        'cmboComBaud
        '
        Me.cmboComBaud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmboComBaud.FormattingEnabled = True
        Me.cmboComBaud.Items.AddRange(New Object() {"9600", "38400", "115200"})
        Me.cmboComBaud.Location = New System.Drawing.Point(986, 53)
        Me.cmboComBaud.Name = "cmboComBaud"
        Me.cmboComBaud.Size = New System.Drawing.Size(146, 21)
        Me.cmboComBaud.TabIndex = 54
        Me.cmboComBaud.TabStop = False
        Me.cmboComBaud.Visible = False
        '
        'btnDisconnect
        '
        Me.btnDisconnect.Enabled = False
        Me.btnDisconnect.Location = New System.Drawing.Point(1062, 80)
        Me.btnDisconnect.Name = "btnDisconnect"
        Me.btnDisconnect.Size = New System.Drawing.Size(70, 23)
        Me.btnDisconnect.TabIndex = 56
        Me.btnDisconnect.TabStop = False
        Me.btnDisconnect.Text = "Disconnect"
        Me.btnDisconnect.UseVisualStyleBackColor = True
        Me.btnDisconnect.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HELPToolStripMenuItem, Me.VIEWToolStripMenuItem, Me.FILECONVERTERToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(821, 24)
        Me.MenuStrip1.TabIndex = 60
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'HELPToolStripMenuItem
        '
        Me.HELPToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.QuickHelpToolStripMenuItem})
        Me.HELPToolStripMenuItem.Name = "HELPToolStripMenuItem"
        Me.HELPToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.HELPToolStripMenuItem.Text = "HELP"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.AboutToolStripMenuItem.Text = "About AccuValve Insight"
        '
        'QuickHelpToolStripMenuItem
        '
        Me.QuickHelpToolStripMenuItem.Name = "QuickHelpToolStripMenuItem"
        Me.QuickHelpToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.QuickHelpToolStripMenuItem.Text = "Quick Guide (.pdf)"
        Me.QuickHelpToolStripMenuItem.Visible = False
        '
        'VIEWToolStripMenuItem
        '
        Me.VIEWToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllParametersToolStripMenuItem, Me.MainDisplayToolStripMenuItem, Me.AccuNetListingToolStripMenuItem})
        Me.VIEWToolStripMenuItem.Name = "VIEWToolStripMenuItem"
        Me.VIEWToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.VIEWToolStripMenuItem.Text = "VIEW"
        Me.VIEWToolStripMenuItem.Visible = False
        '
        'AllParametersToolStripMenuItem
        '
        Me.AllParametersToolStripMenuItem.Enabled = False
        Me.AllParametersToolStripMenuItem.Name = "AllParametersToolStripMenuItem"
        Me.AllParametersToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.AllParametersToolStripMenuItem.Text = "All Parameters"
        Me.AllParametersToolStripMenuItem.Visible = False
        '
        'MainDisplayToolStripMenuItem
        '
        Me.MainDisplayToolStripMenuItem.Enabled = False
        Me.MainDisplayToolStripMenuItem.Name = "MainDisplayToolStripMenuItem"
        Me.MainDisplayToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.MainDisplayToolStripMenuItem.Text = "Dashboard"
        Me.MainDisplayToolStripMenuItem.Visible = False
        '
        'AccuNetListingToolStripMenuItem
        '
        Me.AccuNetListingToolStripMenuItem.Enabled = False
        Me.AccuNetListingToolStripMenuItem.Name = "AccuNetListingToolStripMenuItem"
        Me.AccuNetListingToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.AccuNetListingToolStripMenuItem.Text = "AccuNet Listing"
        Me.AccuNetListingToolStripMenuItem.Visible = False
        '
        'FILECONVERTERToolStripMenuItem
        '
        Me.FILECONVERTERToolStripMenuItem.Name = "FILECONVERTERToolStripMenuItem"
        Me.FILECONVERTERToolStripMenuItem.Size = New System.Drawing.Size(130, 20)
        Me.FILECONVERTERToolStripMenuItem.Text = "CONFIG FILE UTILITY"
        '
        'tmrPush
        '
        Me.tmrPush.Interval = 250
        '
        'gbSoftKeys
        '
        Me.gbSoftKeys.Controls.Add(Me.btnSoftKey5)
        Me.gbSoftKeys.Controls.Add(Me.btnSoftKey4)
        Me.gbSoftKeys.Controls.Add(Me.btnSoftkey3)
        Me.gbSoftKeys.Controls.Add(Me.btnSoftKey2)
        Me.gbSoftKeys.Controls.Add(Me.btnSoftKey1)
        Me.gbSoftKeys.Controls.Add(Me.cb5)
        Me.gbSoftKeys.Controls.Add(Me.cb4)
        Me.gbSoftKeys.Controls.Add(Me.cb3)
        Me.gbSoftKeys.Controls.Add(Me.cb2)
        Me.gbSoftKeys.Controls.Add(Me.cb1)
        Me.gbSoftKeys.Controls.Add(Me.Label3)
        Me.gbSoftKeys.Controls.Add(Me.txtTmrPullInt)
        Me.gbSoftKeys.Controls.Add(Me.chkPull)
        Me.gbSoftKeys.Location = New System.Drawing.Point(6, 180)
        Me.gbSoftKeys.Name = "gbSoftKeys"
        Me.gbSoftKeys.Size = New System.Drawing.Size(804, 36)
        Me.gbSoftKeys.TabIndex = 62
        Me.gbSoftKeys.TabStop = False
        '
        'cb5
        '
        Me.cb5.AutoSize = True
        Me.cb5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb5.Location = New System.Drawing.Point(482, 14)
        Me.cb5.Name = "cb5"
        Me.cb5.Size = New System.Drawing.Size(33, 17)
        Me.cb5.TabIndex = 79
        Me.cb5.Text = "5"
        Me.cb5.UseVisualStyleBackColor = True
        '
        'cb4
        '
        Me.cb4.AutoSize = True
        Me.cb4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb4.Location = New System.Drawing.Point(362, 14)
        Me.cb4.Name = "cb4"
        Me.cb4.Size = New System.Drawing.Size(33, 17)
        Me.cb4.TabIndex = 78
        Me.cb4.Text = "4"
        Me.cb4.UseVisualStyleBackColor = True
        '
        'cb3
        '
        Me.cb3.AutoSize = True
        Me.cb3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb3.Location = New System.Drawing.Point(243, 14)
        Me.cb3.Name = "cb3"
        Me.cb3.Size = New System.Drawing.Size(33, 17)
        Me.cb3.TabIndex = 77
        Me.cb3.Text = "3"
        Me.cb3.UseVisualStyleBackColor = True
        '
        'cb2
        '
        Me.cb2.AutoSize = True
        Me.cb2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb2.Location = New System.Drawing.Point(124, 14)
        Me.cb2.Name = "cb2"
        Me.cb2.Size = New System.Drawing.Size(33, 17)
        Me.cb2.TabIndex = 76
        Me.cb2.Text = "2"
        Me.cb2.UseVisualStyleBackColor = True
        '
        'cb1
        '
        Me.cb1.AutoSize = True
        Me.cb1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb1.Location = New System.Drawing.Point(7, 14)
        Me.cb1.Name = "cb1"
        Me.cb1.Size = New System.Drawing.Size(33, 17)
        Me.cb1.TabIndex = 75
        Me.cb1.Text = "1"
        Me.cb1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "Password:"
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(71, 28)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(69, 20)
        Me.txtPassword.TabIndex = 65
        Me.txtPassword.Text = "1234"
        Me.txtPassword.UseSystemPasswordChar = True
        '
        'lblShowPassword
        '
        Me.lblShowPassword.AutoSize = True
        Me.lblShowPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShowPassword.ForeColor = System.Drawing.Color.Red
        Me.lblShowPassword.Location = New System.Drawing.Point(140, 25)
        Me.lblShowPassword.Name = "lblShowPassword"
        Me.lblShowPassword.Size = New System.Drawing.Size(12, 13)
        Me.lblShowPassword.TabIndex = 66
        Me.lblShowPassword.Text = "*"
        '
        'chkLogTxRequests
        '
        Me.chkLogTxRequests.AutoSize = True
        Me.chkLogTxRequests.Location = New System.Drawing.Point(231, 3)
        Me.chkLogTxRequests.Name = "chkLogTxRequests"
        Me.chkLogTxRequests.Size = New System.Drawing.Size(84, 17)
        Me.chkLogTxRequests.TabIndex = 101
        Me.chkLogTxRequests.Text = "Log Tx Sent"
        Me.chkLogTxRequests.UseVisualStyleBackColor = True
        Me.chkLogTxRequests.Visible = False
        '
        'chkLogRxErrors
        '
        Me.chkLogRxErrors.AutoSize = True
        Me.chkLogRxErrors.Location = New System.Drawing.Point(3, 19)
        Me.chkLogRxErrors.Name = "chkLogRxErrors"
        Me.chkLogRxErrors.Size = New System.Drawing.Size(90, 17)
        Me.chkLogRxErrors.TabIndex = 100
        Me.chkLogRxErrors.Text = "Log Rx Errors"
        Me.chkLogRxErrors.UseVisualStyleBackColor = True
        Me.chkLogRxErrors.Visible = False
        '
        'tmr500a
        '
        Me.tmr500a.Enabled = True
        Me.tmr500a.Interval = 500
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(706, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 13)
        Me.Label5.TabIndex = 106
        Me.Label5.Text = "Poll Interval:"
        Me.Label5.Visible = False
        '
        'chkLogRx
        '
        Me.chkLogRx.AutoSize = True
        Me.chkLogRx.Location = New System.Drawing.Point(231, 19)
        Me.chkLogRx.Name = "chkLogRx"
        Me.chkLogRx.Size = New System.Drawing.Size(109, 17)
        Me.chkLogRx.TabIndex = 107
        Me.chkLogRx.Text = "Log Rx Received"
        Me.chkLogRx.UseVisualStyleBackColor = True
        Me.chkLogRx.Visible = False
        '
        'btnLocateDevice
        '
        Me.btnLocateDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLocateDevice.Location = New System.Drawing.Point(9, 51)
        Me.btnLocateDevice.Name = "btnLocateDevice"
        Me.btnLocateDevice.Size = New System.Drawing.Size(131, 40)
        Me.btnLocateDevice.TabIndex = 109
        Me.btnLocateDevice.Text = "Locate Valdarel " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "USB Devices"
        Me.btnLocateDevice.UseVisualStyleBackColor = True
        '
        'pbAVCConnect
        '
        Me.pbAVCConnect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbAVCConnect.Location = New System.Drawing.Point(666, 154)
        Me.pbAVCConnect.Maximum = 81
        Me.pbAVCConnect.Name = "pbAVCConnect"
        Me.pbAVCConnect.Size = New System.Drawing.Size(147, 10)
        Me.pbAVCConnect.Step = 1
        Me.pbAVCConnect.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbAVCConnect.TabIndex = 112
        '
        'btnStartScanningForDevices
        '
        Me.btnStartScanningForDevices.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStartScanningForDevices.Location = New System.Drawing.Point(6, 49)
        Me.btnStartScanningForDevices.Name = "btnStartScanningForDevices"
        Me.btnStartScanningForDevices.Size = New System.Drawing.Size(135, 21)
        Me.btnStartScanningForDevices.TabIndex = 117
        Me.btnStartScanningForDevices.Text = "Locate BT Devices"
        Me.btnStartScanningForDevices.UseVisualStyleBackColor = True
        Me.btnStartScanningForDevices.Visible = False
        '
        'cmboComBT
        '
        Me.cmboComBT.DisplayMember = "Name"
        Me.cmboComBT.Enabled = False
        Me.cmboComBT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboComBT.FormattingEnabled = True
        Me.cmboComBT.Location = New System.Drawing.Point(986, 185)
        Me.cmboComBT.Margin = New System.Windows.Forms.Padding(2)
        Me.cmboComBT.Name = "cmboComBT"
        Me.cmboComBT.Size = New System.Drawing.Size(146, 21)
        Me.cmboComBT.TabIndex = 118
        Me.cmboComBT.TabStop = False
        Me.cmboComBT.Text = "        Select BT Device"
        '
        'lblNumberOfUnitsFound
        '
        Me.lblNumberOfUnitsFound.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumberOfUnitsFound.Location = New System.Drawing.Point(154, 101)
        Me.lblNumberOfUnitsFound.Name = "lblNumberOfUnitsFound"
        Me.lblNumberOfUnitsFound.Size = New System.Drawing.Size(138, 13)
        Me.lblNumberOfUnitsFound.TabIndex = 119
        Me.lblNumberOfUnitsFound.Text = "( 0 )"
        Me.lblNumberOfUnitsFound.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMinRssi
        '
        Me.txtMinRssi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMinRssi.Location = New System.Drawing.Point(52, 38)
        Me.txtMinRssi.Name = "txtMinRssi"
        Me.txtMinRssi.Size = New System.Drawing.Size(62, 20)
        Me.txtMinRssi.TabIndex = 133
        Me.txtMinRssi.Text = "-72"
        Me.txtMinRssi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMinRssi.Visible = False
        '
        'RbSigStrengthUltraLow
        '
        Me.RbSigStrengthUltraLow.AutoSize = True
        Me.RbSigStrengthUltraLow.Checked = True
        Me.RbSigStrengthUltraLow.Location = New System.Drawing.Point(6, 20)
        Me.RbSigStrengthUltraLow.Name = "RbSigStrengthUltraLow"
        Me.RbSigStrengthUltraLow.Size = New System.Drawing.Size(53, 17)
        Me.RbSigStrengthUltraLow.TabIndex = 132
        Me.RbSigStrengthUltraLow.TabStop = True
        Me.RbSigStrengthUltraLow.Text = "ULow"
        Me.RbSigStrengthUltraLow.UseVisualStyleBackColor = True
        '
        'RbSigStrengthUltraHigh
        '
        Me.RbSigStrengthUltraHigh.AutoSize = True
        Me.RbSigStrengthUltraHigh.Location = New System.Drawing.Point(110, 18)
        Me.RbSigStrengthUltraHigh.Name = "RbSigStrengthUltraHigh"
        Me.RbSigStrengthUltraHigh.Size = New System.Drawing.Size(55, 17)
        Me.RbSigStrengthUltraHigh.TabIndex = 131
        Me.RbSigStrengthUltraHigh.Text = "UHigh"
        Me.RbSigStrengthUltraHigh.UseVisualStyleBackColor = True
        '
        'RbSigStrengthHigh
        '
        Me.RbSigStrengthHigh.AutoSize = True
        Me.RbSigStrengthHigh.Location = New System.Drawing.Point(62, 38)
        Me.RbSigStrengthHigh.Name = "RbSigStrengthHigh"
        Me.RbSigStrengthHigh.Size = New System.Drawing.Size(47, 17)
        Me.RbSigStrengthHigh.TabIndex = 130
        Me.RbSigStrengthHigh.Text = "High"
        Me.RbSigStrengthHigh.UseVisualStyleBackColor = True
        '
        'RbSigStrengthMid
        '
        Me.RbSigStrengthMid.AutoSize = True
        Me.RbSigStrengthMid.Location = New System.Drawing.Point(62, 20)
        Me.RbSigStrengthMid.Name = "RbSigStrengthMid"
        Me.RbSigStrengthMid.Size = New System.Drawing.Size(42, 17)
        Me.RbSigStrengthMid.TabIndex = 129
        Me.RbSigStrengthMid.Text = "Mid"
        Me.RbSigStrengthMid.UseVisualStyleBackColor = True
        '
        'RbSigStrengthLow
        '
        Me.RbSigStrengthLow.AutoSize = True
        Me.RbSigStrengthLow.Location = New System.Drawing.Point(6, 38)
        Me.RbSigStrengthLow.Name = "RbSigStrengthLow"
        Me.RbSigStrengthLow.Size = New System.Drawing.Size(45, 17)
        Me.RbSigStrengthLow.TabIndex = 128
        Me.RbSigStrengthLow.Text = "Low"
        Me.RbSigStrengthLow.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(177, 13)
        Me.Label6.TabIndex = 127
        Me.Label6.Text = "BLE Minimum Signal Strength:"
        '
        'tmrBluetoothConnectionTimer
        '
        Me.tmrBluetoothConnectionTimer.Interval = 500
        '
        'btnBluetoothDisconnect
        '
        Me.btnBluetoothDisconnect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBluetoothDisconnect.Location = New System.Drawing.Point(6, 73)
        Me.btnBluetoothDisconnect.Name = "btnBluetoothDisconnect"
        Me.btnBluetoothDisconnect.Size = New System.Drawing.Size(135, 22)
        Me.btnBluetoothDisconnect.TabIndex = 135
        Me.btnBluetoothDisconnect.Text = "Disconnect Bluetooth"
        Me.btnBluetoothDisconnect.UseVisualStyleBackColor = True
        Me.btnBluetoothDisconnect.Visible = False
        '
        'pbBluetoothScanProgress
        '
        Me.pbBluetoothScanProgress.Location = New System.Drawing.Point(6, 101)
        Me.pbBluetoothScanProgress.Maximum = 90
        Me.pbBluetoothScanProgress.Name = "pbBluetoothScanProgress"
        Me.pbBluetoothScanProgress.Size = New System.Drawing.Size(135, 6)
        Me.pbBluetoothScanProgress.Step = 1
        Me.pbBluetoothScanProgress.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbBluetoothScanProgress.TabIndex = 67
        Me.pbBluetoothScanProgress.Visible = False
        '
        'txtConnectProgress
        '
        Me.txtConnectProgress.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtConnectProgress.AutoSize = True
        Me.txtConnectProgress.BackColor = System.Drawing.Color.Transparent
        Me.txtConnectProgress.Location = New System.Drawing.Point(570, 152)
        Me.txtConnectProgress.Name = "txtConnectProgress"
        Me.txtConnectProgress.Size = New System.Drawing.Size(94, 13)
        Me.txtConnectProgress.TabIndex = 136
        Me.txtConnectProgress.Text = "Connect Progress:"
        '
        'gbUSBConnection
        '
        Me.gbUSBConnection.Controls.Add(Me.lbUSBDevices)
        Me.gbUSBConnection.Controls.Add(Me.Label4)
        Me.gbUSBConnection.Controls.Add(Me.lblShowPassword)
        Me.gbUSBConnection.Controls.Add(Me.txtPassword)
        Me.gbUSBConnection.Controls.Add(Me.btnLocateDevice)
        Me.gbUSBConnection.Controls.Add(Me.lblNumberOfUSBDevicesFound)
        Me.gbUSBConnection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbUSBConnection.Location = New System.Drawing.Point(12, 3)
        Me.gbUSBConnection.Name = "gbUSBConnection"
        Me.gbUSBConnection.Size = New System.Drawing.Size(235, 116)
        Me.gbUSBConnection.TabIndex = 137
        Me.gbUSBConnection.TabStop = False
        Me.gbUSBConnection.Text = "USB Connection"
        '
        'lbUSBDevices
        '
        Me.lbUSBDevices.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbUSBDevices.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbUSBDevices.FormattingEnabled = True
        Me.lbUSBDevices.Location = New System.Drawing.Point(153, 8)
        Me.lbUSBDevices.Name = "lbUSBDevices"
        Me.lbUSBDevices.Size = New System.Drawing.Size(76, 93)
        Me.lbUSBDevices.Sorted = True
        Me.lbUSBDevices.TabIndex = 110
        '
        'lblNumberOfUSBDevicesFound
        '
        Me.lblNumberOfUSBDevicesFound.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumberOfUSBDevicesFound.Location = New System.Drawing.Point(156, 101)
        Me.lblNumberOfUSBDevicesFound.Name = "lblNumberOfUSBDevicesFound"
        Me.lblNumberOfUSBDevicesFound.Size = New System.Drawing.Size(76, 13)
        Me.lblNumberOfUSBDevicesFound.TabIndex = 140
        Me.lblNumberOfUSBDevicesFound.Text = "( 0 )"
        Me.lblNumberOfUSBDevicesFound.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gbBTConnection
        '
        Me.gbBTConnection.Controls.Add(Me.btnScanForBTDevicesLevel0)
        Me.gbBTConnection.Controls.Add(Me.Label8)
        Me.gbBTConnection.Controls.Add(Me.lblShowBTPassword)
        Me.gbBTConnection.Controls.Add(Me.txtBTPassword)
        Me.gbBTConnection.Controls.Add(Me.btnStartScanningForDevices)
        Me.gbBTConnection.Controls.Add(Me.lbBTDevices)
        Me.gbBTConnection.Controls.Add(Me.lblNumberOfUnitsFound)
        Me.gbBTConnection.Controls.Add(Me.btnBluetoothDisconnect)
        Me.gbBTConnection.Controls.Add(Me.pbBluetoothScanProgress)
        Me.gbBTConnection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbBTConnection.Location = New System.Drawing.Point(257, 3)
        Me.gbBTConnection.Name = "gbBTConnection"
        Me.gbBTConnection.Size = New System.Drawing.Size(298, 116)
        Me.gbBTConnection.TabIndex = 138
        Me.gbBTConnection.TabStop = False
        Me.gbBTConnection.Text = "Bluetooth Connection"
        '
        'btnScanForBTDevicesLevel0
        '
        Me.btnScanForBTDevicesLevel0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnScanForBTDevicesLevel0.Location = New System.Drawing.Point(9, 49)
    End Sub

End Class
