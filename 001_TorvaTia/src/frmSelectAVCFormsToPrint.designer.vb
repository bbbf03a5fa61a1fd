<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectAVCFormsToPrint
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
        Me.cbIdentification = New System.Windows.Forms.CheckBox()
        Me.cbAiScale1 = New System.Windows.Forms.CheckBox()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.cbAiScale3 = New System.Windows.Forms.CheckBox()
        Me.cbAiScale2 = New System.Windows.Forms.CheckBox()
        Me.cbAoScale1 = New System.Windows.Forms.CheckBox()
        Me.cbAiScale4 = New System.Windows.Forms.CheckBox()
        Me.cbAoScale3 = New System.Windows.Forms.CheckBox()
        Me.cbAoScale2 = New System.Windows.Forms.CheckBox()
        Me.cbAoScale4 = New System.Windows.Forms.CheckBox()
        Me.cbVav0 = New System.Windows.Forms.CheckBox()
        Me.cbEPI = New System.Windows.Forms.CheckBox()
        Me.cbDigitalInput = New System.Windows.Forms.CheckBox()
        Me.cbAoCfg4 = New System.Windows.Forms.CheckBox()
        Me.cbAoCfg3 = New System.Windows.Forms.CheckBox()
        Me.cbAoCfg2 = New System.Windows.Forms.CheckBox()
        Me.cbAoCfg1 = New System.Windows.Forms.CheckBox()
        Me.cbSashes = New System.Windows.Forms.CheckBox()
        Me.cbEnrg = New System.Windows.Forms.CheckBox()
        Me.cbDevAlrm = New System.Windows.Forms.CheckBox()
        Me.cbCfmAlrm = New System.Windows.Forms.CheckBox()
        Me.cbVav3 = New System.Windows.Forms.CheckBox()
        Me.cbVav2 = New System.Windows.Forms.CheckBox()
        Me.cbVav1 = New System.Windows.Forms.CheckBox()
        Me.cbHood = New System.Windows.Forms.CheckBox()
        Me.cbBacNet = New System.Windows.Forms.CheckBox()
        Me.cbFlow = New System.Windows.Forms.CheckBox()
        Me.cbCfmCh2 = New System.Windows.Forms.CheckBox()
        Me.cbCfmCh1 = New System.Windows.Forms.CheckBox()
        Me.cbAct = New System.Windows.Forms.CheckBox()
        Me.cbLFEC = New System.Windows.Forms.CheckBox()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.cbControl = New System.Windows.Forms.CheckBox()
        Me.btnClearAll = New System.Windows.Forms.Button()
        Me.gbPages = New System.Windows.Forms.GroupBox()
        Me.cbConfigSummary = New System.Windows.Forms.CheckBox()
        Me.gbPages.SuspendLayout()
        Me.SuspendLayout()
        '
        'cbIdentification
        '
        Me.cbIdentification.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbIdentification.AutoSize = True
        Me.cbIdentification.Location = New System.Drawing.Point(6, 19)
        Me.cbIdentification.Name = "cbIdentification"
        Me.cbIdentification.Size = New System.Drawing.Size(86, 17)
        Me.cbIdentification.TabIndex = 0
        Me.cbIdentification.Tag = "1"
        Me.cbIdentification.Text = "Identification"
        Me.cbIdentification.UseVisualStyleBackColor = True
        '
        'cbAiScale1
        '
        Me.cbAiScale1.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbAiScale1.AutoSize = True
        Me.cbAiScale1.Location = New System.Drawing.Point(6, 42)
        Me.cbAiScale1.Name = "cbAiScale1"
        Me.cbAiScale1.Size = New System.Drawing.Size(125, 17)
        Me.cbAiScale1.TabIndex = 1
        Me.cbAiScale1.Tag = "2"
        Me.cbAiScale1.Text = "Analog Input 1 Scale"
        Me.cbAiScale1.UseVisualStyleBackColor = True
        '
        'cbAiScale3
        '
        Me.cbAiScale3.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbAiScale3.AutoSize = True
        Me.cbAiScale3.Location = New System.Drawing.Point(6, 88)
        Me.cbAiScale3.Name = "cbAiScale3"
        Me.cbAiScale3.Size = New System.Drawing.Size(125, 17)
        Me.cbAiScale3.TabIndex = 3
        Me.cbAiScale3.Tag = "4"
        Me.cbAiScale3.Text = "Analog Input 3 Scale"
        Me.cbAiScale3.UseVisualStyleBackColor = True
        '
        'cbAiScale2
        '
        Me.cbAiScale2.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbAiScale2.AutoSize = True
        Me.cbAiScale2.Location = New System.Drawing.Point(6, 65)
        Me.cbAiScale2.Name = "cbAiScale2"
        Me.cbAiScale2.Size = New System.Drawing.Size(125, 17)
        Me.cbAiScale2.TabIndex = 2
        Me.cbAiScale2.Tag = "3"
        Me.cbAiScale2.Text = "Analog Input 2 Scale"
        Me.cbAiScale2.UseVisualStyleBackColor = True
        '
        'cbAoScale1
        '
        Me.cbAoScale1.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbAoScale1.AutoSize = True
        Me.cbAoScale1.Location = New System.Drawing.Point(6, 134)
        Me.cbAoScale1.Name = "cbAoScale1"
        Me.cbAoScale1.Size = New System.Drawing.Size(133, 17)
        Me.cbAoScale1.TabIndex = 5
        Me.cbAoScale1.Tag = "6"
        Me.cbAoScale1.Text = "Analog Output 1 Scale"
        Me.cbAoScale1.UseVisualStyleBackColor = True
        '
        'cbAiScale4
        '
        Me.cbAiScale4.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbAiScale4.AutoSize = True
        Me.cbAiScale4.Location = New System.Drawing.Point(6, 111)
        Me.cbAiScale4.Name = "cbAiScale4"
        Me.cbAiScale4.Size = New System.Drawing.Size(125, 17)
        Me.cbAiScale4.TabIndex = 4
        Me.cbAiScale4.Tag = "5"
        Me.cbAiScale4.Text = "Analog Input 4 Scale"
        Me.cbAiScale4.UseVisualStyleBackColor = True
        '
        'cbAoScale3
        '
        Me.cbAoScale3.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbAoScale3.AutoSize = True
        Me.cbAoScale3.Location = New System.Drawing.Point(6, 180)
        Me.cbAoScale3.Name = "cbAoScale3"
        Me.cbAoScale3.Size = New System.Drawing.Size(133, 17)
        Me.cbAoScale3.TabIndex = 7
        Me.cbAoScale3.Tag = "8"
        Me.cbAoScale3.Text = "Analog Output 3 Scale"
        Me.cbAoScale3.UseVisualStyleBackColor = True
        '
        'cbAoScale2
        '
        Me.cbAoScale2.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbAoScale2.AutoSize = True
        Me.cbAoScale2.Location = New System.Drawing.Point(6, 157)
        Me.cbAoScale2.Name = "cbAoScale2"
        Me.cbAoScale2.Size = New System.Drawing.Size(133, 17)
        Me.cbAoScale2.TabIndex = 7
        Me.cbAoScale2.Tag = "7"
        Me.cbAoScale2.Text = "Analog Output 2 Scale"
        Me.cbAoScale2.UseVisualStyleBackColor = True
        '
        'cbAoScale4
        '
        Me.cbAoScale4.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbAoScale4.AutoSize = True
        Me.cbAoScale4.Location = New System.Drawing.Point(145, 19)
        Me.cbAoScale4.Name = "cbAoScale4"
        Me.cbAoScale4.Size = New System.Drawing.Size(133, 17)
        Me.cbAoScale4.TabIndex = 8
        Me.cbAoScale4.Tag = "9"
        Me.cbAoScale4.Text = "Analog Output 4 Scale"
        Me.cbAoScale4.UseVisualStyleBackColor = True
        '
        'cbVav0
        '
        Me.cbVav0.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbVav0.AutoSize = True
        Me.cbVav0.Location = New System.Drawing.Point(145, 157)
        Me.cbVav0.Name = "cbVav0"
        Me.cbVav0.Size = New System.Drawing.Size(89, 17)
        Me.cbVav0.TabIndex = 15
        Me.cbVav0.Tag = "16"
        Me.cbVav0.Text = "Hood State 1"
        Me.cbVav0.UseVisualStyleBackColor = True
        '
        'cbEPI
        '
        Me.cbEPI.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbEPI.AutoSize = True
        Me.cbEPI.Location = New System.Drawing.Point(485, 134)
        Me.cbEPI.Name = "cbEPI"
        Me.cbEPI.Size = New System.Drawing.Size(43, 17)
        Me.cbEPI.TabIndex = 14
        Me.cbEPI.Tag = "15"
        Me.cbEPI.Text = "EPI"
        Me.cbEPI.UseVisualStyleBackColor = True
        '
        'cbDigitalInput
        '
        Me.cbDigitalInput.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbDigitalInput.AutoSize = True
        Me.cbDigitalInput.Location = New System.Drawing.Point(145, 134)
        Me.cbDigitalInput.Name = "cbDigitalInput"
        Me.cbDigitalInput.Size = New System.Drawing.Size(82, 17)
        Me.cbDigitalInput.TabIndex = 13
        Me.cbDigitalInput.Tag = "14"
        Me.cbDigitalInput.Text = "Digital Input"
        Me.cbDigitalInput.UseVisualStyleBackColor = True
        '
        'cbAoCfg4
        '
        Me.cbAoCfg4.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbAoCfg4.AutoSize = True
        Me.cbAoCfg4.Location = New System.Drawing.Point(145, 111)
        Me.cbAoCfg4.Name = "cbAoCfg4"
        Me.cbAoCfg4.Size = New System.Drawing.Size(168, 17)
        Me.cbAoCfg4.TabIndex = 12
        Me.cbAoCfg4.Tag = "13"
        Me.cbAoCfg4.Text = "Analog Output 4 Configuration"
        Me.cbAoCfg4.UseVisualStyleBackColor = True
        '
        'cbAoCfg3
        '
        Me.cbAoCfg3.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbAoCfg3.AutoSize = True
        Me.cbAoCfg3.Location = New System.Drawing.Point(145, 88)
        Me.cbAoCfg3.Name = "cbAoCfg3"
        Me.cbAoCfg3.Size = New System.Drawing.Size(168, 17)
        Me.cbAoCfg3.TabIndex = 11
        Me.cbAoCfg3.Tag = "12"
        Me.cbAoCfg3.Text = "Analog Output 3 Configuration"
        Me.cbAoCfg3.UseVisualStyleBackColor = True
        '
        'cbAoCfg2
        '
        Me.cbAoCfg2.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbAoCfg2.AutoSize = True
        Me.cbAoCfg2.Location = New System.Drawing.Point(145, 65)
        Me.cbAoCfg2.Name = "cbAoCfg2"
        Me.cbAoCfg2.Size = New System.Drawing.Size(168, 17)
        Me.cbAoCfg2.TabIndex = 10
        Me.cbAoCfg2.Tag = "11"
        Me.cbAoCfg2.Text = "Analog Output 2 Configuration"
        Me.cbAoCfg2.UseVisualStyleBackColor = True
        '
        'cbAoCfg1
        '
        Me.cbAoCfg1.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbAoCfg1.AutoSize = True
        Me.cbAoCfg1.Location = New System.Drawing.Point(145, 42)
        Me.cbAoCfg1.Name = "cbAoCfg1"
        Me.cbAoCfg1.Size = New System.Drawing.Size(168, 17)
        Me.cbAoCfg1.TabIndex = 9
        Me.cbAoCfg1.Tag = "10"
        Me.cbAoCfg1.Text = "Analog Output 1 Configuration"
        Me.cbAoCfg1.UseVisualStyleBackColor = True
        '
        'cbSashes
        '
        Me.cbSashes.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbSashes.AutoSize = True
        Me.cbSashes.Location = New System.Drawing.Point(319, 134)
        Me.cbSashes.Name = "cbSashes"
        Me.cbSashes.Size = New System.Drawing.Size(61, 17)
        Me.cbSashes.TabIndex = 22
        Me.cbSashes.Tag = "23"
        Me.cbSashes.Text = "Sashes"
        Me.cbSashes.UseVisualStyleBackColor = True
        '
        'cbEnrg
        '
        Me.cbEnrg.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbEnrg.AutoSize = True
        Me.cbEnrg.Location = New System.Drawing.Point(320, 111)
        Me.cbEnrg.Name = "cbEnrg"
        Me.cbEnrg.Size = New System.Drawing.Size(118, 17)
        Me.cbEnrg.TabIndex = 21
        Me.cbEnrg.Tag = "22"
        Me.cbEnrg.Text = "Energy Cons. Alarm"
        Me.cbEnrg.UseVisualStyleBackColor = True
        '
        'cbDevAlrm
        '
        Me.cbDevAlrm.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbDevAlrm.AutoSize = True
        Me.cbDevAlrm.Location = New System.Drawing.Point(320, 88)
        Me.cbDevAlrm.Name = "cbDevAlrm"
        Me.cbDevAlrm.Size = New System.Drawing.Size(100, 17)
        Me.cbDevAlrm.TabIndex = 20
        Me.cbDevAlrm.Tag = "21"
        Me.cbDevAlrm.Text = "Deviation Alarm"
        Me.cbDevAlrm.UseVisualStyleBackColor = True
        '
        'cbCfmAlrm
        '
        Me.cbCfmAlrm.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbCfmAlrm.AutoSize = True
        Me.cbCfmAlrm.Location = New System.Drawing.Point(319, 65)
        Me.cbCfmAlrm.Name = "cbCfmAlrm"
        Me.cbCfmAlrm.Size = New System.Drawing.Size(77, 17)
        Me.cbCfmAlrm.TabIndex = 19
        Me.cbCfmAlrm.Tag = "20"
        Me.cbCfmAlrm.Text = "CFM Alarm"
        Me.cbCfmAlrm.UseVisualStyleBackColor = True
        '
        'cbVav3
        '
        Me.cbVav3.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbVav3.AutoSize = True
        Me.cbVav3.Location = New System.Drawing.Point(319, 42)
        Me.cbVav3.Name = "cbVav3"
        Me.cbVav3.Size = New System.Drawing.Size(89, 17)
        Me.cbVav3.TabIndex = 18
        Me.cbVav3.Tag = "19"
        Me.cbVav3.Text = "Hood State 4"
        Me.cbVav3.UseVisualStyleBackColor = True
        '
        'cbVav2
        '
        Me.cbVav2.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbVav2.AutoSize = True
        Me.cbVav2.Location = New System.Drawing.Point(319, 19)
        Me.cbVav2.Name = "cbVav2"
        Me.cbVav2.Size = New System.Drawing.Size(89, 17)
        Me.cbVav2.TabIndex = 17
        Me.cbVav2.Tag = "18"
        Me.cbVav2.Text = "Hood State 3"
        Me.cbVav2.UseVisualStyleBackColor = True
        '
        'cbVav1
        '
        Me.cbVav1.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbVav1.AutoSize = True
        Me.cbVav1.Location = New System.Drawing.Point(145, 180)
        Me.cbVav1.Name = "cbVav1"
        Me.cbVav1.Size = New System.Drawing.Size(89, 17)
        Me.cbVav1.TabIndex = 16
        Me.cbVav1.Tag = "17"
        Me.cbVav1.Text = "Hood State 2"
        Me.cbVav1.UseVisualStyleBackColor = True
        '
        'cbHood
        '
        Me.cbHood.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbHood.AutoSize = True
        Me.cbHood.Location = New System.Drawing.Point(485, 88)
        Me.cbHood.Name = "cbHood"
        Me.cbHood.Size = New System.Drawing.Size(83, 17)
        Me.cbHood.TabIndex = 29
        Me.cbHood.Tag = "30"
        Me.cbHood.Text = "Hood Purge"
        Me.cbHood.UseVisualStyleBackColor = True
        '
        'cbBacNet
        '
        Me.cbBacNet.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbBacNet.AutoSize = True
        Me.cbBacNet.Location = New System.Drawing.Point(485, 65)
        Me.cbBacNet.Name = "cbBacNet"
        Me.cbBacNet.Size = New System.Drawing.Size(62, 17)
        Me.cbBacNet.TabIndex = 28
        Me.cbBacNet.Tag = "29"
        Me.cbBacNet.Text = "BACnet"
        Me.cbBacNet.UseVisualStyleBackColor = True
        '
        'cbFlow
        '
        Me.cbFlow.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbFlow.AutoSize = True
        Me.cbFlow.Location = New System.Drawing.Point(485, 42)
        Me.cbFlow.Name = "cbFlow"
        Me.cbFlow.Size = New System.Drawing.Size(87, 17)
        Me.cbFlow.TabIndex = 27
        Me.cbFlow.Tag = "28"
        Me.cbFlow.Text = "Display Units"
        Me.cbFlow.UseVisualStyleBackColor = True
        '
        'cbCfmCh2
        '
        Me.cbCfmCh2.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbCfmCh2.AutoSize = True
        Me.cbCfmCh2.Location = New System.Drawing.Point(485, 19)
        Me.cbCfmCh2.Name = "cbCfmCh2"
        Me.cbCfmCh2.Size = New System.Drawing.Size(160, 17)
        Me.cbCfmCh2.TabIndex = 26
        Me.cbCfmCh2.Tag = "27"
        Me.cbCfmCh2.Text = "Airflow Calibration Channel 2"
        Me.cbCfmCh2.UseVisualStyleBackColor = True
        '
        'cbCfmCh1
        '
        Me.cbCfmCh1.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbCfmCh1.AutoSize = True
        Me.cbCfmCh1.Location = New System.Drawing.Point(319, 180)
        Me.cbCfmCh1.Name = "cbCfmCh1"
        Me.cbCfmCh1.Size = New System.Drawing.Size(160, 17)
        Me.cbCfmCh1.TabIndex = 25
        Me.cbCfmCh1.Tag = "26"
        Me.cbCfmCh1.Text = "Airflow Calibration Channel 1"
        Me.cbCfmCh1.UseVisualStyleBackColor = True
        '
        'cbAct
        '
        Me.cbAct.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbAct.AutoSize = True
        Me.cbAct.Location = New System.Drawing.Point(320, 157)
        Me.cbAct.Name = "cbAct"
        Me.cbAct.Size = New System.Drawing.Size(66, 17)
        Me.cbAct.TabIndex = 24
        Me.cbAct.Tag = "25"
        Me.cbAct.Text = "Actuator"
        Me.cbAct.UseVisualStyleBackColor = True
        '
        'cbLFEC
        '
        Me.cbLFEC.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbLFEC.AutoSize = True
        Me.cbLFEC.Location = New System.Drawing.Point(485, 157)
        Me.cbLFEC.Name = "cbLFEC"
        Me.cbLFEC.Size = New System.Drawing.Size(52, 17)
        Me.cbLFEC.TabIndex = 23
        Me.cbLFEC.Tag = "24"
        Me.cbLFEC.Text = "LFEC"
        Me.cbLFEC.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Enabled = False
        Me.btnPrint.Location = New System.Drawing.Point(528, 226)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 32
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(609, 226)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 33
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'cbControl
        '
        Me.cbControl.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbControl.AutoSize = True
        Me.cbControl.Location = New System.Drawing.Point(485, 111)
        Me.cbControl.Name = "cbControl"
        Me.cbControl.Size = New System.Drawing.Size(100, 17)
        Me.cbControl.TabIndex = 30
        Me.cbControl.Tag = "31"
        Me.cbControl.Text = "Control Settings"
        Me.cbControl.UseVisualStyleBackColor = True
        '
        'btnClearAll
        '
        Me.btnClearAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClearAll.Enabled = False
        Me.btnClearAll.Location = New System.Drawing.Point(445, 226)
        Me.btnClearAll.Name = "btnClearAll"
        Me.btnClearAll.Size = New System.Drawing.Size(75, 23)
        Me.btnClearAll.TabIndex = 31
        Me.btnClearAll.Text = "Clear All"
        Me.btnClearAll.UseVisualStyleBackColor = True
        '
        'gbPages
        '
        Me.gbPages.Controls.Add(Me.cbConfigSummary)
        Me.gbPages.Controls.Add(Me.cbIdentification)
        Me.gbPages.Controls.Add(Me.cbAiScale1)
        Me.gbPages.Controls.Add(Me.cbControl)
        Me.gbPages.Controls.Add(Me.cbAiScale2)
        Me.gbPages.Controls.Add(Me.cbAiScale3)
        Me.gbPages.Controls.Add(Me.cbAiScale4)
        Me.gbPages.Controls.Add(Me.cbHood)
        Me.gbPages.Controls.Add(Me.cbAoScale1)
        Me.gbPages.Controls.Add(Me.cbBacNet)
        Me.gbPages.Controls.Add(Me.cbAoScale2)
        Me.gbPages.Controls.Add(Me.cbFlow)
        Me.gbPages.Controls.Add(Me.cbAoScale3)
        Me.gbPages.Controls.Add(Me.cbCfmCh2)
        Me.gbPages.Controls.Add(Me.cbAoScale4)
        Me.gbPages.Controls.Add(Me.cbCfmCh1)
        Me.gbPages.Controls.Add(Me.cbAoCfg1)
        Me.gbPages.Controls.Add(Me.cbAct)
        Me.gbPages.Controls.Add(Me.cbAoCfg2)
        Me.gbPages.Controls.Add(Me.cbLFEC)
        Me.gbPages.Controls.Add(Me.cbAoCfg3)
        Me.gbPages.Controls.Add(Me.cbSashes)
        Me.gbPages.Controls.Add(Me.cbAoCfg4)
        Me.gbPages.Controls.Add(Me.cbEnrg)
        Me.gbPages.Controls.Add(Me.cbDigitalInput)
        Me.gbPages.Controls.Add(Me.cbDevAlrm)
        Me.gbPages.Controls.Add(Me.cbEPI)
        Me.gbPages.Controls.Add(Me.cbCfmAlrm)
        Me.gbPages.Controls.Add(Me.cbVav0)
        Me.gbPages.Controls.Add(Me.cbVav1)
        Me.gbPages.Controls.Add(Me.cbVav3)
        Me.gbPages.Controls.Add(Me.cbVav2)
        Me.gbPages.Location = New System.Drawing.Point(12, 12)
        Me.gbPages.Name = "gbPages"
        Me.gbPages.Size = New System.Drawing.Size(672, 208)
        Me.gbPages.TabIndex = 36
        Me.gbPages.TabStop = False
        Me.gbPages.Text = "Select Pages to Print"
        '
        'cbConfigSummary
        '
        Me.cbConfigSummary.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbConfigSummary.AutoSize = True
        Me.cbConfigSummary.Location = New System.Drawing.Point(485, 180)
        Me.cbConfigSummary.Name = "cbConfigSummary"
        Me.cbConfigSummary.Size = New System.Drawing.Size(134, 17)
        Me.cbConfigSummary.TabIndex = 31
        Me.cbConfigSummary.Tag = "24"
        Me.cbConfigSummary.Text = "Configuration Summary"
        Me.cbConfigSummary.UseVisualStyleBackColor = True
        '
        'frmSelectAVCFormsToPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(696, 261)
        Me.Controls.Add(Me.gbPages)
        Me.Controls.Add(Me.btnClearAll)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnPrint)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmSelectAVCFormsToPrint"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Page Selection"
        Me.gbPages.ResumeLayout(False)
        Me.gbPages.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cbIdentification As System.Windows.Forms.CheckBox
    Friend WithEvents cbAiScale1 As System.Windows.Forms.CheckBox
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents cbAiScale3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbAiScale2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbAoScale1 As System.Windows.Forms.CheckBox
    Friend WithEvents cbAiScale4 As System.Windows.Forms.CheckBox
    Friend WithEvents cbAoScale3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbAoScale2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbAoScale4 As System.Windows.Forms.CheckBox
    Friend WithEvents cbVav0 As System.Windows.Forms.CheckBox
    Friend WithEvents cbEPI As System.Windows.Forms.CheckBox
    Friend WithEvents cbDigitalInput As System.Windows.Forms.CheckBox
    Friend WithEvents cbAoCfg4 As System.Windows.Forms.CheckBox
    Friend WithEvents cbAoCfg3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbAoCfg2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbAoCfg1 As System.Windows.Forms.CheckBox
    Friend WithEvents cbSashes As System.Windows.Forms.CheckBox
    Friend WithEvents cbEnrg As System.Windows.Forms.CheckBox
    Friend WithEvents cbDevAlrm As System.Windows.Forms.CheckBox
    Friend WithEvents cbCfmAlrm As System.Windows.Forms.CheckBox
    Friend WithEvents cbVav3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbVav2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbVav1 As System.Windows.Forms.CheckBox
    Friend WithEvents cbHood As System.Windows.Forms.CheckBox
    Friend WithEvents cbBacNet As System.Windows.Forms.CheckBox
    Friend WithEvents cbFlow As System.Windows.Forms.CheckBox
    Friend WithEvents cbCfmCh2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbCfmCh1 As System.Windows.Forms.CheckBox
    Friend WithEvents cbAct As System.Windows.Forms.CheckBox
    Friend WithEvents cbLFEC As System.Windows.Forms.CheckBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents cbControl As System.Windows.Forms.CheckBox
    Friend WithEvents btnClearAll As System.Windows.Forms.Button
    Friend WithEvents gbPages As System.Windows.Forms.GroupBox
    Friend WithEvents cbConfigSummary As System.Windows.Forms.CheckBox
End Class
