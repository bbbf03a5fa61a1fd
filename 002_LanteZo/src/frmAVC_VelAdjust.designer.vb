<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAVC_VelAdjust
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

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAVC_VelAdjust))
        Me.cmdUpdateController = New System.Windows.Forms.Button()
        Me.cmdUpdateScreen = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtVelocityAdjust = New System.Windows.Forms.TextBox()
        Me.txtMeasuredFv = New System.Windows.Forms.TextBox()
        Me.txtDisplayedFv = New System.Windows.Forms.TextBox()
        Me.rbRealTtime = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rbUserInput = New System.Windows.Forms.RadioButton()
        Me.rbSample = New System.Windows.Forms.RadioButton()
        Me.txtVelocityAdjustPercent = New System.Windows.Forms.TextBox()
        Me.pnlOffsetValues = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblAiPoll2Scaled = New System.Windows.Forms.Label()
        Me.lblAiPoll1Scaled = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblAiPoll4Scaled = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblAiPoll3Scaled = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblPidFlowOutput = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblAiPoll5Scaled = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblRawHz4 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lbldiPollFiltered = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblDoSet = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblRawHz2 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblRawHz3 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lblRawHz1 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lblPidFlowSetpoint = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblPidFlowCfm = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblFlow = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblDevAlrmStatus = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblAoPoll1 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblAoPoll2 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblPidFlowFv = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lblPidFlowFv2 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lblPidFlowSashOpenPercent = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.lblHoodTotalOpenArea = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.lblCfmAlrmStatus = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.lblAoPoll3 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.chkPollForMeasuredData = New System.Windows.Forms.CheckBox()
        Me.tmrPollForMeasuredData = New System.Windows.Forms.Timer(Me.components)
        Me.StartFaceVelocityAdjustmentProcedure = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.pbFaceVelocityAjdustRunning = New System.Windows.Forms.ProgressBar()
        Me.cmdResetOffsetToZero = New System.Windows.Forms.Button()
        Me.pnlTraverseInput = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lblStep5b = New System.Windows.Forms.Label()
        Me.lblStep5a = New System.Windows.Forms.Label()
        Me.lblExistingOffset = New System.Windows.Forms.Label()
        Me.ExsistingCalibrationOffset = New System.Windows.Forms.Label()
        Me.lblSashOpenAreaToLow = New System.Windows.Forms.Label()
        Me.lblStep1a = New System.Windows.Forms.Label()
        Me.lblStep1c = New System.Windows.Forms.Label()
        Me.lblStep2a = New System.Windows.Forms.Label()
        Me.lblStep3a = New System.Windows.Forms.Label()
        Me.lblStep4a = New System.Windows.Forms.Label()
        Me.lbl4b = New System.Windows.Forms.Label()
        Me.cmdEnd = New System.Windows.Forms.Button()
        Me.gbCalParmRpt = New System.Windows.Forms.GroupBox()
        Me.cmdSaveToDisk = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblActiveVel = New System.Windows.Forms.Label()
        Me.lblActiveVelStpt = New System.Windows.Forms.Label()
        Me.lblStep2b = New System.Windows.Forms.Label()
        Me.lblActiveSashPos = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblActiveVel1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout
        Me.pnlOffsetValues.SuspendLayout
        Me.pnlTraverseInput.SuspendLayout
        Me.gbCalParmRpt.SuspendLayout
        Me.SuspendLayout
        '
        'cmdUpdateController
        '
        Me.cmdUpdateController.BackColor = System.Drawing.Color.Gold
        Me.cmdUpdateController.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cmdUpdateController.Location = New System.Drawing.Point(520, 44)
        Me.cmdUpdateController.Name = "cmdUpdateController"
        Me.cmdUpdateController.Size = New System.Drawing.Size(177, 28)
        Me.cmdUpdateController.TabIndex = 84
        Me.cmdUpdateController.TabStop = false
        Me.cmdUpdateController.Text = "Update Controller"
        Me.cmdUpdateController.UseVisualStyleBackColor = false
        Me.cmdUpdateController.Visible = false
        '
        'cmdUpdateScreen
        '
        Me.cmdUpdateScreen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateScreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cmdUpdateScreen.Location = New System.Drawing.Point(696, 611)
        Me.cmdUpdateScreen.Name = "cmdUpdateScreen"
        Me.cmdUpdateScreen.Size = New System.Drawing.Size(176, 28)
        Me.cmdUpdateScreen.TabIndex = 85
        Me.cmdUpdateScreen.TabStop = false
        Me.cmdUpdateScreen.Text = "Cancel Calibration"
        Me.cmdUpdateScreen.UseVisualStyleBackColor = true
        '
        'Label22
        '
        Me.Label22.AutoSize = true
        Me.Label22.Enabled = false
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label22.Location = New System.Drawing.Point(20, 11)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(154, 20)
        Me.Label22.TabIndex = 88
        Me.Label22.Text = "Correction Factor:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtVelocityAdjust
        '
        Me.txtVelocityAdjust.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtVelocityAdjust.Location = New System.Drawing.Point(176, 8)
        Me.txtVelocityAdjust.Name = "txtVelocityAdjust"
        Me.txtVelocityAdjust.Size = New System.Drawing.Size(80, 26)
        Me.txtVelocityAdjust.TabIndex = 92
        Me.txtVelocityAdjust.TabStop = false
        Me.txtVelocityAdjust.Text = "???"
        Me.txtVelocityAdjust.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMeasuredFv
        '
        Me.txtMeasuredFv.BackColor = System.Drawing.Color.White
        Me.txtMeasuredFv.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtMeasuredFv.Location = New System.Drawing.Point(432, 8)
        Me.txtMeasuredFv.Name = "txtMeasuredFv"
        Me.txtMeasuredFv.Size = New System.Drawing.Size(80, 26)
        Me.txtMeasuredFv.TabIndex = 106
        Me.txtMeasuredFv.TabStop = false
        Me.txtMeasuredFv.Text = "???"
        Me.txtMeasuredFv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDisplayedFv
        '
        Me.txtDisplayedFv.BackColor = System.Drawing.Color.Silver
        Me.txtDisplayedFv.Enabled = false
        Me.txtDisplayedFv.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtDisplayedFv.Location = New System.Drawing.Point(516, 136)
        Me.txtDisplayedFv.Name = "txtDisplayedFv"
        Me.txtDisplayedFv.ReadOnly = true
        Me.txtDisplayedFv.Size = New System.Drawing.Size(80, 26)
        Me.txtDisplayedFv.TabIndex = 107
        Me.txtDisplayedFv.TabStop = false
        Me.txtDisplayedFv.Text = "???"
        Me.txtDisplayedFv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtDisplayedFv.Visible = false
        '
        'rbRealTtime
        '
        Me.rbRealTtime.AutoSize = true
        Me.rbRealTtime.Location = New System.Drawing.Point(4, 4)
        Me.rbRealTtime.Name = "rbRealTtime"
        Me.rbRealTtime.Size = New System.Drawing.Size(73, 17)
        Me.rbRealTtime.TabIndex = 108
        Me.rbRealTtime.TabStop = true
        Me.rbRealTtime.Text = "Real Time"
        Me.rbRealTtime.UseVisualStyleBackColor = true
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.rbUserInput)
        Me.Panel1.Controls.Add(Me.rbSample)
        Me.Panel1.Controls.Add(Me.rbRealTtime)
        Me.Panel1.Enabled = false
        Me.Panel1.Location = New System.Drawing.Point(1076, 68)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(244, 26)
        Me.Panel1.TabIndex = 109
        Me.Panel1.Visible = false
        '
        'rbUserInput
        '
        Me.rbUserInput.AutoSize = true
        Me.rbUserInput.Location = New System.Drawing.Point(168, 4)
        Me.rbUserInput.Name = "rbUserInput"
        Me.rbUserInput.Size = New System.Drawing.Size(74, 17)
        Me.rbUserInput.TabIndex = 111
        Me.rbUserInput.TabStop = true
        Me.rbUserInput.Text = "User Input"
        Me.rbUserInput.UseVisualStyleBackColor = true
        '
        'rbSample
        '
        Me.rbSample.AutoSize = true
        Me.rbSample.Location = New System.Drawing.Point(80, 4)
        Me.rbSample.Name = "rbSample"
        Me.rbSample.Size = New System.Drawing.Size(87, 17)
        Me.rbSample.TabIndex = 110
        Me.rbSample.TabStop = true
        Me.rbSample.Text = "10pt. Sample"
        Me.rbSample.UseVisualStyleBackColor = true
        '
        'txtVelocityAdjustPercent
        '
        Me.txtVelocityAdjustPercent.Enabled = false
        Me.txtVelocityAdjustPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtVelocityAdjustPercent.Location = New System.Drawing.Point(432, 45)
        Me.txtVelocityAdjustPercent.Name = "txtVelocityAdjustPercent"
        Me.txtVelocityAdjustPercent.ReadOnly = true
        Me.txtVelocityAdjustPercent.Size = New System.Drawing.Size(80, 26)
        Me.txtVelocityAdjustPercent.TabIndex = 110
        Me.txtVelocityAdjustPercent.TabStop = false
        Me.txtVelocityAdjustPercent.Text = "OVR"
        Me.txtVelocityAdjustPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pnlOffsetValues
        '
        Me.pnlOffsetValues.Controls.Add(Me.txtVelocityAdjust)
        Me.pnlOffsetValues.Controls.Add(Me.Label22)
        Me.pnlOffsetValues.Location = New System.Drawing.Point(1068, 28)
        Me.pnlOffsetValues.Name = "pnlOffsetValues"
        Me.pnlOffsetValues.Size = New System.Drawing.Size(260, 40)
        Me.pnlOffsetValues.TabIndex = 112
        '
        'Label8
        '
        Me.Label8.AutoSize = true
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label8.Location = New System.Drawing.Point(980, 92)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(333, 17)
        Me.Label8.TabIndex = 117
        Me.Label8.Text = "analog input 2 (vert sash) input scaled value"
        Me.Label8.Visible = false
        '
        'lblAiPoll2Scaled
        '
        Me.lblAiPoll2Scaled.BackColor = System.Drawing.Color.LightGray
        Me.lblAiPoll2Scaled.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAiPoll2Scaled.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAiPoll2Scaled.Location = New System.Drawing.Point(916, 92)
        Me.lblAiPoll2Scaled.Name = "lblAiPoll2Scaled"
        Me.lblAiPoll2Scaled.Size = New System.Drawing.Size(60, 17)
        Me.lblAiPoll2Scaled.TabIndex = 118
        Me.lblAiPoll2Scaled.Text = "lblAiPoll2Scaled"
        Me.lblAiPoll2Scaled.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblAiPoll2Scaled.Visible = false
        '
        'lblAiPoll1Scaled
        '
        Me.lblAiPoll1Scaled.BackColor = System.Drawing.Color.LightGray
        Me.lblAiPoll1Scaled.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAiPoll1Scaled.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAiPoll1Scaled.Location = New System.Drawing.Point(916, 188)
        Me.lblAiPoll1Scaled.Name = "lblAiPoll1Scaled"
        Me.lblAiPoll1Scaled.Size = New System.Drawing.Size(60, 17)
        Me.lblAiPoll1Scaled.TabIndex = 120
        Me.lblAiPoll1Scaled.Text = "lblAiPoll1Scaled"
        Me.lblAiPoll1Scaled.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblAiPoll1Scaled.Visible = false
        '
        'Label10
        '
        Me.Label10.AutoSize = true
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label10.Location = New System.Drawing.Point(980, 188)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(183, 17)
        Me.Label10.TabIndex = 119
        Me.Label10.Text = "CV airflow setpoint (AI1)"
        Me.Label10.Visible = false
        '
        'lblAiPoll4Scaled
        '
        Me.lblAiPoll4Scaled.BackColor = System.Drawing.Color.Silver
        Me.lblAiPoll4Scaled.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAiPoll4Scaled.Enabled = false
        Me.lblAiPoll4Scaled.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAiPoll4Scaled.Location = New System.Drawing.Point(232, 232)
        Me.lblAiPoll4Scaled.Name = "lblAiPoll4Scaled"
        Me.lblAiPoll4Scaled.Size = New System.Drawing.Size(80, 22)
        Me.lblAiPoll4Scaled.TabIndex = 124
        Me.lblAiPoll4Scaled.Text = "???"
        Me.lblAiPoll4Scaled.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.AutoSize = true
        Me.Label12.Enabled = false
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label12.Location = New System.Drawing.Point(56, 233)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(170, 20)
        Me.Label12.TabIndex = 123
        Me.Label12.Text = "Valve Position Open"
        '
        'lblAiPoll3Scaled
        '
        Me.lblAiPoll3Scaled.BackColor = System.Drawing.Color.LightGray
        Me.lblAiPoll3Scaled.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAiPoll3Scaled.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAiPoll3Scaled.Location = New System.Drawing.Point(916, 116)
        Me.lblAiPoll3Scaled.Name = "lblAiPoll3Scaled"
        Me.lblAiPoll3Scaled.Size = New System.Drawing.Size(60, 17)
        Me.lblAiPoll3Scaled.TabIndex = 122
        Me.lblAiPoll3Scaled.Text = "lblAiPoll3Scaled"
        Me.lblAiPoll3Scaled.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblAiPoll3Scaled.Visible = false
        '
        'Label14
        '
        Me.Label14.AutoSize = true
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label14.Location = New System.Drawing.Point(980, 116)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(337, 17)
        Me.Label14.TabIndex = 121
        Me.Label14.Text = "analog input 3 (horz sash) input scaled value"
        Me.Label14.Visible = false
        '
        'lblPidFlowOutput
        '
        Me.lblPidFlowOutput.BackColor = System.Drawing.Color.Silver
        Me.lblPidFlowOutput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPidFlowOutput.Enabled = false
        Me.lblPidFlowOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblPidFlowOutput.Location = New System.Drawing.Point(232, 203)
        Me.lblPidFlowOutput.Name = "lblPidFlowOutput"
        Me.lblPidFlowOutput.Size = New System.Drawing.Size(80, 22)
        Me.lblPidFlowOutput.TabIndex = 128
        Me.lblPidFlowOutput.Text = "???"
        Me.lblPidFlowOutput.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.AutoSize = true
        Me.Label16.Enabled = false
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label16.Location = New System.Drawing.Point(80, 204)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(147, 20)
        Me.Label16.TabIndex = 127
        Me.Label16.Text = "Controller Output"
        '
        'lblAiPoll5Scaled
        '
        Me.lblAiPoll5Scaled.BackColor = System.Drawing.Color.LightGray
        Me.lblAiPoll5Scaled.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAiPoll5Scaled.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAiPoll5Scaled.Location = New System.Drawing.Point(916, 164)
        Me.lblAiPoll5Scaled.Name = "lblAiPoll5Scaled"
        Me.lblAiPoll5Scaled.Size = New System.Drawing.Size(60, 17)
        Me.lblAiPoll5Scaled.TabIndex = 126
        Me.lblAiPoll5Scaled.Text = "lblAiPoll5Scaled"
        Me.lblAiPoll5Scaled.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblAiPoll5Scaled.Visible = false
        '
        'Label18
        '
        Me.Label18.AutoSize = true
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label18.Location = New System.Drawing.Point(980, 164)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(249, 17)
        Me.Label18.TabIndex = 125
        Me.Label18.Text = "analog input 5 input scaled value"
        Me.Label18.Visible = false
        '
        'lblRawHz4
        '
        Me.lblRawHz4.BackColor = System.Drawing.Color.LightGray
        Me.lblRawHz4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRawHz4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblRawHz4.Location = New System.Drawing.Point(916, 456)
        Me.lblRawHz4.Name = "lblRawHz4"
        Me.lblRawHz4.Size = New System.Drawing.Size(60, 17)
        Me.lblRawHz4.TabIndex = 130
        Me.lblRawHz4.Text = "lblRawHz4"
        Me.lblRawHz4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblRawHz4.Visible = false
        '
        'Label11
        '
        Me.Label11.AutoSize = true
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label11.Location = New System.Drawing.Point(980, 456)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(225, 17)
        Me.Label11.TabIndex = 129
        Me.Label11.Text = "mic 4 frequency measurement"
        Me.Label11.Visible = false
        '
        'lbldiPollFiltered
        '
        Me.lbldiPollFiltered.BackColor = System.Drawing.Color.LightGray
        Me.lbldiPollFiltered.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbldiPollFiltered.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbldiPollFiltered.Location = New System.Drawing.Point(916, 236)
        Me.lbldiPollFiltered.Name = "lbldiPollFiltered"
        Me.lbldiPollFiltered.Size = New System.Drawing.Size(60, 17)
        Me.lbldiPollFiltered.TabIndex = 134
        Me.lbldiPollFiltered.Text = "lbldiPollFiltered"
        Me.lbldiPollFiltered.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbldiPollFiltered.Visible = false
        '
        'Label17
        '
        Me.Label17.AutoSize = true
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label17.Location = New System.Drawing.Point(980, 236)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(142, 17)
        Me.Label17.TabIndex = 133
        Me.Label17.Text = "digital input status"
        Me.Label17.Visible = false
        '
        'lblDoSet
        '
        Me.lblDoSet.BackColor = System.Drawing.Color.LightGray
        Me.lblDoSet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDoSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblDoSet.Location = New System.Drawing.Point(916, 260)
        Me.lblDoSet.Name = "lblDoSet"
        Me.lblDoSet.Size = New System.Drawing.Size(60, 17)
        Me.lblDoSet.TabIndex = 132
        Me.lblDoSet.Text = "lblDoSet"
        Me.lblDoSet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblDoSet.Visible = false
        '
        'Label20
        '
        Me.Label20.AutoSize = true
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label20.Location = New System.Drawing.Point(980, 260)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(129, 17)
        Me.Label20.TabIndex = 131
        Me.Label20.Text = "digital out status"
        Me.Label20.Visible = false
        '
        'lblRawHz2
        '
        Me.lblRawHz2.BackColor = System.Drawing.Color.LightGray
        Me.lblRawHz2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRawHz2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblRawHz2.Location = New System.Drawing.Point(916, 408)
        Me.lblRawHz2.Name = "lblRawHz2"
        Me.lblRawHz2.Size = New System.Drawing.Size(60, 17)
        Me.lblRawHz2.TabIndex = 138
        Me.lblRawHz2.Text = "lblRawHz2"
        Me.lblRawHz2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblRawHz2.Visible = false
        '
        'Label19
        '
        Me.Label19.AutoSize = true
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label19.Location = New System.Drawing.Point(980, 408)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(225, 17)
        Me.Label19.TabIndex = 137
        Me.Label19.Text = "mic 2 frequency measurement"
        Me.Label19.Visible = false
        '
        'lblRawHz3
        '
        Me.lblRawHz3.BackColor = System.Drawing.Color.LightGray
        Me.lblRawHz3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRawHz3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblRawHz3.Location = New System.Drawing.Point(916, 432)
        Me.lblRawHz3.Name = "lblRawHz3"
        Me.lblRawHz3.Size = New System.Drawing.Size(60, 17)
        Me.lblRawHz3.TabIndex = 136
        Me.lblRawHz3.Text = "lblRawHz3"
        Me.lblRawHz3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblRawHz3.Visible = false
        '
        'Label23
        '
        Me.Label23.AutoSize = true
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label23.Location = New System.Drawing.Point(980, 432)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(225, 17)
        Me.Label23.TabIndex = 135
        Me.Label23.Text = "mic 3 frequency measurement"
        Me.Label23.Visible = false
        '
        'lblRawHz1
        '
        Me.lblRawHz1.BackColor = System.Drawing.Color.LightGray
        Me.lblRawHz1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRawHz1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblRawHz1.Location = New System.Drawing.Point(916, 384)
        Me.lblRawHz1.Name = "lblRawHz1"
        Me.lblRawHz1.Size = New System.Drawing.Size(60, 17)
        Me.lblRawHz1.TabIndex = 140
        Me.lblRawHz1.Text = "lblRawHz1"
        Me.lblRawHz1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblRawHz1.Visible = false
        '
        'Label27
        '
        Me.Label27.AutoSize = true
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label27.Location = New System.Drawing.Point(980, 384)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(225, 17)
        Me.Label27.TabIndex = 139
        Me.Label27.Text = "mic 1 frequency measurement"
        Me.Label27.Visible = false
        '
        'lblPidFlowSetpoint
        '
        Me.lblPidFlowSetpoint.BackColor = System.Drawing.Color.Silver
        Me.lblPidFlowSetpoint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPidFlowSetpoint.Enabled = false
        Me.lblPidFlowSetpoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblPidFlowSetpoint.Location = New System.Drawing.Point(232, 140)
        Me.lblPidFlowSetpoint.Name = "lblPidFlowSetpoint"
        Me.lblPidFlowSetpoint.Size = New System.Drawing.Size(80, 24)
        Me.lblPidFlowSetpoint.TabIndex = 144
        Me.lblPidFlowSetpoint.Text = "???"
        Me.lblPidFlowSetpoint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = true
        Me.Label5.Enabled = false
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label5.Location = New System.Drawing.Point(26, 142)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(201, 20)
        Me.Label5.TabIndex = 143
        Me.Label5.Text = "Airflow Volume Setpoint"
        '
        'lblPidFlowCfm
        '
        Me.lblPidFlowCfm.BackColor = System.Drawing.Color.LightGray
        Me.lblPidFlowCfm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPidFlowCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblPidFlowCfm.Location = New System.Drawing.Point(916, 140)
        Me.lblPidFlowCfm.Name = "lblPidFlowCfm"
        Me.lblPidFlowCfm.Size = New System.Drawing.Size(60, 17)
        Me.lblPidFlowCfm.TabIndex = 146
        Me.lblPidFlowCfm.Text = "lblPidFlowCfm"
        Me.lblPidFlowCfm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblPidFlowCfm.Visible = false
        '
        'Label7
        '
        Me.Label7.AutoSize = true
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label7.Location = New System.Drawing.Point(980, 140)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(93, 17)
        Me.Label7.TabIndex = 145
        Me.Label7.Text = "cfm reading"
        Me.Label7.Visible = false
        '
        'lblFlow
        '
        Me.lblFlow.BackColor = System.Drawing.Color.Silver
        Me.lblFlow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFlow.Enabled = false
        Me.lblFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblFlow.Location = New System.Drawing.Point(232, 171)
        Me.lblFlow.Name = "lblFlow"
        Me.lblFlow.Size = New System.Drawing.Size(80, 24)
        Me.lblFlow.TabIndex = 148
        Me.lblFlow.Text = "???"
        Me.lblFlow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.AutoSize = true
        Me.Label13.Enabled = false
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label13.Location = New System.Drawing.Point(16, 173)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(212, 20)
        Me.Label13.TabIndex = 147
        Me.Label13.Text = "Airflow Volume Measured"
        '
        'lblDevAlrmStatus
        '
        Me.lblDevAlrmStatus.BackColor = System.Drawing.Color.LightGray
        Me.lblDevAlrmStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDevAlrmStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblDevAlrmStatus.Location = New System.Drawing.Point(916, 212)
        Me.lblDevAlrmStatus.Name = "lblDevAlrmStatus"
        Me.lblDevAlrmStatus.Size = New System.Drawing.Size(60, 17)
        Me.lblDevAlrmStatus.TabIndex = 166
        Me.lblDevAlrmStatus.Text = "lblDevAlrmStatus"
        Me.lblDevAlrmStatus.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblDevAlrmStatus.Visible = false
        '
        'Label6
        '
        Me.Label6.AutoSize = true
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label6.Location = New System.Drawing.Point(980, 212)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(182, 17)
        Me.Label6.TabIndex = 165
        Me.Label6.Text = "setpoint deviation alarm"
        Me.Label6.Visible = false
        '
        'lblAoPoll1
        '
        Me.lblAoPoll1.BackColor = System.Drawing.Color.LightGray
        Me.lblAoPoll1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAoPoll1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAoPoll1.Location = New System.Drawing.Point(916, 288)
        Me.lblAoPoll1.Name = "lblAoPoll1"
        Me.lblAoPoll1.Size = New System.Drawing.Size(60, 17)
        Me.lblAoPoll1.TabIndex = 164
        Me.lblAoPoll1.Text = "lblAoPoll1"
        Me.lblAoPoll1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblAoPoll1.Visible = false
        '
        'Label15
        '
        Me.Label15.AutoSize = true
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label15.Location = New System.Drawing.Point(980, 288)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(142, 17)
        Me.Label15.TabIndex = 163
        Me.Label15.Text = "ao-1 current value"
        Me.Label15.Visible = false
        '
        'lblAoPoll2
        '
        Me.lblAoPoll2.BackColor = System.Drawing.Color.LightGray
        Me.lblAoPoll2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAoPoll2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAoPoll2.Location = New System.Drawing.Point(916, 312)
        Me.lblAoPoll2.Name = "lblAoPoll2"
        Me.lblAoPoll2.Size = New System.Drawing.Size(60, 17)
        Me.lblAoPoll2.TabIndex = 162
        Me.lblAoPoll2.Text = "lblAoPoll2"
        Me.lblAoPoll2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblAoPoll2.Visible = false
        '
        'Label26
        '
        Me.Label26.AutoSize = true
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label26.Location = New System.Drawing.Point(980, 312)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(142, 17)
        Me.Label26.TabIndex = 161
        Me.Label26.Text = "ao-2 current value"
        Me.Label26.Visible = false
        '
        'lblPidFlowFv
        '
        Me.lblPidFlowFv.BackColor = System.Drawing.Color.Silver
        Me.lblPidFlowFv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPidFlowFv.Enabled = false
        Me.lblPidFlowFv.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblPidFlowFv.Location = New System.Drawing.Point(1092, 4)
        Me.lblPidFlowFv.Name = "lblPidFlowFv"
        Me.lblPidFlowFv.Size = New System.Drawing.Size(80, 20)
        Me.lblPidFlowFv.TabIndex = 160
        Me.lblPidFlowFv.Text = "- - - - -"
        Me.lblPidFlowFv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.AutoSize = true
        Me.Label29.Enabled = false
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label29.Location = New System.Drawing.Point(1016, 4)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(72, 20)
        Me.Label29.TabIndex = 159
        Me.Label29.Text = "FV Raw"
        '
        'lblPidFlowFv2
        '
        Me.lblPidFlowFv2.BackColor = System.Drawing.Color.Silver
        Me.lblPidFlowFv2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPidFlowFv2.Enabled = false
        Me.lblPidFlowFv2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblPidFlowFv2.Location = New System.Drawing.Point(232, 57)
        Me.lblPidFlowFv2.Name = "lblPidFlowFv2"
        Me.lblPidFlowFv2.Size = New System.Drawing.Size(80, 20)
        Me.lblPidFlowFv2.TabIndex = 158
        Me.lblPidFlowFv2.Text = "???"
        Me.lblPidFlowFv2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.AutoSize = true
        Me.Label31.Enabled = false
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label31.Location = New System.Drawing.Point(38, 56)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(189, 20)
        Me.Label31.TabIndex = 157
        Me.Label31.Text = "Face Velocity Reading"
        '
        'lblPidFlowSashOpenPercent
        '
        Me.lblPidFlowSashOpenPercent.BackColor = System.Drawing.Color.Silver
        Me.lblPidFlowSashOpenPercent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPidFlowSashOpenPercent.Enabled = false
        Me.lblPidFlowSashOpenPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblPidFlowSashOpenPercent.Location = New System.Drawing.Point(232, 84)
        Me.lblPidFlowSashOpenPercent.Name = "lblPidFlowSashOpenPercent"
        Me.lblPidFlowSashOpenPercent.Size = New System.Drawing.Size(80, 22)
        Me.lblPidFlowSashOpenPercent.TabIndex = 156
        Me.lblPidFlowSashOpenPercent.Text = "???"
        Me.lblPidFlowSashOpenPercent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.AutoSize = true
        Me.Label33.Enabled = false
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label33.Location = New System.Drawing.Point(108, 84)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(118, 20)
        Me.Label33.TabIndex = 155
        Me.Label33.Text = "Sash % Open"
        '
        'lblHoodTotalOpenArea
        '
        Me.lblHoodTotalOpenArea.BackColor = System.Drawing.Color.Silver
        Me.lblHoodTotalOpenArea.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHoodTotalOpenArea.Enabled = false
        Me.lblHoodTotalOpenArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblHoodTotalOpenArea.Location = New System.Drawing.Point(232, 113)
        Me.lblHoodTotalOpenArea.Name = "lblHoodTotalOpenArea"
        Me.lblHoodTotalOpenArea.Size = New System.Drawing.Size(80, 20)
        Me.lblHoodTotalOpenArea.TabIndex = 154
        Me.lblHoodTotalOpenArea.Text = "???"
        Me.lblHoodTotalOpenArea.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.AutoSize = true
        Me.Label35.Enabled = false
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label35.Location = New System.Drawing.Point(84, 113)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(143, 20)
        Me.Label35.TabIndex = 153
        Me.Label35.Text = "Hood Open Area"
        '
        'lblCfmAlrmStatus
        '
        Me.lblCfmAlrmStatus.BackColor = System.Drawing.Color.LightGray
        Me.lblCfmAlrmStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCfmAlrmStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblCfmAlrmStatus.Location = New System.Drawing.Point(916, 360)
        Me.lblCfmAlrmStatus.Name = "lblCfmAlrmStatus"
        Me.lblCfmAlrmStatus.Size = New System.Drawing.Size(60, 17)
        Me.lblCfmAlrmStatus.TabIndex = 152
        Me.lblCfmAlrmStatus.Text = "lblCfmAlrmStatus"
        Me.lblCfmAlrmStatus.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCfmAlrmStatus.Visible = false
        '
        'Label37
        '
        Me.Label37.AutoSize = true
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label37.Location = New System.Drawing.Point(980, 360)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(127, 17)
        Me.Label37.TabIndex = 151
        Me.Label37.Text = "cfm alarm status"
        Me.Label37.Visible = false
        '
        'lblAoPoll3
        '
        Me.lblAoPoll3.BackColor = System.Drawing.Color.LightGray
        Me.lblAoPoll3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAoPoll3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAoPoll3.Location = New System.Drawing.Point(916, 336)
        Me.lblAoPoll3.Name = "lblAoPoll3"
        Me.lblAoPoll3.Size = New System.Drawing.Size(60, 17)
        Me.lblAoPoll3.TabIndex = 150
        Me.lblAoPoll3.Text = "lblAoPoll3"
        Me.lblAoPoll3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblAoPoll3.Visible = false
        '
        'Label39
        '
        Me.Label39.AutoSize = true
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label39.Location = New System.Drawing.Point(980, 336)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(142, 17)
        Me.Label39.TabIndex = 149
        Me.Label39.Text = "ao-3 current value"
        Me.Label39.Visible = false
        '
        'chkPollForMeasuredData
        '
        Me.chkPollForMeasuredData.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.chkPollForMeasuredData.AutoSize = true
        Me.chkPollForMeasuredData.Checked = true
        Me.chkPollForMeasuredData.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPollForMeasuredData.Location = New System.Drawing.Point(536, 634)
        Me.chkPollForMeasuredData.Name = "chkPollForMeasuredData"
        Me.chkPollForMeasuredData.Size = New System.Drawing.Size(128, 17)
        Me.chkPollForMeasuredData.TabIndex = 167
        Me.chkPollForMeasuredData.TabStop = false
        Me.chkPollForMeasuredData.Text = "PollForMeasuredData"
        Me.chkPollForMeasuredData.UseVisualStyleBackColor = true
        '
        'tmrPollForMeasuredData
        '
        Me.tmrPollForMeasuredData.Interval = 1000
        '
        'StartFaceVelocityAdjustmentProcedure
        '
        Me.StartFaceVelocityAdjustmentProcedure.Enabled = false
        Me.StartFaceVelocityAdjustmentProcedure.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.StartFaceVelocityAdjustmentProcedure.Location = New System.Drawing.Point(260, 136)
        Me.StartFaceVelocityAdjustmentProcedure.Name = "StartFaceVelocityAdjustmentProcedure"
        Me.StartFaceVelocityAdjustmentProcedure.Size = New System.Drawing.Size(104, 28)
        Me.StartFaceVelocityAdjustmentProcedure.TabIndex = 168
        Me.StartFaceVelocityAdjustmentProcedure.Text = "START"
        Me.StartFaceVelocityAdjustmentProcedure.UseVisualStyleBackColor = true
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(1044, 480)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = true
        Me.RichTextBox1.Size = New System.Drawing.Size(128, 64)
        Me.RichTextBox1.TabIndex = 169
        Me.RichTextBox1.TabStop = false
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'pbFaceVelocityAjdustRunning
        '
        Me.pbFaceVelocityAjdustRunning.Location = New System.Drawing.Point(368, 132)
        Me.pbFaceVelocityAjdustRunning.MarqueeAnimationSpeed = 200
        Me.pbFaceVelocityAjdustRunning.Maximum = 10
        Me.pbFaceVelocityAjdustRunning.Name = "pbFaceVelocityAjdustRunning"
        Me.pbFaceVelocityAjdustRunning.RightToLeftLayout = true
        Me.pbFaceVelocityAjdustRunning.Size = New System.Drawing.Size(80, 12)
        Me.pbFaceVelocityAjdustRunning.Step = 1
        Me.pbFaceVelocityAjdustRunning.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.pbFaceVelocityAjdustRunning.TabIndex = 171
        Me.pbFaceVelocityAjdustRunning.Visible = false
        '
        'cmdResetOffsetToZero
        '
        Me.cmdResetOffsetToZero.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cmdResetOffsetToZero.ForeColor = System.Drawing.Color.Red
        Me.cmdResetOffsetToZero.Location = New System.Drawing.Point(316, 24)
        Me.cmdResetOffsetToZero.Name = "cmdResetOffsetToZero"
        Me.cmdResetOffsetToZero.Size = New System.Drawing.Size(180, 28)
        Me.cmdResetOffsetToZero.TabIndex = 172
        Me.cmdResetOffsetToZero.TabStop = false
        Me.cmdResetOffsetToZero.Text = "Reset Existing Offset"
        Me.cmdResetOffsetToZero.UseVisualStyleBackColor = true
        '
        'pnlTraverseInput
        '
        Me.pnlTraverseInput.Controls.Add(Me.Label28)
        Me.pnlTraverseInput.Controls.Add(Me.lblStep5b)
        Me.pnlTraverseInput.Controls.Add(Me.txtMeasuredFv)
        Me.pnlTraverseInput.Controls.Add(Me.txtVelocityAdjustPercent)
        Me.pnlTraverseInput.Controls.Add(Me.lblStep5a)
        Me.pnlTraverseInput.Controls.Add(Me.cmdUpdateController)
        Me.pnlTraverseInput.Enabled = false
        Me.pnlTraverseInput.Location = New System.Drawing.Point(4, 264)
        Me.pnlTraverseInput.Name = "pnlTraverseInput"
        Me.pnlTraverseInput.Size = New System.Drawing.Size(704, 80)
        Me.pnlTraverseInput.TabIndex = 174
        '
        'Label28
        '
        Me.Label28.AutoSize = true
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label28.Location = New System.Drawing.Point(516, 12)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(43, 20)
        Me.Label28.TabIndex = 188
        Me.Label28.Text = "VEL"
        '
        'lblStep5b
        '
        Me.lblStep5b.AutoSize = true
        Me.lblStep5b.Enabled = false
        Me.lblStep5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblStep5b.Location = New System.Drawing.Point(228, 48)
        Me.lblStep5b.Name = "lblStep5b"
        Me.lblStep5b.Size = New System.Drawing.Size(195, 20)
        Me.lblStep5b.TabIndex = 187
        Me.lblStep5b.Text = "Calculated Adjustment:"
        Me.lblStep5b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStep5a
        '
        Me.lblStep5a.AutoSize = true
        Me.lblStep5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblStep5a.Location = New System.Drawing.Point(4, 12)
        Me.lblStep5a.Name = "lblStep5a"
        Me.lblStep5a.Size = New System.Drawing.Size(421, 20)
        Me.lblStep5a.TabIndex = 184
        Me.lblStep5a.Text = "5. Enter the Measured Average Face Velocity Here:"
        '
        'lblExistingOffset
        '
        Me.lblExistingOffset.BackColor = System.Drawing.Color.Silver
        Me.lblExistingOffset.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblExistingOffset.Enabled = false
        Me.lblExistingOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblExistingOffset.Location = New System.Drawing.Point(232, 29)
        Me.lblExistingOffset.Name = "lblExistingOffset"
        Me.lblExistingOffset.Size = New System.Drawing.Size(80, 22)
        Me.lblExistingOffset.TabIndex = 176
        Me.lblExistingOffset.Text = "???"
        Me.lblExistingOffset.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ExsistingCalibrationOffset
        '
        Me.ExsistingCalibrationOffset.AutoSize = true
        Me.ExsistingCalibrationOffset.Enabled = false
        Me.ExsistingCalibrationOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ExsistingCalibrationOffset.Location = New System.Drawing.Point(9, 29)
        Me.ExsistingCalibrationOffset.Name = "ExsistingCalibrationOffset"
        Me.ExsistingCalibrationOffset.Size = New System.Drawing.Size(218, 20)
        Me.ExsistingCalibrationOffset.TabIndex = 175
        Me.ExsistingCalibrationOffset.Text = "Existing Calibration Offset"
        '
        'lblSashOpenAreaToLow
        '
        Me.lblSashOpenAreaToLow.AutoSize = true
        Me.lblSashOpenAreaToLow.BackColor = System.Drawing.Color.Red
        Me.lblSashOpenAreaToLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblSashOpenAreaToLow.Location = New System.Drawing.Point(364, 26)
        Me.lblSashOpenAreaToLow.Name = "lblSashOpenAreaToLow"
        Me.lblSashOpenAreaToLow.Size = New System.Drawing.Size(250, 20)
        Me.lblSashOpenAreaToLow.TabIndex = 177
        Me.lblSashOpenAreaToLow.Text = "Open Percent Must Be > 30%."
        '
        'lblStep1a
        '
        Me.lblStep1a.AutoSize = true
        Me.lblStep1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblStep1a.Location = New System.Drawing.Point(8, 24)
        Me.lblStep1a.Name = "lblStep1a"
        Me.lblStep1a.Size = New System.Drawing.Size(278, 20)
        Me.lblStep1a.TabIndex = 178
        Me.lblStep1a.Text = "1. Open Sash to Working Height ("
        '
        'lblStep1c
        '
        Me.lblStep1c.AutoSize = true
        Me.lblStep1c.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblStep1c.Location = New System.Drawing.Point(52, 52)
        Me.lblStep1c.Name = "lblStep1c"
        Me.lblStep1c.Size = New System.Drawing.Size(676, 20)
        Me.lblStep1c.TabIndex = 180
        Me.lblStep1c.Text = "Once In Position, Do Not Move The Sash Until The Calibration Process is Complete."& _ 
    ""
        '
        'lblStep2a
        '
        Me.lblStep2a.AutoSize = true
        Me.lblStep2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblStep2a.Location = New System.Drawing.Point(8, 84)
        Me.lblStep2a.Name = "lblStep2a"
        Me.lblStep2a.Size = New System.Drawing.Size(307, 20)
        Me.lblStep2a.TabIndex = 181
        Me.lblStep2a.Text = "2. Verify the Displayed Face Velocity "
        '
        'lblStep3a
        '
        Me.lblStep3a.AutoSize = true
        Me.lblStep3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblStep3a.Location = New System.Drawing.Point(8, 140)
        Me.lblStep3a.Name = "lblStep3a"
        Me.lblStep3a.Size = New System.Drawing.Size(250, 20)
        Me.lblStep3a.TabIndex = 182
        Me.lblStep3a.Text = "3. Initiate Calibration Process:"
        '
        'lblStep4a
        '
        Me.lblStep4a.AutoSize = true
        Me.lblStep4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblStep4a.Location = New System.Drawing.Point(8, 192)
        Me.lblStep4a.Name = "lblStep4a"
        Me.lblStep4a.Size = New System.Drawing.Size(724, 20)
        Me.lblStep4a.TabIndex = 183
        Me.lblStep4a.Text = "4. Using a Certified Airflow Meter, Measure the Average Face Velocity per ANSI/AS"& _ 
    "HRAE"
        '
        'lbl4b
        '
        Me.lbl4b.AutoSize = true
        Me.lbl4b.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbl4b.Location = New System.Drawing.Point(48, 220)
        Me.lbl4b.Name = "lbl4b"
        Me.lbl4b.Size = New System.Drawing.Size(260, 20)
        Me.lbl4b.TabIndex = 185
        Me.lbl4b.Text = " Standard 110 Then Click Here:"
        '
        'cmdEnd
        '
        Me.cmdEnd.Enabled = false
        Me.cmdEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cmdEnd.Location = New System.Drawing.Point(308, 216)
        Me.cmdEnd.Name = "cmdEnd"
        Me.cmdEnd.Size = New System.Drawing.Size(208, 28)
        Me.cmdEnd.TabIndex = 186
        Me.cmdEnd.Text = "Continue To Step 5."
        Me.cmdEnd.UseVisualStyleBackColor = true
        '
        'gbCalParmRpt
        '
        Me.gbCalParmRpt.Controls.Add(Me.cmdSaveToDisk)
        Me.gbCalParmRpt.Controls.Add(Me.cmdResetOffsetToZero)
        Me.gbCalParmRpt.Controls.Add(Me.Label12)
        Me.gbCalParmRpt.Controls.Add(Me.lblAiPoll4Scaled)
        Me.gbCalParmRpt.Controls.Add(Me.Label16)
        Me.gbCalParmRpt.Controls.Add(Me.lblPidFlowOutput)
        Me.gbCalParmRpt.Controls.Add(Me.Label5)
        Me.gbCalParmRpt.Controls.Add(Me.lblPidFlowSetpoint)
        Me.gbCalParmRpt.Controls.Add(Me.Label13)
        Me.gbCalParmRpt.Controls.Add(Me.lblFlow)
        Me.gbCalParmRpt.Controls.Add(Me.Label35)
        Me.gbCalParmRpt.Controls.Add(Me.lblExistingOffset)
        Me.gbCalParmRpt.Controls.Add(Me.lblHoodTotalOpenArea)
        Me.gbCalParmRpt.Controls.Add(Me.ExsistingCalibrationOffset)
        Me.gbCalParmRpt.Controls.Add(Me.Label33)
        Me.gbCalParmRpt.Controls.Add(Me.lblPidFlowSashOpenPercent)
        Me.gbCalParmRpt.Controls.Add(Me.Label31)
        Me.gbCalParmRpt.Controls.Add(Me.lblPidFlowFv2)
        Me.gbCalParmRpt.Controls.Add(Me.Label25)
        Me.gbCalParmRpt.Controls.Add(Me.Label24)
        Me.gbCalParmRpt.Controls.Add(Me.Label21)
        Me.gbCalParmRpt.Controls.Add(Me.Label9)
        Me.gbCalParmRpt.Controls.Add(Me.Label4)
        Me.gbCalParmRpt.Controls.Add(Me.Label3)
        Me.gbCalParmRpt.Controls.Add(Me.Label2)
        Me.gbCalParmRpt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.gbCalParmRpt.Location = New System.Drawing.Point(128, 356)
        Me.gbCalParmRpt.Name = "gbCalParmRpt"
        Me.gbCalParmRpt.Size = New System.Drawing.Size(548, 268)
        Me.gbCalParmRpt.TabIndex = 187
        Me.gbCalParmRpt.TabStop = false
        Me.gbCalParmRpt.Text = "Calibration Parameter Report"
        '
        'cmdSaveToDisk
        '
        Me.cmdSaveToDisk.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cmdSaveToDisk.Location = New System.Drawing.Point(360, 236)
        Me.cmdSaveToDisk.Name = "cmdSaveToDisk"
        Me.cmdSaveToDisk.Size = New System.Drawing.Size(184, 28)
        Me.cmdSaveToDisk.TabIndex = 185
        Me.cmdSaveToDisk.Text = "Save Report To Disk"
        Me.ToolTip1.SetToolTip(Me.cmdSaveToDisk, resources.GetString("cmdSaveToDisk.ToolTip"))
        Me.cmdSaveToDisk.UseVisualStyleBackColor = true
        '
        'Label25
        '
        Me.Label25.AutoSize = true
        Me.Label25.Enabled = false
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label25.Location = New System.Drawing.Point(312, 57)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(43, 20)
        Me.Label25.TabIndex = 184
        Me.Label25.Text = "VEL"
        '
        'Label24
        '
        Me.Label24.AutoSize = true
        Me.Label24.Enabled = false
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label24.Location = New System.Drawing.Point(312, 85)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(24, 20)
        Me.Label24.TabIndex = 183
        Me.Label24.Text = "%"
        '
        'Label21
        '
        Me.Label21.AutoSize = true
        Me.Label21.Enabled = false
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label21.Location = New System.Drawing.Point(312, 112)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(58, 20)
        Me.Label21.TabIndex = 182
        Me.Label21.Text = "Sq.Ft."
        '
        'Label9
        '
        Me.Label9.AutoSize = true
        Me.Label9.Enabled = false
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label9.Location = New System.Drawing.Point(312, 232)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 20)
        Me.Label9.TabIndex = 181
        Me.Label9.Text = "%"
        '
        'Label4
        '
        Me.Label4.AutoSize = true
        Me.Label4.Enabled = false
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label4.Location = New System.Drawing.Point(312, 173)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 20)
        Me.Label4.TabIndex = 180
        Me.Label4.Text = "VOL"
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.Enabled = false
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label3.Location = New System.Drawing.Point(312, 142)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 20)
        Me.Label3.TabIndex = 179
        Me.Label3.Text = "VOL"
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Enabled = false
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label2.Location = New System.Drawing.Point(312, 204)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 20)
        Me.Label2.TabIndex = 178
        Me.Label2.Text = "%"
        '
        'lblActiveVel
        '
        Me.lblActiveVel.BackColor = System.Drawing.Color.Silver
        Me.lblActiveVel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblActiveVel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblActiveVel.Location = New System.Drawing.Point(312, 84)
        Me.lblActiveVel.Name = "lblActiveVel"
        Me.lblActiveVel.Size = New System.Drawing.Size(80, 20)
        Me.lblActiveVel.TabIndex = 188
        Me.lblActiveVel.Text = "???"
        Me.lblActiveVel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblActiveVelStpt
        '
        Me.lblActiveVelStpt.BackColor = System.Drawing.Color.Silver
        Me.lblActiveVelStpt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblActiveVelStpt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblActiveVelStpt.Location = New System.Drawing.Point(699, 85)
        Me.lblActiveVelStpt.Name = "lblActiveVelStpt"
        Me.lblActiveVelStpt.Size = New System.Drawing.Size(80, 20)
        Me.lblActiveVelStpt.TabIndex = 189
        Me.lblActiveVelStpt.Text = "???"
        Me.lblActiveVelStpt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStep2b
        '
        Me.lblStep2b.AutoSize = true
        Me.lblStep2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblStep2b.Location = New System.Drawing.Point(392, 84)
        Me.lblStep2b.Name = "lblStep2b"
        Me.lblStep2b.Size = New System.Drawing.Size(309, 20)
        Me.lblStep2b.TabIndex = 190
        Me.lblStep2b.Text = " is Stable and Controlling to Setpoint "
        '
        'lblActiveSashPos
        '
        Me.lblActiveSashPos.BackColor = System.Drawing.Color.Silver
        Me.lblActiveSashPos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblActiveSashPos.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblActiveSashPos.Location = New System.Drawing.Point(284, 26)
        Me.lblActiveSashPos.Name = "lblActiveSashPos"
        Me.lblActiveSashPos.Size = New System.Drawing.Size(56, 20)
        Me.lblActiveSashPos.TabIndex = 192
        Me.lblActiveSashPos.Text = "???"
        Me.lblActiveSashPos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label1.Location = New System.Drawing.Point(340, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 20)
        Me.Label1.TabIndex = 193
        Me.Label1.Text = ")."
        '
        'lblActiveVel1
        '
        Me.lblActiveVel1.BackColor = System.Drawing.Color.Silver
        Me.lblActiveVel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblActiveVel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblActiveVel1.Location = New System.Drawing.Point(368, 140)
        Me.lblActiveVel1.Name = "lblActiveVel1"
        Me.lblActiveVel1.Size = New System.Drawing.Size(80, 20)
        Me.lblActiveVel1.TabIndex = 194
        Me.lblActiveVel1.Text = "???"
        Me.lblActiveVel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.AutoSize = true
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label30.Location = New System.Drawing.Point(448, 140)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(43, 20)
        Me.Label30.TabIndex = 195
        Me.Label30.Text = "VEL"
        '
        'frmAVC_VelAdjust
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(880, 656)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.lblActiveVel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblActiveSashPos)
        Me.Controls.Add(Me.lblStep2b)
        Me.Controls.Add(Me.lblActiveVelStpt)
        Me.Controls.Add(Me.lblActiveVel)
        Me.Controls.Add(Me.gbCalParmRpt)
        Me.Controls.Add(Me.cmdEnd)
        Me.Controls.Add(Me.lbl4b)
        Me.Controls.Add(Me.lblStep4a)
        Me.Controls.Add(Me.lblStep3a)
        Me.Controls.Add(Me.lblStep2a)
        Me.Controls.Add(Me.lblStep1c)
        Me.Controls.Add(Me.lblStep1a)
        Me.Controls.Add(Me.lblSashOpenAreaToLow)
        Me.Controls.Add(Me.pnlTraverseInput)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.StartFaceVelocityAdjustmentProcedure)
        Me.Controls.Add(Me.chkPollForMeasuredData)
        Me.Controls.Add(Me.lblDevAlrmStatus)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblAoPoll1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.lblAoPoll2)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.lblPidFlowFv)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.lblCfmAlrmStatus)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.lblAoPoll3)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.lblPidFlowCfm)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblRawHz1)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.lblRawHz2)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.lblRawHz3)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.lbldiPollFiltered)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.lblDoSet)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.lblRawHz4)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lblAiPoll5Scaled)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.lblAiPoll3Scaled)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.lblAiPoll1Scaled)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lblAiPoll2Scaled)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.pnlOffsetValues)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.txtDisplayedFv)
        Me.Controls.Add(Me.cmdUpdateScreen)
        Me.Controls.Add(Me.pbFaceVelocityAjdustRunning)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.Name = "frmAVC_VelAdjust"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Face Velocity Calibration"
        Me.Panel1.ResumeLayout(false)
        Me.Panel1.PerformLayout
        Me.pnlOffsetValues.ResumeLayout(false)
        Me.pnlOffsetValues.PerformLayout
        Me.pnlTraverseInput.ResumeLayout(false)
        Me.pnlTraverseInput.PerformLayout
        Me.gbCalParmRpt.ResumeLayout(false)
        Me.gbCalParmRpt.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents cmdUpdateController As System.Windows.Forms.Button
    Friend WithEvents cmdUpdateScreen As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtVelocityAdjust As System.Windows.Forms.TextBox
    Friend WithEvents txtMeasuredFv As System.Windows.Forms.TextBox
    Friend WithEvents txtDisplayedFv As System.Windows.Forms.TextBox
    Friend WithEvents rbRealTtime As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rbUserInput As System.Windows.Forms.RadioButton
    Friend WithEvents rbSample As System.Windows.Forms.RadioButton
    Friend WithEvents txtVelocityAdjustPercent As System.Windows.Forms.TextBox
    Friend WithEvents pnlOffsetValues As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblAiPoll2Scaled As System.Windows.Forms.Label
    Friend WithEvents lblAiPoll1Scaled As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblAiPoll4Scaled As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblAiPoll3Scaled As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblPidFlowOutput As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblAiPoll5Scaled As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblRawHz4 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lbldiPollFiltered As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblDoSet As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lblRawHz2 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblRawHz3 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblRawHz1 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents lblPidFlowSetpoint As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblPidFlowCfm As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblFlow As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblDevAlrmStatus As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblAoPoll1 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblAoPoll2 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lblPidFlowFv As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents lblPidFlowFv2 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents lblPidFlowSashOpenPercent As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents lblHoodTotalOpenArea As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents lblCfmAlrmStatus As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents lblAoPoll3 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents chkPollForMeasuredData As System.Windows.Forms.CheckBox
    Friend WithEvents tmrPollForMeasuredData As System.Windows.Forms.Timer
    Friend WithEvents StartFaceVelocityAdjustmentProcedure As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents pbFaceVelocityAjdustRunning As System.Windows.Forms.ProgressBar
    Friend WithEvents cmdResetOffsetToZero As System.Windows.Forms.Button
    Friend WithEvents pnlTraverseInput As System.Windows.Forms.Panel
    Friend WithEvents lblExistingOffset As System.Windows.Forms.Label
    Friend WithEvents ExsistingCalibrationOffset As System.Windows.Forms.Label
    Friend WithEvents lblSashOpenAreaToLow As System.Windows.Forms.Label
    Friend WithEvents lblStep1a As System.Windows.Forms.Label
    Friend WithEvents lblStep1c As System.Windows.Forms.Label
    Friend WithEvents lblStep2a As System.Windows.Forms.Label
    Friend WithEvents lblStep3a As System.Windows.Forms.Label
    Friend WithEvents lblStep4a As System.Windows.Forms.Label
    Friend WithEvents lblStep5a As System.Windows.Forms.Label
    Friend WithEvents lbl4b As System.Windows.Forms.Label
    Friend WithEvents cmdEnd As System.Windows.Forms.Button
    Friend WithEvents lblStep5b As System.Windows.Forms.Label
    Friend WithEvents gbCalParmRpt As System.Windows.Forms.GroupBox
    Friend WithEvents lblActiveVel As System.Windows.Forms.Label
    Friend WithEvents lblActiveVelStpt As System.Windows.Forms.Label
    Friend WithEvents lblStep2b As System.Windows.Forms.Label
    Friend WithEvents lblActiveSashPos As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblActiveVel1 As System.Windows.Forms.Label
    Friend WithEvents cmdSaveToDisk As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
End Class
