<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAVC_ConfigOutputs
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAVC_ConfigOutputs))
        Me.cmdUpdateScreen = New System.Windows.Forms.Button()
        Me.cmdUpdateController = New System.Windows.Forms.Button()
        Me.gbAnalogOut1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rbaoDataSource1AccuNetFeedback = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rbaoDataSource1ActuatorFeedback = New System.Windows.Forms.RadioButton()
        Me.rbaoDataSource1Off = New System.Windows.Forms.RadioButton()
        Me.rbaoDataSource1MeasuredCfm = New System.Windows.Forms.RadioButton()
        Me.txtaoOffValue1 = New System.Windows.Forms.TextBox()
        Me.rbaoDataSource1FaceVelocity = New System.Windows.Forms.RadioButton()
        Me.cmboAnalogOutput1Mode = New System.Windows.Forms.ComboBox()
        Me.rbaoDataSource1FaceOpenArea = New System.Windows.Forms.RadioButton()
        Me.cmboAnalogOutput1ModeInEnglish = New System.Windows.Forms.ComboBox()
        Me.txtAnalogOutput1FullScaleOutput = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.gbAnalogOut2 = New System.Windows.Forms.GroupBox()
        Me.cmboAnalogOutput2ModeInEnglish = New System.Windows.Forms.ComboBox()
        Me.txtAnalogOutput2FullScaleOutput = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbaoDataSource2AccuNetFeedback = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmboAnalogOutput2Mode = New System.Windows.Forms.ComboBox()
        Me.rbaoDataSource2Off = New System.Windows.Forms.RadioButton()
        Me.rbaoDataSource2MeasuredCfm = New System.Windows.Forms.RadioButton()
        Me.rbaoDataSource2FaceVelocity = New System.Windows.Forms.RadioButton()
        Me.rbaoDataSource2FaceOpenArea = New System.Windows.Forms.RadioButton()
        Me.txtaoOffValue2 = New System.Windows.Forms.TextBox()
        Me.rbaoDataSource2ActuatorFeedback = New System.Windows.Forms.RadioButton()
        Me.lblfiltc_analog_out_face_open_area = New System.Windows.Forms.Label()
        Me.tbfiltc_analog_out_face_open_area = New System.Windows.Forms.TrackBar()
        Me.lblfiltc_analog_out_fv = New System.Windows.Forms.Label()
        Me.tbfiltc_analog_out_fv = New System.Windows.Forms.TrackBar()
        Me.lblfiltc_analog_out_cfm = New System.Windows.Forms.Label()
        Me.tbfiltc_analog_out_cfm = New System.Windows.Forms.TrackBar()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.pnlAnalogOutCFM = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.pnlAnalogOutFaceOpenAreaFilter = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.pnlAnalogOutFaceVelocity = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.pnlActiveOut1 = New System.Windows.Forms.Panel()
        Me.lblActiveOutput1 = New System.Windows.Forms.Label()
        Me.lblAO1 = New System.Windows.Forms.Label()
        Me.pnlActiveOut2 = New System.Windows.Forms.Panel()
        Me.lblActiveOutput2 = New System.Windows.Forms.Label()
        Me.lblAO2 = New System.Windows.Forms.Label()
        Me.tmrActiveOutput = New System.Windows.Forms.Timer(Me.components)
        Me.gbAnalogOut1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.gbAnalogOut2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.tbfiltc_analog_out_face_open_area, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbfiltc_analog_out_fv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbfiltc_analog_out_cfm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAnalogOutCFM.SuspendLayout()
        Me.pnlAnalogOutFaceOpenAreaFilter.SuspendLayout()
        Me.pnlAnalogOutFaceVelocity.SuspendLayout()
        Me.pnlActiveOut1.SuspendLayout()
        Me.pnlActiveOut2.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdUpdateScreen
        '
        Me.cmdUpdateScreen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateScreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateScreen.Location = New System.Drawing.Point(210, 353)
        Me.cmdUpdateScreen.Name = "cmdUpdateScreen"
        Me.cmdUpdateScreen.Size = New System.Drawing.Size(151, 28)
        Me.cmdUpdateScreen.TabIndex = 44
        Me.cmdUpdateScreen.Text = "Cancel Change"
        Me.cmdUpdateScreen.UseVisualStyleBackColor = True
        Me.cmdUpdateScreen.Visible = False
        '
        'cmdUpdateController
        '
        Me.cmdUpdateController.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateController.BackColor = System.Drawing.Color.Gold
        Me.cmdUpdateController.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateController.Location = New System.Drawing.Point(210, 384)
        Me.cmdUpdateController.Name = "cmdUpdateController"
        Me.cmdUpdateController.Size = New System.Drawing.Size(152, 28)
        Me.cmdUpdateController.TabIndex = 43
        Me.cmdUpdateController.Text = "Update Controller"
        Me.cmdUpdateController.UseVisualStyleBackColor = False
        Me.cmdUpdateController.Visible = False
        '
        'gbAnalogOut1
        '
        Me.gbAnalogOut1.Controls.Add(Me.GroupBox2)
        Me.gbAnalogOut1.Controls.Add(Me.cmboAnalogOutput1ModeInEnglish)
        Me.gbAnalogOut1.Controls.Add(Me.txtAnalogOutput1FullScaleOutput)
        Me.gbAnalogOut1.Controls.Add(Me.Label11)
        Me.gbAnalogOut1.Controls.Add(Me.Label15)
        Me.gbAnalogOut1.Location = New System.Drawing.Point(28, 8)
        Me.gbAnalogOut1.Name = "gbAnalogOut1"
        Me.gbAnalogOut1.Size = New System.Drawing.Size(324, 236)
        Me.gbAnalogOut1.TabIndex = 45
        Me.gbAnalogOut1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbaoDataSource1AccuNetFeedback)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.rbaoDataSource1ActuatorFeedback)
        Me.GroupBox2.Controls.Add(Me.rbaoDataSource1Off)
        Me.GroupBox2.Controls.Add(Me.rbaoDataSource1MeasuredCfm)
        Me.GroupBox2.Controls.Add(Me.txtaoOffValue1)
        Me.GroupBox2.Controls.Add(Me.rbaoDataSource1FaceVelocity)
        Me.GroupBox2.Controls.Add(Me.cmboAnalogOutput1Mode)
        Me.GroupBox2.Controls.Add(Me.rbaoDataSource1FaceOpenArea)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(324, 163)
        Me.GroupBox2.TabIndex = 85
        Me.GroupBox2.TabStop = False
        '
        'rbaoDataSource1AccuNetFeedback
        '
        Me.rbaoDataSource1AccuNetFeedback.AutoSize = True
        Me.rbaoDataSource1AccuNetFeedback.Enabled = False
        Me.rbaoDataSource1AccuNetFeedback.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbaoDataSource1AccuNetFeedback.Location = New System.Drawing.Point(124, 62)
        Me.rbaoDataSource1AccuNetFeedback.Name = "rbaoDataSource1AccuNetFeedback"
        Me.rbaoDataSource1AccuNetFeedback.Size = New System.Drawing.Size(91, 21)
        Me.rbaoDataSource1AccuNetFeedback.TabIndex = 88
        Me.rbaoDataSource1AccuNetFeedback.TabStop = True
        Me.rbaoDataSource1AccuNetFeedback.Text = "ACCUNET"
        Me.rbaoDataSource1AccuNetFeedback.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Output Source:"
        '
        'rbaoDataSource1ActuatorFeedback
        '
        Me.rbaoDataSource1ActuatorFeedback.AutoSize = True
        Me.rbaoDataSource1ActuatorFeedback.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbaoDataSource1ActuatorFeedback.Location = New System.Drawing.Point(124, 108)
        Me.rbaoDataSource1ActuatorFeedback.Name = "rbaoDataSource1ActuatorFeedback"
        Me.rbaoDataSource1ActuatorFeedback.Size = New System.Drawing.Size(129, 21)
        Me.rbaoDataSource1ActuatorFeedback.TabIndex = 48
        Me.rbaoDataSource1ActuatorFeedback.TabStop = True
        Me.rbaoDataSource1ActuatorFeedback.Text = "VALVE % OPEN"
        Me.rbaoDataSource1ActuatorFeedback.UseVisualStyleBackColor = True
        '
        'rbaoDataSource1Off
        '
        Me.rbaoDataSource1Off.AutoSize = True
        Me.rbaoDataSource1Off.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbaoDataSource1Off.Location = New System.Drawing.Point(124, 132)
        Me.rbaoDataSource1Off.Name = "rbaoDataSource1Off"
        Me.rbaoDataSource1Off.Size = New System.Drawing.Size(95, 21)
        Me.rbaoDataSource1Off.TabIndex = 1
        Me.rbaoDataSource1Off.TabStop = True
        Me.rbaoDataSource1Off.Text = "MANUAL ="
        Me.rbaoDataSource1Off.UseVisualStyleBackColor = True
        '
        'rbaoDataSource1MeasuredCfm
        '
        Me.rbaoDataSource1MeasuredCfm.AutoSize = True
        Me.rbaoDataSource1MeasuredCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbaoDataSource1MeasuredCfm.Location = New System.Drawing.Point(124, 16)
        Me.rbaoDataSource1MeasuredCfm.Name = "rbaoDataSource1MeasuredCfm"
        Me.rbaoDataSource1MeasuredCfm.Size = New System.Drawing.Size(169, 21)
        Me.rbaoDataSource1MeasuredCfm.TabIndex = 2
        Me.rbaoDataSource1MeasuredCfm.TabStop = True
        Me.rbaoDataSource1MeasuredCfm.Text = "MEASURED AIRFLOW"
        Me.rbaoDataSource1MeasuredCfm.UseVisualStyleBackColor = True
        '
        'txtaoOffValue1
        '
        Me.txtaoOffValue1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaoOffValue1.Location = New System.Drawing.Point(220, 132)
        Me.txtaoOffValue1.Name = "txtaoOffValue1"
        Me.txtaoOffValue1.Size = New System.Drawing.Size(68, 23)
        Me.txtaoOffValue1.TabIndex = 47
        '
        'rbaoDataSource1FaceVelocity
        '
        Me.rbaoDataSource1FaceVelocity.AutoSize = True
        Me.rbaoDataSource1FaceVelocity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbaoDataSource1FaceVelocity.Location = New System.Drawing.Point(124, 40)
        Me.rbaoDataSource1FaceVelocity.Name = "rbaoDataSource1FaceVelocity"
        Me.rbaoDataSource1FaceVelocity.Size = New System.Drawing.Size(132, 21)
        Me.rbaoDataSource1FaceVelocity.TabIndex = 3
        Me.rbaoDataSource1FaceVelocity.TabStop = True
        Me.rbaoDataSource1FaceVelocity.Text = "FACE VELOCITY"
        Me.rbaoDataSource1FaceVelocity.UseVisualStyleBackColor = True
        '
        'cmboAnalogOutput1Mode
        '
        Me.cmboAnalogOutput1Mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmboAnalogOutput1Mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboAnalogOutput1Mode.FormattingEnabled = True
        Me.cmboAnalogOutput1Mode.Items.AddRange(New Object() {"I0to20", "I4to20", "V0to5", "V1to5", "V0to10", "V2to10", ""})
        Me.cmboAnalogOutput1Mode.Location = New System.Drawing.Point(24, 108)
        Me.cmboAnalogOutput1Mode.Name = "cmboAnalogOutput1Mode"
        Me.cmboAnalogOutput1Mode.Size = New System.Drawing.Size(60, 24)
        Me.cmboAnalogOutput1Mode.TabIndex = 87
        Me.cmboAnalogOutput1Mode.TabStop = False
        Me.cmboAnalogOutput1Mode.Visible = False
        '
        'rbaoDataSource1FaceOpenArea
        '
        Me.rbaoDataSource1FaceOpenArea.AutoSize = True
        Me.rbaoDataSource1FaceOpenArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbaoDataSource1FaceOpenArea.Location = New System.Drawing.Point(124, 84)
        Me.rbaoDataSource1FaceOpenArea.Name = "rbaoDataSource1FaceOpenArea"
        Me.rbaoDataSource1FaceOpenArea.Size = New System.Drawing.Size(122, 21)
        Me.rbaoDataSource1FaceOpenArea.TabIndex = 4
        Me.rbaoDataSource1FaceOpenArea.TabStop = True
        Me.rbaoDataSource1FaceOpenArea.Text = "SASH % OPEN"
        Me.rbaoDataSource1FaceOpenArea.UseVisualStyleBackColor = True
        '
        'cmboAnalogOutput1ModeInEnglish
        '
        Me.cmboAnalogOutput1ModeInEnglish.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmboAnalogOutput1ModeInEnglish.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboAnalogOutput1ModeInEnglish.FormattingEnabled = True
        Me.cmboAnalogOutput1ModeInEnglish.Items.AddRange(New Object() {"0-20mA", "4-20mA", "0-5VDC", "1-5VDC", "0-10VDC", "2-10VDC"})
        Me.cmboAnalogOutput1ModeInEnglish.Location = New System.Drawing.Point(172, 196)
        Me.cmboAnalogOutput1ModeInEnglish.Name = "cmboAnalogOutput1ModeInEnglish"
        Me.cmboAnalogOutput1ModeInEnglish.Size = New System.Drawing.Size(92, 24)
        Me.cmboAnalogOutput1ModeInEnglish.TabIndex = 89
        Me.cmboAnalogOutput1ModeInEnglish.TabStop = False
        '
        'txtAnalogOutput1FullScaleOutput
        '
        Me.txtAnalogOutput1FullScaleOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnalogOutput1FullScaleOutput.Location = New System.Drawing.Point(172, 169)
        Me.txtAnalogOutput1FullScaleOutput.Name = "txtAnalogOutput1FullScaleOutput"
        Me.txtAnalogOutput1FullScaleOutput.Size = New System.Drawing.Size(76, 22)
        Me.txtAnalogOutput1FullScaleOutput.TabIndex = 88
        Me.txtAnalogOutput1FullScaleOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(36, 171)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(136, 20)
        Me.Label11.TabIndex = 86
        Me.Label11.Text = "Output Full Scale:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(68, 198)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(104, 20)
        Me.Label15.TabIndex = 85
        Me.Label15.Text = "Output Signal:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbAnalogOut2
        '
        Me.gbAnalogOut2.Controls.Add(Me.cmboAnalogOutput2ModeInEnglish)
        Me.gbAnalogOut2.Controls.Add(Me.txtAnalogOutput2FullScaleOutput)
        Me.gbAnalogOut2.Controls.Add(Me.Label16)
        Me.gbAnalogOut2.Controls.Add(Me.Label17)
        Me.gbAnalogOut2.Controls.Add(Me.GroupBox1)
        Me.gbAnalogOut2.Location = New System.Drawing.Point(28, 8)
        Me.gbAnalogOut2.Name = "gbAnalogOut2"
        Me.gbAnalogOut2.Size = New System.Drawing.Size(324, 236)
        Me.gbAnalogOut2.TabIndex = 46
        Me.gbAnalogOut2.TabStop = False
        '
        'cmboAnalogOutput2ModeInEnglish
        '
        Me.cmboAnalogOutput2ModeInEnglish.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmboAnalogOutput2ModeInEnglish.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboAnalogOutput2ModeInEnglish.FormattingEnabled = True
        Me.cmboAnalogOutput2ModeInEnglish.Items.AddRange(New Object() {"0-20mA", "4-20mA", "0-5VDC", "1-5VDC", "0-10VDC", "2-10VDC"})
        Me.cmboAnalogOutput2ModeInEnglish.Location = New System.Drawing.Point(172, 196)
        Me.cmboAnalogOutput2ModeInEnglish.Name = "cmboAnalogOutput2ModeInEnglish"
        Me.cmboAnalogOutput2ModeInEnglish.Size = New System.Drawing.Size(92, 24)
        Me.cmboAnalogOutput2ModeInEnglish.TabIndex = 94
        Me.cmboAnalogOutput2ModeInEnglish.TabStop = False
        '
        'txtAnalogOutput2FullScaleOutput
        '
        Me.txtAnalogOutput2FullScaleOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnalogOutput2FullScaleOutput.Location = New System.Drawing.Point(172, 171)
        Me.txtAnalogOutput2FullScaleOutput.Name = "txtAnalogOutput2FullScaleOutput"
        Me.txtAnalogOutput2FullScaleOutput.Size = New System.Drawing.Size(76, 22)
        Me.txtAnalogOutput2FullScaleOutput.TabIndex = 93
        Me.txtAnalogOutput2FullScaleOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(40, 173)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(132, 20)
        Me.Label16.TabIndex = 91
        Me.Label16.Text = "Output Full Scale:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(64, 198)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(108, 20)
        Me.Label17.TabIndex = 90
        Me.Label17.Text = "Output Signal:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbaoDataSource2AccuNetFeedback)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cmboAnalogOutput2Mode)
        Me.GroupBox1.Controls.Add(Me.rbaoDataSource2Off)
        Me.GroupBox1.Controls.Add(Me.rbaoDataSource2MeasuredCfm)
        Me.GroupBox1.Controls.Add(Me.rbaoDataSource2FaceVelocity)
        Me.GroupBox1.Controls.Add(Me.rbaoDataSource2FaceOpenArea)
        Me.GroupBox1.Controls.Add(Me.txtaoOffValue2)
        Me.GroupBox1.Controls.Add(Me.rbaoDataSource2ActuatorFeedback)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(324, 165)
        Me.GroupBox1.TabIndex = 95
        Me.GroupBox1.TabStop = False
        '
        'rbaoDataSource2AccuNetFeedback
        '
        Me.rbaoDataSource2AccuNetFeedback.AutoSize = True
        Me.rbaoDataSource2AccuNetFeedback.Enabled = False
        Me.rbaoDataSource2AccuNetFeedback.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbaoDataSource2AccuNetFeedback.Location = New System.Drawing.Point(124, 62)
        Me.rbaoDataSource2AccuNetFeedback.Name = "rbaoDataSource2AccuNetFeedback"
        Me.rbaoDataSource2AccuNetFeedback.Size = New System.Drawing.Size(91, 21)
        Me.rbaoDataSource2AccuNetFeedback.TabIndex = 93
        Me.rbaoDataSource2AccuNetFeedback.TabStop = True
        Me.rbaoDataSource2AccuNetFeedback.Text = "ACCUNET"
        Me.rbaoDataSource2AccuNetFeedback.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 17)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Output Source:"
        '
        'cmboAnalogOutput2Mode
        '
        Me.cmboAnalogOutput2Mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmboAnalogOutput2Mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboAnalogOutput2Mode.FormattingEnabled = True
        Me.cmboAnalogOutput2Mode.Items.AddRange(New Object() {"I0to20", "I4to20", "V0to5", "V1to5", "V0to10", "V2to10", ""})
        Me.cmboAnalogOutput2Mode.Location = New System.Drawing.Point(16, 112)
        Me.cmboAnalogOutput2Mode.Name = "cmboAnalogOutput2Mode"
        Me.cmboAnalogOutput2Mode.Size = New System.Drawing.Size(64, 24)
        Me.cmboAnalogOutput2Mode.TabIndex = 92
        Me.cmboAnalogOutput2Mode.TabStop = False
        Me.cmboAnalogOutput2Mode.Visible = False
        '
        'rbaoDataSource2Off
        '
        Me.rbaoDataSource2Off.AutoSize = True
        Me.rbaoDataSource2Off.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbaoDataSource2Off.Location = New System.Drawing.Point(124, 132)
        Me.rbaoDataSource2Off.Name = "rbaoDataSource2Off"
        Me.rbaoDataSource2Off.Size = New System.Drawing.Size(95, 21)
        Me.rbaoDataSource2Off.TabIndex = 1
        Me.rbaoDataSource2Off.TabStop = True
        Me.rbaoDataSource2Off.Text = "MANUAL ="
        Me.rbaoDataSource2Off.UseVisualStyleBackColor = True
        '
        'rbaoDataSource2MeasuredCfm
        '
        Me.rbaoDataSource2MeasuredCfm.AutoSize = True
        Me.rbaoDataSource2MeasuredCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbaoDataSource2MeasuredCfm.Location = New System.Drawing.Point(124, 12)
        Me.rbaoDataSource2MeasuredCfm.Name = "rbaoDataSource2MeasuredCfm"
        Me.rbaoDataSource2MeasuredCfm.Size = New System.Drawing.Size(169, 21)
        Me.rbaoDataSource2MeasuredCfm.TabIndex = 2
        Me.rbaoDataSource2MeasuredCfm.TabStop = True
        Me.rbaoDataSource2MeasuredCfm.Text = "MEASURED AIRFLOW"
        Me.rbaoDataSource2MeasuredCfm.UseVisualStyleBackColor = True
        '
        'rbaoDataSource2FaceVelocity
        '
        Me.rbaoDataSource2FaceVelocity.AutoSize = True
        Me.rbaoDataSource2FaceVelocity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbaoDataSource2FaceVelocity.Location = New System.Drawing.Point(124, 36)
        Me.rbaoDataSource2FaceVelocity.Name = "rbaoDataSource2FaceVelocity"
        Me.rbaoDataSource2FaceVelocity.Size = New System.Drawing.Size(132, 21)
        Me.rbaoDataSource2FaceVelocity.TabIndex = 3
        Me.rbaoDataSource2FaceVelocity.TabStop = True
        Me.rbaoDataSource2FaceVelocity.Text = "FACE VELOCITY"
        Me.rbaoDataSource2FaceVelocity.UseVisualStyleBackColor = True
        '
        'rbaoDataSource2FaceOpenArea
        '
        Me.rbaoDataSource2FaceOpenArea.AutoSize = True
        Me.rbaoDataSource2FaceOpenArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbaoDataSource2FaceOpenArea.Location = New System.Drawing.Point(124, 84)
        Me.rbaoDataSource2FaceOpenArea.Name = "rbaoDataSource2FaceOpenArea"
        Me.rbaoDataSource2FaceOpenArea.Size = New System.Drawing.Size(122, 21)
        Me.rbaoDataSource2FaceOpenArea.TabIndex = 4
        Me.rbaoDataSource2FaceOpenArea.TabStop = True
        Me.rbaoDataSource2FaceOpenArea.Text = "SASH % OPEN"
        Me.rbaoDataSource2FaceOpenArea.UseVisualStyleBackColor = True
        '
        'txtaoOffValue2
        '
        Me.txtaoOffValue2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaoOffValue2.Location = New System.Drawing.Point(220, 132)
        Me.txtaoOffValue2.Name = "txtaoOffValue2"
        Me.txtaoOffValue2.Size = New System.Drawing.Size(68, 23)
        Me.txtaoOffValue2.TabIndex = 48
        '
        'rbaoDataSource2ActuatorFeedback
        '
        Me.rbaoDataSource2ActuatorFeedback.AutoSize = True
        Me.rbaoDataSource2ActuatorFeedback.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbaoDataSource2ActuatorFeedback.Location = New System.Drawing.Point(124, 108)
        Me.rbaoDataSource2ActuatorFeedback.Name = "rbaoDataSource2ActuatorFeedback"
        Me.rbaoDataSource2ActuatorFeedback.Size = New System.Drawing.Size(129, 21)
        Me.rbaoDataSource2ActuatorFeedback.TabIndex = 49
        Me.rbaoDataSource2ActuatorFeedback.TabStop = True
        Me.rbaoDataSource2ActuatorFeedback.Text = "VALVE % OPEN"
        Me.rbaoDataSource2ActuatorFeedback.UseVisualStyleBackColor = True
        '
        'lblfiltc_analog_out_face_open_area
        '
        Me.lblfiltc_analog_out_face_open_area.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfiltc_analog_out_face_open_area.Location = New System.Drawing.Point(120, 60)
        Me.lblfiltc_analog_out_face_open_area.Name = "lblfiltc_analog_out_face_open_area"
        Me.lblfiltc_analog_out_face_open_area.Size = New System.Drawing.Size(64, 19)
        Me.lblfiltc_analog_out_face_open_area.TabIndex = 78
        Me.lblfiltc_analog_out_face_open_area.Text = "100%"
        Me.lblfiltc_analog_out_face_open_area.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbfiltc_analog_out_face_open_area
        '
        Me.tbfiltc_analog_out_face_open_area.LargeChange = 10
        Me.tbfiltc_analog_out_face_open_area.Location = New System.Drawing.Point(4, 16)
        Me.tbfiltc_analog_out_face_open_area.Maximum = 95
        Me.tbfiltc_analog_out_face_open_area.Name = "tbfiltc_analog_out_face_open_area"
        Me.tbfiltc_analog_out_face_open_area.Size = New System.Drawing.Size(292, 45)
        Me.tbfiltc_analog_out_face_open_area.TabIndex = 77
        Me.tbfiltc_analog_out_face_open_area.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'lblfiltc_analog_out_fv
        '
        Me.lblfiltc_analog_out_fv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfiltc_analog_out_fv.Location = New System.Drawing.Point(132, 60)
        Me.lblfiltc_analog_out_fv.Name = "lblfiltc_analog_out_fv"
        Me.lblfiltc_analog_out_fv.Size = New System.Drawing.Size(46, 19)
        Me.lblfiltc_analog_out_fv.TabIndex = 74
        Me.lblfiltc_analog_out_fv.Text = "100%"
        Me.lblfiltc_analog_out_fv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbfiltc_analog_out_fv
        '
        Me.tbfiltc_analog_out_fv.LargeChange = 10
        Me.tbfiltc_analog_out_fv.Location = New System.Drawing.Point(4, 16)
        Me.tbfiltc_analog_out_fv.Maximum = 95
        Me.tbfiltc_analog_out_fv.Name = "tbfiltc_analog_out_fv"
        Me.tbfiltc_analog_out_fv.Size = New System.Drawing.Size(292, 45)
        Me.tbfiltc_analog_out_fv.TabIndex = 73
        Me.tbfiltc_analog_out_fv.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'lblfiltc_analog_out_cfm
        '
        Me.lblfiltc_analog_out_cfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfiltc_analog_out_cfm.Location = New System.Drawing.Point(132, 60)
        Me.lblfiltc_analog_out_cfm.Name = "lblfiltc_analog_out_cfm"
        Me.lblfiltc_analog_out_cfm.Size = New System.Drawing.Size(46, 19)
        Me.lblfiltc_analog_out_cfm.TabIndex = 70
        Me.lblfiltc_analog_out_cfm.Text = "100%"
        Me.lblfiltc_analog_out_cfm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbfiltc_analog_out_cfm
        '
        Me.tbfiltc_analog_out_cfm.LargeChange = 10
        Me.tbfiltc_analog_out_cfm.Location = New System.Drawing.Point(4, 16)
        Me.tbfiltc_analog_out_cfm.Maximum = 95
        Me.tbfiltc_analog_out_cfm.Name = "tbfiltc_analog_out_cfm"
        Me.tbfiltc_analog_out_cfm.Size = New System.Drawing.Size(292, 45)
        Me.tbfiltc_analog_out_cfm.TabIndex = 69
        Me.tbfiltc_analog_out_cfm.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 60)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 13)
        Me.Label6.TabIndex = 86
        Me.Label6.Text = "MIN"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(260, 60)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 13)
        Me.Label5.TabIndex = 85
        Me.Label5.Text = "MAX"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 60)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(30, 13)
        Me.Label9.TabIndex = 88
        Me.Label9.Text = "MIN"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(260, 60)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(33, 13)
        Me.Label10.TabIndex = 87
        Me.Label10.Text = "MAX"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(260, 60)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 13)
        Me.Label8.TabIndex = 87
        Me.Label8.Text = "MAX"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 60)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 13)
        Me.Label7.TabIndex = 88
        Me.Label7.Text = "MIN"
        '
        'pnlAnalogOutCFM
        '
        Me.pnlAnalogOutCFM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlAnalogOutCFM.Controls.Add(Me.lblfiltc_analog_out_cfm)
        Me.pnlAnalogOutCFM.Controls.Add(Me.Label13)
        Me.pnlAnalogOutCFM.Controls.Add(Me.Label9)
        Me.pnlAnalogOutCFM.Controls.Add(Me.tbfiltc_analog_out_cfm)
        Me.pnlAnalogOutCFM.Controls.Add(Me.Label10)
        Me.pnlAnalogOutCFM.Location = New System.Drawing.Point(36, 252)
        Me.pnlAnalogOutCFM.Name = "pnlAnalogOutCFM"
        Me.pnlAnalogOutCFM.Size = New System.Drawing.Size(308, 89)
        Me.pnlAnalogOutCFM.TabIndex = 82
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(0, 4)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(304, 17)
        Me.Label13.TabIndex = 90
        Me.Label13.Text = "Measured Airflow Filter"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlAnalogOutFaceOpenAreaFilter
        '
        Me.pnlAnalogOutFaceOpenAreaFilter.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlAnalogOutFaceOpenAreaFilter.Controls.Add(Me.Label12)
        Me.pnlAnalogOutFaceOpenAreaFilter.Controls.Add(Me.Label8)
        Me.pnlAnalogOutFaceOpenAreaFilter.Controls.Add(Me.Label7)
        Me.pnlAnalogOutFaceOpenAreaFilter.Controls.Add(Me.tbfiltc_analog_out_face_open_area)
        Me.pnlAnalogOutFaceOpenAreaFilter.Controls.Add(Me.lblfiltc_analog_out_face_open_area)
        Me.pnlAnalogOutFaceOpenAreaFilter.Location = New System.Drawing.Point(36, 252)
        Me.pnlAnalogOutFaceOpenAreaFilter.Name = "pnlAnalogOutFaceOpenAreaFilter"
        Me.pnlAnalogOutFaceOpenAreaFilter.Size = New System.Drawing.Size(308, 89)
        Me.pnlAnalogOutFaceOpenAreaFilter.TabIndex = 83
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(0, 4)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(304, 17)
        Me.Label12.TabIndex = 89
        Me.Label12.Text = "Sash % Open Filter"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlAnalogOutFaceVelocity
        '
        Me.pnlAnalogOutFaceVelocity.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlAnalogOutFaceVelocity.Controls.Add(Me.Label6)
        Me.pnlAnalogOutFaceVelocity.Controls.Add(Me.Label14)
        Me.pnlAnalogOutFaceVelocity.Controls.Add(Me.Label5)
        Me.pnlAnalogOutFaceVelocity.Controls.Add(Me.tbfiltc_analog_out_fv)
        Me.pnlAnalogOutFaceVelocity.Controls.Add(Me.lblfiltc_analog_out_fv)
        Me.pnlAnalogOutFaceVelocity.Location = New System.Drawing.Point(36, 252)
        Me.pnlAnalogOutFaceVelocity.Name = "pnlAnalogOutFaceVelocity"
        Me.pnlAnalogOutFaceVelocity.Size = New System.Drawing.Size(308, 89)
        Me.pnlAnalogOutFaceVelocity.TabIndex = 84
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(0, 4)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(304, 17)
        Me.Label14.TabIndex = 90
        Me.Label14.Text = "Face Velocity Filter"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlActiveOut1
        '
        Me.pnlActiveOut1.Controls.Add(Me.lblActiveOutput1)
        Me.pnlActiveOut1.Controls.Add(Me.lblAO1)
        Me.pnlActiveOut1.Location = New System.Drawing.Point(12, 353)
        Me.pnlActiveOut1.Name = "pnlActiveOut1"
        Me.pnlActiveOut1.Size = New System.Drawing.Size(184, 28)
        Me.pnlActiveOut1.TabIndex = 85
        Me.pnlActiveOut1.Visible = False
        '
        'lblActiveOutput1
        '
        Me.lblActiveOutput1.AutoSize = True
        Me.lblActiveOutput1.Location = New System.Drawing.Point(99, 9)
        Me.lblActiveOutput1.Name = "lblActiveOutput1"
        Me.lblActiveOutput1.Size = New System.Drawing.Size(16, 13)
        Me.lblActiveOutput1.TabIndex = 1
        Me.lblActiveOutput1.Text = "---"
        '
        'lblAO1
        '
        Me.lblAO1.AutoSize = True
        Me.lblAO1.Location = New System.Drawing.Point(13, 9)
        Me.lblAO1.Name = "lblAO1"
        Me.lblAO1.Size = New System.Drawing.Size(75, 13)
        Me.lblAO1.TabIndex = 0
        Me.lblAO1.Text = "Active Output:"
        '
        'pnlActiveOut2
        '
        Me.pnlActiveOut2.Controls.Add(Me.lblActiveOutput2)
        Me.pnlActiveOut2.Controls.Add(Me.lblAO2)
        Me.pnlActiveOut2.Location = New System.Drawing.Point(12, 352)
        Me.pnlActiveOut2.Name = "pnlActiveOut2"
        Me.pnlActiveOut2.Size = New System.Drawing.Size(184, 28)
        Me.pnlActiveOut2.TabIndex = 86
        Me.pnlActiveOut2.Visible = False
        '
        'lblActiveOutput2
        '
        Me.lblActiveOutput2.AutoSize = True
        Me.lblActiveOutput2.Location = New System.Drawing.Point(99, 9)
        Me.lblActiveOutput2.Name = "lblActiveOutput2"
        Me.lblActiveOutput2.Size = New System.Drawing.Size(16, 13)
        Me.lblActiveOutput2.TabIndex = 1
        Me.lblActiveOutput2.Text = "---"
        '
        'lblAO2
        '
        Me.lblAO2.AutoSize = True
        Me.lblAO2.Location = New System.Drawing.Point(13, 9)
        Me.lblAO2.Name = "lblAO2"
        Me.lblAO2.Size = New System.Drawing.Size(75, 13)
        Me.lblAO2.TabIndex = 0
        Me.lblAO2.Text = "Active Output:"
        '
        'tmrActiveOutput
        '
        Me.tmrActiveOutput.Interval = 500
        '
        'frmAVC_ConfigOutputs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(380, 427)
        Me.Controls.Add(Me.pnlActiveOut2)
        Me.Controls.Add(Me.pnlActiveOut1)
        Me.Controls.Add(Me.gbAnalogOut2)
        Me.Controls.Add(Me.gbAnalogOut1)
        Me.Controls.Add(Me.pnlAnalogOutFaceOpenAreaFilter)
        Me.Controls.Add(Me.pnlAnalogOutCFM)
        Me.Controls.Add(Me.cmdUpdateScreen)
        Me.Controls.Add(Me.cmdUpdateController)
        Me.Controls.Add(Me.pnlAnalogOutFaceVelocity)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmAVC_ConfigOutputs"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configure Analog Output Functions"
        Me.gbAnalogOut1.ResumeLayout(False)
        Me.gbAnalogOut1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.gbAnalogOut2.ResumeLayout(False)
        Me.gbAnalogOut2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.tbfiltc_analog_out_face_open_area, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbfiltc_analog_out_fv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbfiltc_analog_out_cfm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAnalogOutCFM.ResumeLayout(False)
        Me.pnlAnalogOutCFM.PerformLayout()
        Me.pnlAnalogOutFaceOpenAreaFilter.ResumeLayout(False)
        Me.pnlAnalogOutFaceOpenAreaFilter.PerformLayout()
        Me.pnlAnalogOutFaceVelocity.ResumeLayout(False)
        Me.pnlAnalogOutFaceVelocity.PerformLayout()
        Me.pnlActiveOut1.ResumeLayout(False)
        Me.pnlActiveOut1.PerformLayout()
        Me.pnlActiveOut2.ResumeLayout(False)
        Me.pnlActiveOut2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdUpdateScreen As System.Windows.Forms.Button
    Friend WithEvents cmdUpdateController As System.Windows.Forms.Button
    Friend WithEvents gbAnalogOut1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbaoDataSource1FaceOpenArea As System.Windows.Forms.RadioButton
    Friend WithEvents rbaoDataSource1FaceVelocity As System.Windows.Forms.RadioButton
    Friend WithEvents rbaoDataSource1MeasuredCfm As System.Windows.Forms.RadioButton
    Friend WithEvents rbaoDataSource1Off As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents gbAnalogOut2 As System.Windows.Forms.GroupBox
    Friend WithEvents rbaoDataSource2FaceOpenArea As System.Windows.Forms.RadioButton
    Friend WithEvents rbaoDataSource2FaceVelocity As System.Windows.Forms.RadioButton
    Friend WithEvents rbaoDataSource2MeasuredCfm As System.Windows.Forms.RadioButton
    Friend WithEvents rbaoDataSource2Off As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtaoOffValue1 As System.Windows.Forms.TextBox
    Friend WithEvents txtaoOffValue2 As System.Windows.Forms.TextBox
    Friend WithEvents rbaoDataSource1ActuatorFeedback As System.Windows.Forms.RadioButton
    Friend WithEvents rbaoDataSource2ActuatorFeedback As System.Windows.Forms.RadioButton
    Friend WithEvents lblfiltc_analog_out_face_open_area As System.Windows.Forms.Label
    Friend WithEvents tbfiltc_analog_out_face_open_area As System.Windows.Forms.TrackBar
    Friend WithEvents lblfiltc_analog_out_fv As System.Windows.Forms.Label
    Friend WithEvents tbfiltc_analog_out_fv As System.Windows.Forms.TrackBar
    Friend WithEvents lblfiltc_analog_out_cfm As System.Windows.Forms.Label
    Friend WithEvents tbfiltc_analog_out_cfm As System.Windows.Forms.TrackBar
    Friend WithEvents pnlAnalogOutCFM As System.Windows.Forms.Panel
    Friend WithEvents pnlAnalogOutFaceOpenAreaFilter As System.Windows.Forms.Panel
    Friend WithEvents pnlAnalogOutFaceVelocity As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cmboAnalogOutput1ModeInEnglish As System.Windows.Forms.ComboBox
    Friend WithEvents cmboAnalogOutput1Mode As System.Windows.Forms.ComboBox
    Friend WithEvents txtAnalogOutput1FullScaleOutput As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cmboAnalogOutput2ModeInEnglish As System.Windows.Forms.ComboBox
    Friend WithEvents cmboAnalogOutput2Mode As System.Windows.Forms.ComboBox
    Friend WithEvents txtAnalogOutput2FullScaleOutput As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbaoDataSource1AccuNetFeedback As System.Windows.Forms.RadioButton
    Friend WithEvents rbaoDataSource2AccuNetFeedback As System.Windows.Forms.RadioButton
    Friend WithEvents pnlActiveOut1 As System.Windows.Forms.Panel
    Friend WithEvents lblActiveOutput1 As System.Windows.Forms.Label
    Friend WithEvents lblAO1 As System.Windows.Forms.Label
    Friend WithEvents pnlActiveOut2 As System.Windows.Forms.Panel
    Friend WithEvents lblActiveOutput2 As System.Windows.Forms.Label
    Friend WithEvents lblAO2 As System.Windows.Forms.Label
    Friend WithEvents tmrActiveOutput As System.Windows.Forms.Timer
End Class
