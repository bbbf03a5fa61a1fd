Partial Class frmCommunications
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCommunications))
        Me.btn_version.Location = New System.Drawing.Point(485, 77)
        Me.btn_version.Name = "btn_version"
        Me.btn_version.Size = New System.Drawing.Size(114, 23)
        Me.btn_version.TabIndex = 9
        Me.btn_version.TabStop = False
        Me.btn_version.Text = "version"
        Me.ToolTip1.SetToolTip(Me.btn_version, """version="" call from UI must respond with this value to enable communications" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "must receive a non-zero value from U" & _
        "I ""version="" call before responding with version number")
        Me.btn_version.UseVisualStyleBackColor = True
        '
        'gbGARVIDEXCalls
        '
        Me.gbGARVIDEXCalls.Controls.Add(Me.btnGARVIDEX_restBluetooth)
        Me.gbGARVIDEXCalls.Controls.Add(Me.btn_flshRest)
        Me.gbGARVIDEXCalls.Controls.Add(Me.btn_mark)
        Me.gbGARVIDEXCalls.Controls.Add(Me.btn_flshWrite)
        Me.gbGARVIDEXCalls.Controls.Add(Me.btn_sysReset)
        Me.gbGARVIDEXCalls.Controls.Add(Me.btn_dataDump)
        Me.gbGARVIDEXCalls.Controls.Add(Me.btn_flshDflt)
        Me.gbGARVIDEXCalls.Controls.Add(Me.btn_bslReq)
        Me.gbGARVIDEXCalls.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbGARVIDEXCalls.Location = New System.Drawing.Point(625, 6)
        Me.gbGARVIDEXCalls.Name = "gbGARVIDEXCalls"
        Me.gbGARVIDEXCalls.Size = New System.Drawing.Size(144, 269)
        Me.gbGARVIDEXCalls.TabIndex = 66
        Me.gbGARVIDEXCalls.TabStop = False
        Me.gbGARVIDEXCalls.Text = "Valve Calls"
        '
        'btnGARVIDEX_restBluetooth
        '
        Me.btnGARVIDEX_restBluetooth.BackColor = System.Drawing.Color.OldLace
        Me.btnGARVIDEX_restBluetooth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGARVIDEX_restBluetooth.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnGARVIDEX_restBluetooth.Location = New System.Drawing.Point(15, 222)
        Me.btnGARVIDEX_restBluetooth.Name = "btnGARVIDEX_restBluetooth"
        Me.btnGARVIDEX_restBluetooth.Size = New System.Drawing.Size(114, 23)
        Me.btnGARVIDEX_restBluetooth.TabIndex = 66
        Me.btnGARVIDEX_restBluetooth.TabStop = False
        Me.btnGARVIDEX_restBluetooth.Text = "restBluetooth"
        Me.btnGARVIDEX_restBluetooth.UseVisualStyleBackColor = True
        '
        'btn_flshRest
        '
        Me.btn_flshRest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_flshRest.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn_flshRest.Location = New System.Drawing.Point(15, 19)
        Me.btn_flshRest.Name = "btn_flshRest"
        Me.btn_flshRest.Size = New System.Drawing.Size(114, 23)
        Me.btn_flshRest.TabIndex = 62
        Me.btn_flshRest.TabStop = False
        Me.btn_flshRest.Text = "flshRest"
        Me.ToolTip1.SetToolTip(Me.btn_flshRest, "Restore previously saved flash operating parameters to RAM")
        Me.btn_flshRest.UseVisualStyleBackColor = True
        '
        'btn_mark
        '
        Me.btn_mark.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_mark.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn_mark.Location = New System.Drawing.Point(15, 106)
        Me.btn_mark.Name = "btn_mark"
        Me.btn_mark.Size = New System.Drawing.Size(114, 23)
        Me.btn_mark.TabIndex = 61
        Me.btn_mark.TabStop = False
        Me.btn_mark.Text = "mark"
        Me.ToolTip1.SetToolTip(Me.btn_mark, resources.GetString("btn_mark.ToolTip"))
        Me.btn_mark.UseVisualStyleBackColor = True
        '
        'btn_flshWrite
        '
        Me.btn_flshWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_flshWrite.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn_flshWrite.Location = New System.Drawing.Point(15, 48)
        Me.btn_flshWrite.Name = "btn_flshWrite"
        Me.btn_flshWrite.Size = New System.Drawing.Size(114, 23)
        Me.btn_flshWrite.TabIndex = 57
        Me.btn_flshWrite.TabStop = False
        Me.btn_flshWrite.Text = "flshWrite"
        Me.ToolTip1.SetToolTip(Me.btn_flshWrite, "Save current ram operating configuration parameters to flash")
        Me.btn_flshWrite.UseVisualStyleBackColor = True
        '
        'btn_sysReset
        '
        Me.btn_sysReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_sysReset.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn_sysReset.Location = New System.Drawing.Point(15, 135)
        Me.btn_sysReset.Name = "btn_sysReset"
        Me.btn_sysReset.Size = New System.Drawing.Size(114, 23)
        Me.btn_sysReset.TabIndex = 60
        Me.btn_sysReset.TabStop = False
        Me.btn_sysReset.Text = "sysReset"
        Me.ToolTip1.SetToolTip(Me.btn_sysReset, "Reset sequence")
        Me.btn_sysReset.UseVisualStyleBackColor = True
        '
        'btn_dataDump
        '
        Me.btn_dataDump.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_dataDump.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn_dataDump.Location = New System.Drawing.Point(15, 164)
        Me.btn_dataDump.Name = "btn_dataDump"
        Me.btn_dataDump.Size = New System.Drawing.Size(114, 23)
        Me.btn_dataDump.TabIndex = 58
        Me.btn_dataDump.TabStop = False
        Me.btn_dataDump.Text = "dataDump"
        Me.ToolTip1.SetToolTip(Me.btn_dataDump, "Dump all transmitter configurable data -")
        Me.btn_dataDump.UseVisualStyleBackColor = True
        '
        'btn_flshDflt
        '
        Me.btn_flshDflt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_flshDflt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn_flshDflt.Location = New System.Drawing.Point(15, 77)
        Me.btn_flshDflt.Name = "btn_flshDflt"
        Me.btn_flshDflt.Size = New System.Drawing.Size(114, 23)
        Me.btn_flshDflt.TabIndex = 63
        Me.btn_flshDflt.TabStop = False
        Me.btn_flshDflt.Text = "flshDflt"
        Me.ToolTip1.SetToolTip(Me.btn_flshDflt, "Restore factory default configuration to Ram (Does not write flash)")
        Me.btn_flshDflt.UseVisualStyleBackColor = True
        '
        'btn_bslReq
        '
        Me.btn_bslReq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_bslReq.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn_bslReq.Location = New System.Drawing.Point(15, 193)
        Me.btn_bslReq.Name = "btn_bslReq"
        Me.btn_bslReq.Size = New System.Drawing.Size(114, 23)
        Me.btn_bslReq.TabIndex = 59
        Me.btn_bslReq.TabStop = False
        Me.btn_bslReq.Text = "bslReq"
        Me.btn_bslReq.UseVisualStyleBackColor = True
        '
        'AimCommands
        '
        Me.AimCommands.BackColor = System.Drawing.Color.OldLace
        Me.AimCommands.Controls.Add(Me.gbAIMCalls)
        Me.AimCommands.Controls.Add(Me.gbAIMCommands)
        Me.AimCommands.Location = New System.Drawing.Point(4, 22)
        Me.AimCommands.Name = "AimCommands"
        Me.AimCommands.Padding = New System.Windows.Forms.Padding(3)
        Me.AimCommands.Size = New System.Drawing.Size(779, 281)
        Me.AimCommands.TabIndex = 1
        Me.AimCommands.Text = "AIM Commands"
        '
        'gbAIMCalls
        '
        Me.gbAIMCalls.Controls.Add(Me.btnAimFlshRest)
        Me.gbAIMCalls.Controls.Add(Me.Button38)
        Me.gbAIMCalls.Controls.Add(Me.btnAimFlshWrite)
        Me.gbAIMCalls.Controls.Add(Me.Button40)
        Me.gbAIMCalls.Controls.Add(Me.Button41)
        Me.gbAIMCalls.Controls.Add(Me.btnAimFlshDflt)
        Me.gbAIMCalls.Controls.Add(Me.Button43)
        Me.gbAIMCalls.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAIMCalls.Location = New System.Drawing.Point(623, 18)
        Me.gbAIMCalls.Name = "gbAIMCalls"
        Me.gbAIMCalls.Size = New System.Drawing.Size(144, 247)
        Me.gbAIMCalls.TabIndex = 67
        Me.gbAIMCalls.TabStop = False
        Me.gbAIMCalls.Text = "AIM Calls"
        '
        'btnAimFlshRest
        '
        Me.btnAimFlshRest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimFlshRest.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAimFlshRest.Location = New System.Drawing.Point(15, 19)
        Me.btnAimFlshRest.Name = "btnAimFlshRest"
        Me.btnAimFlshRest.Size = New System.Drawing.Size(114, 23)
        Me.btnAimFlshRest.TabIndex = 62
        Me.btnAimFlshRest.TabStop = False
        Me.btnAimFlshRest.Text = "AimFlshRest"
        Me.btnAimFlshRest.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button38.Location = New System.Drawing.Point(15, 106)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(114, 23)
        Me.Button38.TabIndex = 61
        Me.Button38.TabStop = False
        Me.Button38.UseVisualStyleBackColor = True
        '
        'btnAimFlshWrite
        '
        Me.btnAimFlshWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimFlshWrite.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAimFlshWrite.Location = New System.Drawing.Point(15, 48)
        Me.btnAimFlshWrite.Name = "btnAimFlshWrite"
        Me.btnAimFlshWrite.Size = New System.Drawing.Size(114, 23)
        Me.btnAimFlshWrite.TabIndex = 57
        Me.btnAimFlshWrite.TabStop = False
        Me.btnAimFlshWrite.Text = "AimFlshWrite"
        Me.btnAimFlshWrite.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button40.Location = New System.Drawing.Point(15, 135)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(114, 23)
        Me.Button40.TabIndex = 60
        Me.Button40.TabStop = False
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button41.Location = New System.Drawing.Point(15, 164)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(114, 23)
        Me.Button41.TabIndex = 58
        Me.Button41.TabStop = False
        Me.Button41.UseVisualStyleBackColor = True
        '
        'btnAimFlshDflt
        '
        Me.btnAimFlshDflt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimFlshDflt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAimFlshDflt.Location = New System.Drawing.Point(15, 77)
        Me.btnAimFlshDflt.Name = "btnAimFlshDflt"
        Me.btnAimFlshDflt.Size = New System.Drawing.Size(114, 23)
        Me.btnAimFlshDflt.TabIndex = 63
        Me.btnAimFlshDflt.TabStop = False
        Me.btnAimFlshDflt.Text = "AimFlshDflt"
        Me.btnAimFlshDflt.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button43.Location = New System.Drawing.Point(15, 193)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(114, 23)
        Me.Button43.TabIndex = 59
        Me.Button43.TabStop = False
        Me.Button43.UseVisualStyleBackColor = True
        '
        'gbAIMCommands
        '
        Me.gbAIMCommands.Controls.Add(Me.Button2)
        Me.gbAIMCommands.Controls.Add(Me.btnAimTotalizerList)
        Me.gbAIMCommands.Controls.Add(Me.btnAimSum)
        Me.gbAIMCommands.Controls.Add(Me.btnAimTotalizer)
        Me.gbAIMCommands.Controls.Add(Me.Button4)
        Me.gbAIMCommands.Controls.Add(Me.btnAimNodeMap)
        Me.gbAIMCommands.Controls.Add(Me.btnAimVarOut)
        Me.gbAIMCommands.Controls.Add(Me.btnAimAccunetId)
        Me.gbAIMCommands.Controls.Add(Me.Button6)
        Me.gbAIMCommands.Controls.Add(Me.Button7)
        Me.gbAIMCommands.Controls.Add(Me.Button8)
        Me.gbAIMCommands.Controls.Add(Me.Button9)
        Me.gbAIMCommands.Controls.Add(Me.Button10)
        Me.gbAIMCommands.Controls.Add(Me.Button11)
        Me.gbAIMCommands.Controls.Add(Me.btnAimProbe)
        Me.gbAIMCommands.Controls.Add(Me.Button13)
        Me.gbAIMCommands.Controls.Add(Me.btnAimName)
        Me.gbAIMCommands.Controls.Add(Me.Button15)
        Me.gbAIMCommands.Controls.Add(Me.Button16)
        Me.gbAIMCommands.Controls.Add(Me.Button17)
        Me.gbAIMCommands.Controls.Add(Me.Button18)
        Me.gbAIMCommands.Controls.Add(Me.Button19)
        Me.gbAIMCommands.Controls.Add(Me.Button20)
        Me.gbAIMCommands.Controls.Add(Me.btnAimCpuType)
        Me.gbAIMCommands.Controls.Add(Me.Button22)
        Me.gbAIMCommands.Controls.Add(Me.Button24)
        Me.gbAIMCommands.Controls.Add(Me.btnAimFlshCnt)
        Me.gbAIMCommands.Controls.Add(Me.btnAimFlDirty)
        Me.gbAIMCommands.Controls.Add(Me.btnAimRequestAll)
        Me.gbAIMCommands.Controls.Add(Me.Button29)
        Me.gbAIMCommands.Controls.Add(Me.btnAimCpuId)
        Me.gbAIMCommands.Controls.Add(Me.btnAimHostEsn)
        Me.gbAIMCommands.Controls.Add(Me.btnAimVersion)
        Me.gbAIMCommands.Controls.Add(Me.btnAimEsn)
        Me.gbAIMCommands.Controls.Add(Me.Button34)
        Me.gbAIMCommands.Controls.Add(Me.Button35)
        Me.gbAIMCommands.Controls.Add(Me.Button36)
        Me.gbAIMCommands.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAIMCommands.Location = New System.Drawing.Point(5, 5)
        Me.gbAIMCommands.Name = "gbAIMCommands"
        Me.gbAIMCommands.Size = New System.Drawing.Size(611, 270)
        Me.gbAIMCommands.TabIndex = 66
        Me.gbAIMCommands.TabStop = False
        Me.gbAIMCommands.Text = "AIM Commands"
        '
        'Button2
        '
        Me.Button2.ContextMenuStrip = Me.cmsCommandButtons
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Green
        Me.Button2.Location = New System.Drawing.Point(125, 193)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(114, 23)
        Me.Button2.TabIndex = 66
        Me.Button2.TabStop = False
        Me.Button2.UseVisualStyleBackColor = True
        '
        'btnAimTotalizerList
        '
        Me.btnAimTotalizerList.BackColor = System.Drawing.Color.OldLace
        Me.btnAimTotalizerList.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAimTotalizerList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimTotalizerList.ForeColor = System.Drawing.Color.Green
        Me.btnAimTotalizerList.Location = New System.Drawing.Point(485, 193)
        Me.btnAimTotalizerList.Name = "btnAimTotalizerList"
        Me.btnAimTotalizerList.Size = New System.Drawing.Size(114, 23)
        Me.btnAimTotalizerList.TabIndex = 65
        Me.btnAimTotalizerList.TabStop = False
        Me.btnAimTotalizerList.Text = "AimTotalizer=List"
        Me.btnAimTotalizerList.UseVisualStyleBackColor = False
        '
        'btnAimSum
        '
        Me.btnAimSum.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAimSum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimSum.ForeColor = System.Drawing.Color.Green
        Me.btnAimSum.Location = New System.Drawing.Point(125, 77)
        Me.btnAimSum.Name = "btnAimSum"
        Me.btnAimSum.Size = New System.Drawing.Size(114, 23)
        Me.btnAimSum.TabIndex = 33
        Me.btnAimSum.TabStop = False
        Me.btnAimSum.Text = "AimSum"
        Me.btnAimSum.UseVisualStyleBackColor = True
        '
        'btnAimTotalizer
        '
        Me.btnAimTotalizer.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAimTotalizer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimTotalizer.ForeColor = System.Drawing.Color.Maroon
        Me.btnAimTotalizer.Location = New System.Drawing.Point(125, 106)
        Me.btnAimTotalizer.Name = "btnAimTotalizer"
        Me.btnAimTotalizer.Size = New System.Drawing.Size(114, 23)
        Me.btnAimTotalizer.TabIndex = 28
        Me.btnAimTotalizer.TabStop = False
        Me.btnAimTotalizer.Text = "AimTotalizer"
        Me.btnAimTotalizer.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.ContextMenuStrip = Me.cmsCommandButtons
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Green
        Me.Button4.Location = New System.Drawing.Point(245, 77)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(114, 23)
        Me.Button4.TabIndex = 29
        Me.Button4.TabStop = False
        Me.Button4.UseVisualStyleBackColor = True
        '
        'btnAimNodeMap
        '
        Me.btnAimNodeMap.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAimNodeMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimNodeMap.ForeColor = System.Drawing.Color.Green
        Me.btnAimNodeMap.Location = New System.Drawing.Point(125, 48)
        Me.btnAimNodeMap.Name = "btnAimNodeMap"
        Me.btnAimNodeMap.Size = New System.Drawing.Size(114, 23)
        Me.btnAimNodeMap.TabIndex = 27
        Me.btnAimNodeMap.TabStop = False
        Me.btnAimNodeMap.Text = "AimNodeMap"
        Me.btnAimNodeMap.UseVisualStyleBackColor = True
        '
        'btnAimVarOut
        '
        Me.btnAimVarOut.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAimVarOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimVarOut.ForeColor = System.Drawing.Color.Green
        Me.btnAimVarOut.Location = New System.Drawing.Point(125, 135)
        Me.btnAimVarOut.Name = "btnAimVarOut"
        Me.btnAimVarOut.Size = New System.Drawing.Size(114, 23)
        Me.btnAimVarOut.TabIndex = 14
        Me.btnAimVarOut.TabStop = False
        Me.btnAimVarOut.Text = "AimVarOut"
        Me.btnAimVarOut.UseVisualStyleBackColor = True
        '
        'btnAimAccunetId
        '
        Me.btnAimAccunetId.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAimAccunetId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimAccunetId.ForeColor = System.Drawing.Color.Green
        Me.btnAimAccunetId.Location = New System.Drawing.Point(6, 19)
        Me.btnAimAccunetId.Name = "btnAimAccunetId"
        Me.btnAimAccunetId.Size = New System.Drawing.Size(114, 23)
        Me.btnAimAccunetId.TabIndex = 56
        Me.btnAimAccunetId.TabStop = False
        Me.btnAimAccunetId.Text = "AimAccunetId"
        Me.btnAimAccunetId.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.ContextMenuStrip = Me.cmsCommandButtons
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Green
        Me.Button6.Location = New System.Drawing.Point(245, 193)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(114, 23)
        Me.Button6.TabIndex = 30
        Me.Button6.TabStop = False
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.ContextMenuStrip = Me.cmsCommandButtons
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Green
        Me.Button7.Location = New System.Drawing.Point(365, 193)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(114, 23)
        Me.Button7.TabIndex = 26
        Me.Button7.TabStop = False
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.ContextMenuStrip = Me.cmsCommandButtons
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Green
        Me.Button8.Location = New System.Drawing.Point(485, 19)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(114, 23)
        Me.Button8.TabIndex = 25
        Me.Button8.TabStop = False
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.ContextMenuStrip = Me.cmsCommandButtons
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Green
        Me.Button9.Location = New System.Drawing.Point(365, 19)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(114, 23)
        Me.Button9.TabIndex = 32
        Me.Button9.TabStop = False
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.ContextMenuStrip = Me.cmsCommandButtons
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.Green
        Me.Button10.Location = New System.Drawing.Point(485, 106)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(114, 23)
        Me.Button10.TabIndex = 24
        Me.Button10.TabStop = False
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.ContextMenuStrip = Me.cmsCommandButtons
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.Green
        Me.Button11.Location = New System.Drawing.Point(365, 135)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(114, 23)
        Me.Button11.TabIndex = 54
        Me.Button11.TabStop = False
        Me.Button11.UseVisualStyleBackColor = True
        '
        'btnAimProbe
        '
        Me.btnAimProbe.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAimProbe.Enabled = False
        Me.btnAimProbe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimProbe.ForeColor = System.Drawing.Color.Green
        Me.btnAimProbe.Location = New System.Drawing.Point(125, 241)
        Me.btnAimProbe.Name = "btnAimProbe"
        Me.btnAimProbe.Size = New System.Drawing.Size(114, 23)
        Me.btnAimProbe.TabIndex = 22
        Me.btnAimProbe.TabStop = False
        Me.btnAimProbe.Text = "AimProbe"
        Me.btnAimProbe.UseVisualStyleBackColor = True
        Me.btnAimProbe.Visible = False
        '
        'Button13
        '
        Me.Button13.ContextMenuStrip = Me.cmsCommandButtons
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.Green
        Me.Button13.Location = New System.Drawing.Point(365, 106)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(114, 23)
        Me.Button13.TabIndex = 53
        Me.Button13.TabStop = False
        Me.Button13.UseVisualStyleBackColor = True
        '
        'btnAimName
        '
        Me.btnAimName.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAimName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimName.ForeColor = System.Drawing.Color.Green
        Me.btnAimName.Location = New System.Drawing.Point(125, 19)
        Me.btnAimName.Name = "btnAimName"
        Me.btnAimName.Size = New System.Drawing.Size(114, 23)
        Me.btnAimName.TabIndex = 21
        Me.btnAimName.TabStop = False
        Me.btnAimName.Text = "AimName"
        Me.btnAimName.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.ContextMenuStrip = Me.cmsCommandButtons
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.Green
        Me.Button15.Location = New System.Drawing.Point(365, 77)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(114, 23)
        Me.Button15.TabIndex = 55
        Me.Button15.TabStop = False
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.ContextMenuStrip = Me.cmsCommandButtons
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button16.Location = New System.Drawing.Point(245, 164)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(114, 23)
        Me.Button16.TabIndex = 19
        Me.Button16.TabStop = False
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.ContextMenuStrip = Me.cmsCommandButtons
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.Green
        Me.Button17.Location = New System.Drawing.Point(245, 48)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(114, 23)
        Me.Button17.TabIndex = 53
        Me.Button17.TabStop = False
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.ContextMenuStrip = Me.cmsCommandButtons
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.Blue
        Me.Button18.Location = New System.Drawing.Point(245, 135)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(114, 23)
        Me.Button18.TabIndex = 18
        Me.Button18.TabStop = False
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.ContextMenuStrip = Me.cmsCommandButtons
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.Green
        Me.Button19.Location = New System.Drawing.Point(365, 164)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(114, 23)
        Me.Button19.TabIndex = 53
        Me.Button19.TabStop = False
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.ContextMenuStrip = Me.cmsCommandButtons
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.Blue
        Me.Button20.Location = New System.Drawing.Point(485, 135)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(114, 23)
        Me.Button20.TabIndex = 17
        Me.Button20.TabStop = False
        Me.Button20.UseVisualStyleBackColor = True
        '
        'btnAimCpuType
        '
        Me.btnAimCpuType.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAimCpuType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimCpuType.ForeColor = System.Drawing.Color.Green
        Me.btnAimCpuType.Location = New System.Drawing.Point(6, 77)
        Me.btnAimCpuType.Name = "btnAimCpuType"
        Me.btnAimCpuType.Size = New System.Drawing.Size(114, 23)
        Me.btnAimCpuType.TabIndex = 55
        Me.btnAimCpuType.TabStop = False
        Me.btnAimCpuType.Text = "AimCpuType"
        Me.btnAimCpuType.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.ContextMenuStrip = Me.cmsCommandButtons
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ForeColor = System.Drawing.Color.Green
        Me.Button22.Location = New System.Drawing.Point(245, 106)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(114, 23)
        Me.Button22.TabIndex = 16
        Me.Button22.TabStop = False
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.ContextMenuStrip = Me.cmsCommandButtons
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ForeColor = System.Drawing.Color.Green
        Me.Button24.Location = New System.Drawing.Point(365, 48)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(114, 23)
        Me.Button24.TabIndex = 41
        Me.Button24.TabStop = False
        Me.Button24.UseVisualStyleBackColor = True
        '
        'btnAimFlshCnt
        '
        Me.btnAimFlshCnt.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAimFlshCnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimFlshCnt.ForeColor = System.Drawing.Color.Green
        Me.btnAimFlshCnt.Location = New System.Drawing.Point(6, 164)
        Me.btnAimFlshCnt.Name = "btnAimFlshCnt"
        Me.btnAimFlshCnt.Size = New System.Drawing.Size(114, 23)
        Me.btnAimFlshCnt.TabIndex = 54
        Me.btnAimFlshCnt.TabStop = False
        Me.btnAimFlshCnt.Text = "AimFlshCnt"
        Me.btnAimFlshCnt.UseVisualStyleBackColor = True
        '
        'btnAimFlDirty
        '
        Me.btnAimFlDirty.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAimFlDirty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimFlDirty.ForeColor = System.Drawing.Color.Green
        Me.btnAimFlDirty.Location = New System.Drawing.Point(6, 135)
        Me.btnAimFlDirty.Name = "btnAimFlDirty"
        Me.btnAimFlDirty.Size = New System.Drawing.Size(114, 23)
        Me.btnAimFlDirty.TabIndex = 15
        Me.btnAimFlDirty.TabStop = False
        Me.btnAimFlDirty.Text = "AimFlDirty"
        Me.btnAimFlDirty.UseVisualStyleBackColor = True
        '
        'btnAimRequestAll
        '
        Me.btnAimRequestAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnAimRequestAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimRequestAll.ForeColor = System.Drawing.Color.Black
        Me.btnAimRequestAll.Location = New System.Drawing.Point(485, 222)
        Me.btnAimRequestAll.Name = "btnAimRequestAll"
        Me.btnAimRequestAll.Size = New System.Drawing.Size(114, 22)
        Me.btnAimRequestAll.TabIndex = 53
        Me.btnAimRequestAll.Text = "Request All"
        Me.ToolTip1.SetToolTip(Me.btnAimRequestAll, "Request All Commands")
        Me.btnAimRequestAll.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.ContextMenuStrip = Me.cmsCommandButtons
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.Green
        Me.Button29.Location = New System.Drawing.Point(245, 19)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(114, 23)
        Me.Button29.TabIndex = 43
        Me.Button29.TabStop = False
        Me.Button29.UseVisualStyleBackColor = True
        '
        'btnAimCpuId
        '
        Me.btnAimCpuId.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAimCpuId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimCpuId.ForeColor = System.Drawing.Color.Green
        Me.btnAimCpuId.Location = New System.Drawing.Point(6, 48)
        Me.btnAimCpuId.Name = "btnAimCpuId"
        Me.btnAimCpuId.Size = New System.Drawing.Size(114, 23)
        Me.btnAimCpuId.TabIndex = 13
        Me.btnAimCpuId.TabStop = False
        Me.btnAimCpuId.Text = "AimCpuId"
        Me.btnAimCpuId.UseVisualStyleBackColor = True
        '
        'btnAimHostEsn
        '
        Me.btnAimHostEsn.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAimHostEsn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimHostEsn.ForeColor = System.Drawing.Color.Green
        Me.btnAimHostEsn.Location = New System.Drawing.Point(6, 193)
        Me.btnAimHostEsn.Name = "btnAimHostEsn"
        Me.btnAimHostEsn.Size = New System.Drawing.Size(114, 23)
        Me.btnAimHostEsn.TabIndex = 49
        Me.btnAimHostEsn.TabStop = False
        Me.btnAimHostEsn.Text = "AimHostEsn"
        Me.btnAimHostEsn.UseVisualStyleBackColor = True
        '
        'btnAimVersion
        '
        Me.btnAimVersion.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAimVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimVersion.ForeColor = System.Drawing.Color.Green
        Me.btnAimVersion.Location = New System.Drawing.Point(125, 164)
        Me.btnAimVersion.Name = "btnAimVersion"
        Me.btnAimVersion.Size = New System.Drawing.Size(114, 23)
        Me.btnAimVersion.TabIndex = 12
        Me.btnAimVersion.TabStop = False
        Me.btnAimVersion.Text = "AimVersion"
        Me.btnAimVersion.UseVisualStyleBackColor = True
        '
        'btnAimEsn
        '
        Me.btnAimEsn.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAimEsn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAimEsn.ForeColor = System.Drawing.Color.Green
        Me.btnAimEsn.Location = New System.Drawing.Point(6, 106)
        Me.btnAimEsn.Name = "btnAimEsn"
        Me.btnAimEsn.Size = New System.Drawing.Size(114, 23)
        Me.btnAimEsn.TabIndex = 7
        Me.btnAimEsn.TabStop = False
        Me.btnAimEsn.Text = "AimEsn"
        Me.btnAimEsn.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.ContextMenuStrip = Me.cmsCommandButtons
        Me.Button34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.ForeColor = System.Drawing.Color.Blue
        Me.Button34.Location = New System.Drawing.Point(485, 77)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(114, 23)
        Me.Button34.TabIndex = 45
        Me.Button34.TabStop = False
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.ContextMenuStrip = Me.cmsCommandButtons
        Me.Button35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.ForeColor = System.Drawing.Color.Blue
        Me.Button35.Location = New System.Drawing.Point(485, 48)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(114, 23)
        Me.Button35.TabIndex = 8
        Me.Button35.TabStop = False
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.ContextMenuStrip = Me.cmsCommandButtons
        Me.Button36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.ForeColor = System.Drawing.Color.Green
        Me.Button36.Location = New System.Drawing.Point(485, 164)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(114, 23)
        Me.Button36.TabIndex = 9
        Me.Button36.TabStop = False
        Me.Button36.UseVisualStyleBackColor = True
        '
        'AVC6000Commands
        '
        Me.AVC6000Commands.BackColor = System.Drawing.Color.OldLace
        Me.AVC6000Commands.Controls.Add(Me.gbAVC6Commands)
        Me.AVC6000Commands.Controls.Add(Me.gbAVC6Calls)
        Me.AVC6000Commands.Location = New System.Drawing.Point(4, 22)
        Me.AVC6000Commands.Name = "AVC6000Commands"
        Me.AVC6000Commands.Padding = New System.Windows.Forms.Padding(3)
        Me.AVC6000Commands.Size = New System.Drawing.Size(779, 281)
        Me.AVC6000Commands.TabIndex = 2
        Me.AVC6000Commands.Text = "AVC6000"
        '
        'gbAVC6Commands
        '
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_sysInfo1)
        Me.gbAVC6Commands.Controls.Add(Me.Button1)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_diCfg)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_BACnetFHSetpoint)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_EnrgConsAlrm)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_bleConfig1)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_vavCfg)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_setClk)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_purgeCfg)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_sashDef)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_KpCal)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_KiCal)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_cavSetName)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_vlvId)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_aiScale)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_cfmBiasSet)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_devAlrm)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_cfmAlrm)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_actOvr)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_actLimit)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_cavSet)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_flPid)
        Me.gbAVC6Commands.Controls.Add(Me.btnACV5_macAddr)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_pidFlow)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_doSet)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_diPoll)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5aiPoll)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_avSet)
        Me.gbAVC6Commands.Controls.Add(Me.btn_AVC5actCh)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_bacDevId)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_filtc)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_bacBaud)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_flUnits)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_mfrDate)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_modelString)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_ftune)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_tagString)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_lfecOn)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_eSn)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_lfecOff)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_cpuType)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_lfecCut)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_flshCnt)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_fCut)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_flow)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_MaxCfm)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_usbStatus)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_cfmCal_1)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_flDirty)
        Me.gbAVC6Commands.Controls.Add(Me.btn_AVC5adjCfm)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_flFact)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_cfmCal_0)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_bacStatus)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_aoScale)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_fArea)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_AoCfg)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_cpuPass)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5aoPoll)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_cpuId)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_flSafeSet)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5RawHz)
        Me.gbAVC6Commands.Controls.Add(Me.btnAVC5_version)
        Me.gbAVC6Commands.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAVC6Commands.Location = New System.Drawing.Point(7, 5)
        Me.gbAVC6Commands.Name = "gbAVC6Commands"
        Me.gbAVC6Commands.Size = New System.Drawing.Size(668, 269)
        Me.gbAVC6Commands.TabIndex = 67
        Me.gbAVC6Commands.TabStop = False
        Me.gbAVC6Commands.Text = "AVC6000 Commands"
        '
        'btnAVC5_sysInfo1
        '
        Me.btnAVC5_sysInfo1.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_sysInfo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_sysInfo1.ForeColor = System.Drawing.Color.Blue
        Me.btnAVC5_sysInfo1.Location = New System.Drawing.Point(566, 42)
        Me.btnAVC5_sysInfo1.Name = "btnAVC5_sysInfo1"
        Me.btnAVC5_sysInfo1.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_sysInfo1.TabIndex = 93
        Me.btnAVC5_sysInfo1.TabStop = False
        Me.btnAVC5_sysInfo1.Text = "sysInfo1"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_sysInfo1, "Print status of system - is BAnet board attached, are we on USB Power," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is Accunet Board attached, i" & _
        "s AC Power attached?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnAVC5_sysInfo1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(566, 231)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(86, 22)
        Me.Button1.TabIndex = 92
        Me.Button1.Text = "Request All"
        Me.ToolTip1.SetToolTip(Me.Button1, "Request All Commands")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btnAVC5_diCfg
        '
        Me.btnAVC5_diCfg.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_diCfg.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_diCfg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_diCfg.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_diCfg.Location = New System.Drawing.Point(198, 206)
        Me.btnAVC5_diCfg.Name = "btnAVC5_diCfg"
        Me.btnAVC5_diCfg.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_diCfg.TabIndex = 91
        Me.btnAVC5_diCfg.TabStop = False
        Me.btnAVC5_diCfg.Text = "diCfg"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_diCfg, "Set Duct Area in prevailing engineering units" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btnAVC5_diCfg.UseVisualStyleBackColor = False
        '
        'btnAVC5_BACnetFHSetpoint
        '
        Me.btnAVC5_BACnetFHSetpoint.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_BACnetFHSetpoint.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_BACnetFHSetpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_BACnetFHSetpoint.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_BACnetFHSetpoint.Location = New System.Drawing.Point(106, 96)
        Me.btnAVC5_BACnetFHSetpoint.Name = "btnAVC5_BACnetFHSetpoint"
        Me.btnAVC5_BACnetFHSetpoint.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_BACnetFHSetpoint.TabIndex = 89
        Me.btnAVC5_BACnetFHSetpoint.TabStop = False
        Me.btnAVC5_BACnetFHSetpoint.Text = "BacFhStpt"
        Me.btnAVC5_BACnetFHSetpoint.UseVisualStyleBackColor = False
        '
        'btnAVC5_EnrgConsAlrm
        '
        Me.btnAVC5_EnrgConsAlrm.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_EnrgConsAlrm.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_EnrgConsAlrm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_EnrgConsAlrm.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_EnrgConsAlrm.Location = New System.Drawing.Point(291, 42)
        Me.btnAVC5_EnrgConsAlrm.Name = "btnAVC5_EnrgConsAlrm"
        Me.btnAVC5_EnrgConsAlrm.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_EnrgConsAlrm.TabIndex = 88
        Me.btnAVC5_EnrgConsAlrm.TabStop = False
        Me.btnAVC5_EnrgConsAlrm.Text = "EnrgConsAlrm"
        Me.btnAVC5_EnrgConsAlrm.UseVisualStyleBackColor = False
        '
        'btnAVC5_bleConfig1
        '
        Me.btnAVC5_bleConfig1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_bleConfig1.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_bleConfig1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_bleConfig1.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_bleConfig1.Location = New System.Drawing.Point(107, 150)
        Me.btnAVC5_bleConfig1.Name = "btnAVC5_bleConfig1"
        Me.btnAVC5_bleConfig1.Size = New System.Drawing.Size(86, 23)
        Me.btnAVC5_bleConfig1.TabIndex = 71
        Me.btnAVC5_bleConfig1.TabStop = False
        Me.btnAVC5_bleConfig1.Text = "bleConfig1"
        Me.ToolTip1.SetToolTip(Me.btnAVC5_bleConfig1, "Returns the configuration data for the Bluetooth module")
        Me.btnAVC5_bleConfig1.UseVisualStyleBackColor = False
        '
        'btnAVC5_vavCfg
        '
        Me.btnAVC5_vavCfg.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAVC5_vavCfg.ContextMenuStrip = Me.cmsCommandButtons
        Me.btnAVC5_vavCfg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAVC5_vavCfg.ForeColor = System.Drawing.Color.Green
        Me.btnAVC5_vavCfg.Location = New System.Drawing.Point(566, 123)
    End Sub

End Class
