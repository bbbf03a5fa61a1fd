Partial Class frmTotalizerConfiguration
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTotalizerConfiguration))
        Me.txtAccunetId1 = New System.Windows.Forms.TextBox()
        Me.txtAccunetId2 = New System.Windows.Forms.TextBox()
        Me.txtAccunetId3 = New System.Windows.Forms.TextBox()
        Me.txtAccunetId4 = New System.Windows.Forms.TextBox()
        Me.txtAccunetId5 = New System.Windows.Forms.TextBox()
        Me.txtAccunetId6 = New System.Windows.Forms.TextBox()
        Me.txtAccunetId7 = New System.Windows.Forms.TextBox()
        Me.txtAccunetId8 = New System.Windows.Forms.TextBox()
        Me.txtAccunetId9 = New System.Windows.Forms.TextBox()
        Me.txtAccunetId10 = New System.Windows.Forms.TextBox()
        Me.txtAccunetId11 = New System.Windows.Forms.TextBox()
        Me.txtAccunetId12 = New System.Windows.Forms.TextBox()
        Me.txtAccunetId13 = New System.Windows.Forms.TextBox()
        Me.txtAccunetId14 = New System.Windows.Forms.TextBox()
        Me.txtAccunetId15 = New System.Windows.Forms.TextBox()
        Me.txtAccunetId16 = New System.Windows.Forms.TextBox()
        Me.txtAccunetId17 = New System.Windows.Forms.TextBox()
        Me.txtAccunetId18 = New System.Windows.Forms.TextBox()
        Me.txtAccunetId19 = New System.Windows.Forms.TextBox()
        Me.txtAccunetId20 = New System.Windows.Forms.TextBox()
        Me.txtAccunetDefaultValue20 = New System.Windows.Forms.TextBox()
        Me.txtAccunetDefaultValue19 = New System.Windows.Forms.TextBox()
        Me.txtAccunetDefaultValue18 = New System.Windows.Forms.TextBox()
        Me.txtAccunetDefaultValue17 = New System.Windows.Forms.TextBox()
        Me.txtAccunetDefaultValue16 = New System.Windows.Forms.TextBox()
        Me.txtAccunetDefaultValue15 = New System.Windows.Forms.TextBox()
        Me.txtAccunetDefaultValue14 = New System.Windows.Forms.TextBox()
        Me.txtAccunetDefaultValue13 = New System.Windows.Forms.TextBox()
        Me.txtAccunetDefaultValue12 = New System.Windows.Forms.TextBox()
        Me.txtAccunetDefaultValue11 = New System.Windows.Forms.TextBox()
        Me.txtAccunetDefaultValue10 = New System.Windows.Forms.TextBox()
        Me.txtAccunetDefaultValue9 = New System.Windows.Forms.TextBox()
        Me.txtAccunetDefaultValue8 = New System.Windows.Forms.TextBox()
        Me.txtAccunetDefaultValue7 = New System.Windows.Forms.TextBox()
        Me.txtAccunetDefaultValue6 = New System.Windows.Forms.TextBox()
        Me.txtAccunetDefaultValue5 = New System.Windows.Forms.TextBox()
        Me.txtAccunetDefaultValue4 = New System.Windows.Forms.TextBox()
        Me.txtAccunetDefaultValue3 = New System.Windows.Forms.TextBox()
        Me.txtAccunetDefaultValue2 = New System.Windows.Forms.TextBox()
        Me.txtAccunetDefaultValue1 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblOfflineValues = New System.Windows.Forms.Label()
        Me.btnAccunetId1Config = New System.Windows.Forms.Button()
        Me.btnAccunetId2Config = New System.Windows.Forms.Button()
        Me.btnAccunetId4Config = New System.Windows.Forms.Button()
        Me.btnAccunetId3Config = New System.Windows.Forms.Button()
        Me.btnAccunetId8Config = New System.Windows.Forms.Button()
        Me.btnAccunetId7Config = New System.Windows.Forms.Button()
        Me.btnAccunetId6Config = New System.Windows.Forms.Button()
        Me.btnAccunetId5Config = New System.Windows.Forms.Button()
        Me.btnAccunetId16Config = New System.Windows.Forms.Button()
        Me.btnAccunetId15Config = New System.Windows.Forms.Button()
        Me.btnAccunetId14Config = New System.Windows.Forms.Button()
        Me.btnAccunetId13Config = New System.Windows.Forms.Button()
        Me.btnAccunetId12Config = New System.Windows.Forms.Button()
        Me.btnAccunetId11Config = New System.Windows.Forms.Button()
        Me.btnAccunetId10Config = New System.Windows.Forms.Button()
        Me.btnAccunetId9Config = New System.Windows.Forms.Button()
        Me.btnAccunetId20Config = New System.Windows.Forms.Button()
        Me.btnAccunetId19Config = New System.Windows.Forms.Button()
        Me.btnAccunetId18Config = New System.Windows.Forms.Button()
        Me.btnAccunetId17Config = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtAccunetDevice20Esn = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice19Esn = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice18Esn = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice17Esn = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice16Esn = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice15Esn = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice14Esn = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice13Esn = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice12Esn = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice11Esn = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice10Esn = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice9Esn = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice8Esn = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice7Esn = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice6Esn = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice5Esn = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice4Esn = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice3Esn = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice2Esn = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice1Esn = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtAccunetDevice20Tag = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice19Tag = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice18Tag = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice17Tag = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice16Tag = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice15Tag = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice14Tag = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice13Tag = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice12Tag = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice11Tag = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice10Tag = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice9Tag = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice8Tag = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice7Tag = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice6Tag = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice5Tag = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice4Tag = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice3Tag = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice2Tag = New System.Windows.Forms.TextBox()
        Me.txtAccunetDevice1Tag = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.tmr500 = New System.Windows.Forms.Timer(Me.components)
        Me.lblEnterOfflineValues = New System.Windows.Forms.Label()
        Me.pnlConfigurationButtons = New System.Windows.Forms.Panel()
        Me.btnConfigureDeviceAsTotalizer = New System.Windows.Forms.Button()
        Me.pnlAccunetDefauleAirflowHide = New System.Windows.Forms.Panel()
        Me.pnlTotalizerId20 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.pnlTotalizerId19 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.pnlTotalizerId18 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.pnlTotalizerId17 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.pnlTotalizerId16 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.pnlTotalizerId15 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.pnlTotalizerId14 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.pnlTotalizerId13 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.pnlTotalizerId12 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.pnlTotalizerId11 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.pnlTotalizerId10 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.pnlTotalizerId9 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.pnlTotalizerId8 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pnlTotalizerId7 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.pnlTotalizerId6 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.pnlTotalizerId5 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.pnlTotalizerId4 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pnlTotalizerId3 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.pnlTotalizerId2 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pnlTotalizerId1 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pbConfigureNetwork = New System.Windows.Forms.ProgressBar()
        Me.lblSendConfiguration = New System.Windows.Forms.Label()
        Me.lblAccuNetConfigurationFileName = New System.Windows.Forms.Label()
        Me.lblAccuNetConfigFileName = New System.Windows.Forms.Label()
        Me.lblAccuNetId = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.pnlDeviceId1 = New System.Windows.Forms.Panel()
        Me.pnlDeviceId2 = New System.Windows.Forms.Panel()
        Me.pnlDeviceId3 = New System.Windows.Forms.Panel()
        Me.pnlDeviceId6 = New System.Windows.Forms.Panel()
        Me.pnlDeviceId5 = New System.Windows.Forms.Panel()
        Me.pnlDeviceId4 = New System.Windows.Forms.Panel()
        Me.pnlDeviceId12 = New System.Windows.Forms.Panel()
        Me.pnlDeviceId11 = New System.Windows.Forms.Panel()
        Me.pnlDeviceId10 = New System.Windows.Forms.Panel()
        Me.pnlDeviceId9 = New System.Windows.Forms.Panel()
        Me.pnlDeviceId8 = New System.Windows.Forms.Panel()
        Me.pnlDeviceId7 = New System.Windows.Forms.Panel()
        Me.pnlDeviceId20 = New System.Windows.Forms.Panel()
        Me.pnlDeviceId19 = New System.Windows.Forms.Panel()
        Me.pnlDeviceId18 = New System.Windows.Forms.Panel()
        Me.pnlDeviceId17 = New System.Windows.Forms.Panel()
        Me.pnlDeviceId16 = New System.Windows.Forms.Panel()
        Me.pnlDeviceId15 = New System.Windows.Forms.Panel()
        Me.pnlDeviceId14 = New System.Windows.Forms.Panel()
        Me.pnlDeviceId13 = New System.Windows.Forms.Panel()
        Me.txtAccuNetConfigFileName = New System.Windows.Forms.TextBox()
        Me.lblUploadingAccuNetTotalizerID = New System.Windows.Forms.Label()
        Me.pbAddingAccunetDevices = New System.Windows.Forms.ProgressBar()
        Me.pnlConfigurationButtons.SuspendLayout
        Me.pnlAccunetDefauleAirflowHide.SuspendLayout
        Me.pnlTotalizerId20.SuspendLayout
        Me.pnlTotalizerId19.SuspendLayout
        Me.pnlTotalizerId18.SuspendLayout
        Me.pnlTotalizerId17.SuspendLayout
        Me.pnlTotalizerId16.SuspendLayout
        Me.pnlTotalizerId15.SuspendLayout
        Me.pnlTotalizerId14.SuspendLayout
        Me.pnlTotalizerId13.SuspendLayout
        Me.pnlTotalizerId12.SuspendLayout
        Me.pnlTotalizerId11.SuspendLayout
        Me.pnlTotalizerId10.SuspendLayout
        Me.pnlTotalizerId9.SuspendLayout
        Me.pnlTotalizerId8.SuspendLayout
        Me.pnlTotalizerId7.SuspendLayout
        Me.pnlTotalizerId6.SuspendLayout
        Me.pnlTotalizerId5.SuspendLayout
        Me.pnlTotalizerId4.SuspendLayout
        Me.pnlTotalizerId3.SuspendLayout
        Me.pnlTotalizerId2.SuspendLayout
        Me.pnlTotalizerId1.SuspendLayout
        Me.pnlDeviceId1.SuspendLayout
        Me.pnlDeviceId2.SuspendLayout
        Me.pnlDeviceId3.SuspendLayout
        Me.pnlDeviceId6.SuspendLayout
        Me.pnlDeviceId5.SuspendLayout
        Me.pnlDeviceId4.SuspendLayout
        Me.pnlDeviceId12.SuspendLayout
        Me.pnlDeviceId11.SuspendLayout
        Me.pnlDeviceId10.SuspendLayout
        Me.pnlDeviceId9.SuspendLayout
        Me.pnlDeviceId8.SuspendLayout
        Me.pnlDeviceId7.SuspendLayout
        Me.pnlDeviceId20.SuspendLayout
        Me.pnlDeviceId19.SuspendLayout
        Me.pnlDeviceId18.SuspendLayout
        Me.pnlDeviceId17.SuspendLayout
        Me.pnlDeviceId16.SuspendLayout
        Me.pnlDeviceId15.SuspendLayout
        Me.pnlDeviceId14.SuspendLayout
        Me.pnlDeviceId13.SuspendLayout
        Me.SuspendLayout
        '
        'txtAccunetId1
        '
        Me.txtAccunetId1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetId1.Location = New System.Drawing.Point(5, 3)
        Me.txtAccunetId1.Name = "txtAccunetId1"
        Me.txtAccunetId1.ReadOnly = true
        Me.txtAccunetId1.Size = New System.Drawing.Size(68, 22)
        Me.txtAccunetId1.TabIndex = 22
        Me.txtAccunetId1.TabStop = false
        Me.txtAccunetId1.Text = "1"
        Me.txtAccunetId1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetId2
        '
        Me.txtAccunetId2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetId2.Location = New System.Drawing.Point(5, 3)
        Me.txtAccunetId2.Name = "txtAccunetId2"
        Me.txtAccunetId2.ReadOnly = true
        Me.txtAccunetId2.Size = New System.Drawing.Size(68, 22)
        Me.txtAccunetId2.TabIndex = 23
        Me.txtAccunetId2.TabStop = false
        Me.txtAccunetId2.Text = "2"
        Me.txtAccunetId2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetId3
        '
        Me.txtAccunetId3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetId3.Location = New System.Drawing.Point(5, 3)
        Me.txtAccunetId3.Name = "txtAccunetId3"
        Me.txtAccunetId3.ReadOnly = true
        Me.txtAccunetId3.Size = New System.Drawing.Size(68, 22)
        Me.txtAccunetId3.TabIndex = 24
        Me.txtAccunetId3.TabStop = false
        Me.txtAccunetId3.Text = "3"
        Me.txtAccunetId3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetId4
        '
        Me.txtAccunetId4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetId4.Location = New System.Drawing.Point(5, 3)
        Me.txtAccunetId4.Name = "txtAccunetId4"
        Me.txtAccunetId4.ReadOnly = true
        Me.txtAccunetId4.Size = New System.Drawing.Size(68, 22)
        Me.txtAccunetId4.TabIndex = 25
        Me.txtAccunetId4.TabStop = false
        Me.txtAccunetId4.Text = "4"
        Me.txtAccunetId4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetId5
        '
        Me.txtAccunetId5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetId5.Location = New System.Drawing.Point(5, 2)
        Me.txtAccunetId5.Name = "txtAccunetId5"
        Me.txtAccunetId5.ReadOnly = true
        Me.txtAccunetId5.Size = New System.Drawing.Size(68, 22)
        Me.txtAccunetId5.TabIndex = 26
        Me.txtAccunetId5.TabStop = false
        Me.txtAccunetId5.Text = "5"
        Me.txtAccunetId5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetId6
        '
        Me.txtAccunetId6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetId6.Location = New System.Drawing.Point(5, 3)
        Me.txtAccunetId6.Name = "txtAccunetId6"
        Me.txtAccunetId6.ReadOnly = true
        Me.txtAccunetId6.Size = New System.Drawing.Size(68, 22)
        Me.txtAccunetId6.TabIndex = 27
        Me.txtAccunetId6.TabStop = false
        Me.txtAccunetId6.Text = "6"
        Me.txtAccunetId6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetId7
        '
        Me.txtAccunetId7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetId7.Location = New System.Drawing.Point(5, 3)
        Me.txtAccunetId7.Name = "txtAccunetId7"
        Me.txtAccunetId7.ReadOnly = true
        Me.txtAccunetId7.Size = New System.Drawing.Size(68, 22)
        Me.txtAccunetId7.TabIndex = 28
        Me.txtAccunetId7.TabStop = false
        Me.txtAccunetId7.Text = "7"
        Me.txtAccunetId7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetId8
        '
        Me.txtAccunetId8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetId8.Location = New System.Drawing.Point(5, 3)
        Me.txtAccunetId8.Name = "txtAccunetId8"
        Me.txtAccunetId8.ReadOnly = true
        Me.txtAccunetId8.Size = New System.Drawing.Size(68, 22)
        Me.txtAccunetId8.TabIndex = 29
        Me.txtAccunetId8.TabStop = false
        Me.txtAccunetId8.Text = "8"
        Me.txtAccunetId8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetId9
        '
        Me.txtAccunetId9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetId9.Location = New System.Drawing.Point(5, 3)
        Me.txtAccunetId9.Name = "txtAccunetId9"
        Me.txtAccunetId9.ReadOnly = true
        Me.txtAccunetId9.Size = New System.Drawing.Size(68, 22)
        Me.txtAccunetId9.TabIndex = 30
        Me.txtAccunetId9.TabStop = false
        Me.txtAccunetId9.Text = "9"
        Me.txtAccunetId9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetId10
        '
        Me.txtAccunetId10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetId10.Location = New System.Drawing.Point(5, 3)
        Me.txtAccunetId10.Name = "txtAccunetId10"
        Me.txtAccunetId10.ReadOnly = true
        Me.txtAccunetId10.Size = New System.Drawing.Size(68, 22)
        Me.txtAccunetId10.TabIndex = 31
        Me.txtAccunetId10.TabStop = false
        Me.txtAccunetId10.Text = "10"
        Me.txtAccunetId10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetId11
        '
        Me.txtAccunetId11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetId11.Location = New System.Drawing.Point(5, 3)
        Me.txtAccunetId11.Name = "txtAccunetId11"
        Me.txtAccunetId11.ReadOnly = true
        Me.txtAccunetId11.Size = New System.Drawing.Size(68, 22)
        Me.txtAccunetId11.TabIndex = 32
        Me.txtAccunetId11.TabStop = false
        Me.txtAccunetId11.Text = "11"
        Me.txtAccunetId11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetId12
        '
        Me.txtAccunetId12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetId12.Location = New System.Drawing.Point(5, 3)
        Me.txtAccunetId12.Name = "txtAccunetId12"
        Me.txtAccunetId12.ReadOnly = true
        Me.txtAccunetId12.Size = New System.Drawing.Size(68, 22)
        Me.txtAccunetId12.TabIndex = 33
        Me.txtAccunetId12.TabStop = false
        Me.txtAccunetId12.Text = "12"
        Me.txtAccunetId12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetId13
        '
        Me.txtAccunetId13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetId13.Location = New System.Drawing.Point(5, 3)
        Me.txtAccunetId13.Name = "txtAccunetId13"
        Me.txtAccunetId13.ReadOnly = true
        Me.txtAccunetId13.Size = New System.Drawing.Size(68, 22)
        Me.txtAccunetId13.TabIndex = 34
        Me.txtAccunetId13.TabStop = false
        Me.txtAccunetId13.Text = "13"
        Me.txtAccunetId13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetId14
        '
        Me.txtAccunetId14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetId14.Location = New System.Drawing.Point(5, 3)
        Me.txtAccunetId14.Name = "txtAccunetId14"
        Me.txtAccunetId14.ReadOnly = true
        Me.txtAccunetId14.Size = New System.Drawing.Size(68, 22)
        Me.txtAccunetId14.TabIndex = 35
        Me.txtAccunetId14.TabStop = false
        Me.txtAccunetId14.Text = "14"
        Me.txtAccunetId14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetId15
        '
        Me.txtAccunetId15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetId15.Location = New System.Drawing.Point(5, 3)
        Me.txtAccunetId15.Name = "txtAccunetId15"
        Me.txtAccunetId15.ReadOnly = true
        Me.txtAccunetId15.Size = New System.Drawing.Size(68, 22)
        Me.txtAccunetId15.TabIndex = 36
        Me.txtAccunetId15.TabStop = false
        Me.txtAccunetId15.Text = "15"
        Me.txtAccunetId15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetId16
        '
        Me.txtAccunetId16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetId16.Location = New System.Drawing.Point(5, 3)
        Me.txtAccunetId16.Name = "txtAccunetId16"
        Me.txtAccunetId16.ReadOnly = true
        Me.txtAccunetId16.Size = New System.Drawing.Size(68, 22)
        Me.txtAccunetId16.TabIndex = 37
        Me.txtAccunetId16.TabStop = false
        Me.txtAccunetId16.Text = "16"
        Me.txtAccunetId16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetId17
        '
        Me.txtAccunetId17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetId17.Location = New System.Drawing.Point(5, 3)
        Me.txtAccunetId17.Name = "txtAccunetId17"
        Me.txtAccunetId17.ReadOnly = true
        Me.txtAccunetId17.Size = New System.Drawing.Size(68, 22)
        Me.txtAccunetId17.TabIndex = 38
        Me.txtAccunetId17.TabStop = false
        Me.txtAccunetId17.Text = "17"
        Me.txtAccunetId17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetId18
        '
        Me.txtAccunetId18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetId18.Location = New System.Drawing.Point(5, 3)
        Me.txtAccunetId18.Name = "txtAccunetId18"
        Me.txtAccunetId18.ReadOnly = true
        Me.txtAccunetId18.Size = New System.Drawing.Size(68, 22)
        Me.txtAccunetId18.TabIndex = 39
        Me.txtAccunetId18.TabStop = false
        Me.txtAccunetId18.Text = "18"
        Me.txtAccunetId18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetId19
        '
        Me.txtAccunetId19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetId19.Location = New System.Drawing.Point(5, 3)
        Me.txtAccunetId19.Name = "txtAccunetId19"
        Me.txtAccunetId19.ReadOnly = true
        Me.txtAccunetId19.Size = New System.Drawing.Size(68, 22)
        Me.txtAccunetId19.TabIndex = 40
        Me.txtAccunetId19.TabStop = false
        Me.txtAccunetId19.Text = "19"
        Me.txtAccunetId19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetId20
        '
        Me.txtAccunetId20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetId20.Location = New System.Drawing.Point(5, 3)
        Me.txtAccunetId20.Name = "txtAccunetId20"
        Me.txtAccunetId20.ReadOnly = true
        Me.txtAccunetId20.Size = New System.Drawing.Size(68, 22)
        Me.txtAccunetId20.TabIndex = 41
        Me.txtAccunetId20.TabStop = false
        Me.txtAccunetId20.Text = "20"
        Me.txtAccunetId20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDefaultValue20
        '
        Me.txtAccunetDefaultValue20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDefaultValue20.Location = New System.Drawing.Point(803, 688)
        Me.txtAccunetDefaultValue20.Name = "txtAccunetDefaultValue20"
        Me.txtAccunetDefaultValue20.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDefaultValue20.TabIndex = 61
        Me.txtAccunetDefaultValue20.TabStop = false
        Me.txtAccunetDefaultValue20.Text = "0"
        Me.txtAccunetDefaultValue20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAccunetDefaultValue20.WordWrap = false
        '
        'txtAccunetDefaultValue19
        '
        Me.txtAccunetDefaultValue19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDefaultValue19.Location = New System.Drawing.Point(803, 659)
        Me.txtAccunetDefaultValue19.Name = "txtAccunetDefaultValue19"
        Me.txtAccunetDefaultValue19.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDefaultValue19.TabIndex = 60
        Me.txtAccunetDefaultValue19.TabStop = false
        Me.txtAccunetDefaultValue19.Text = "0"
        Me.txtAccunetDefaultValue19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAccunetDefaultValue19.WordWrap = false
        '
        'txtAccunetDefaultValue18
        '
        Me.txtAccunetDefaultValue18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDefaultValue18.Location = New System.Drawing.Point(803, 630)
        Me.txtAccunetDefaultValue18.Name = "txtAccunetDefaultValue18"
        Me.txtAccunetDefaultValue18.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDefaultValue18.TabIndex = 59
        Me.txtAccunetDefaultValue18.TabStop = false
        Me.txtAccunetDefaultValue18.Text = "0"
        Me.txtAccunetDefaultValue18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAccunetDefaultValue18.WordWrap = false
        '
        'txtAccunetDefaultValue17
        '
        Me.txtAccunetDefaultValue17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDefaultValue17.Location = New System.Drawing.Point(803, 600)
        Me.txtAccunetDefaultValue17.Name = "txtAccunetDefaultValue17"
        Me.txtAccunetDefaultValue17.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDefaultValue17.TabIndex = 58
        Me.txtAccunetDefaultValue17.TabStop = false
        Me.txtAccunetDefaultValue17.Text = "0"
        Me.txtAccunetDefaultValue17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAccunetDefaultValue17.WordWrap = false
        '
        'txtAccunetDefaultValue16
        '
        Me.txtAccunetDefaultValue16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDefaultValue16.Location = New System.Drawing.Point(803, 571)
        Me.txtAccunetDefaultValue16.Name = "txtAccunetDefaultValue16"
        Me.txtAccunetDefaultValue16.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDefaultValue16.TabIndex = 57
        Me.txtAccunetDefaultValue16.TabStop = false
        Me.txtAccunetDefaultValue16.Text = "0"
        Me.txtAccunetDefaultValue16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAccunetDefaultValue16.WordWrap = false
        '
        'txtAccunetDefaultValue15
        '
        Me.txtAccunetDefaultValue15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDefaultValue15.Location = New System.Drawing.Point(803, 542)
        Me.txtAccunetDefaultValue15.Name = "txtAccunetDefaultValue15"
        Me.txtAccunetDefaultValue15.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDefaultValue15.TabIndex = 56
        Me.txtAccunetDefaultValue15.TabStop = false
        Me.txtAccunetDefaultValue15.Text = "0"
        Me.txtAccunetDefaultValue15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAccunetDefaultValue15.WordWrap = false
        '
        'txtAccunetDefaultValue14
        '
        Me.txtAccunetDefaultValue14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDefaultValue14.Location = New System.Drawing.Point(803, 513)
        Me.txtAccunetDefaultValue14.Name = "txtAccunetDefaultValue14"
        Me.txtAccunetDefaultValue14.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDefaultValue14.TabIndex = 55
        Me.txtAccunetDefaultValue14.TabStop = false
        Me.txtAccunetDefaultValue14.Text = "0"
        Me.txtAccunetDefaultValue14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAccunetDefaultValue14.WordWrap = false
        '
        'txtAccunetDefaultValue13
        '
        Me.txtAccunetDefaultValue13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDefaultValue13.Location = New System.Drawing.Point(803, 484)
        Me.txtAccunetDefaultValue13.Name = "txtAccunetDefaultValue13"
        Me.txtAccunetDefaultValue13.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDefaultValue13.TabIndex = 54
        Me.txtAccunetDefaultValue13.TabStop = false
        Me.txtAccunetDefaultValue13.Text = "0"
        Me.txtAccunetDefaultValue13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAccunetDefaultValue13.WordWrap = false
        '
        'txtAccunetDefaultValue12
        '
        Me.txtAccunetDefaultValue12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDefaultValue12.Location = New System.Drawing.Point(803, 455)
        Me.txtAccunetDefaultValue12.Name = "txtAccunetDefaultValue12"
        Me.txtAccunetDefaultValue12.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDefaultValue12.TabIndex = 53
        Me.txtAccunetDefaultValue12.TabStop = false
        Me.txtAccunetDefaultValue12.Text = "0"
        Me.txtAccunetDefaultValue12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAccunetDefaultValue12.WordWrap = false
        '
        'txtAccunetDefaultValue11
        '
        Me.txtAccunetDefaultValue11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDefaultValue11.Location = New System.Drawing.Point(803, 426)
        Me.txtAccunetDefaultValue11.Name = "txtAccunetDefaultValue11"
        Me.txtAccunetDefaultValue11.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDefaultValue11.TabIndex = 52
        Me.txtAccunetDefaultValue11.TabStop = false
        Me.txtAccunetDefaultValue11.Text = "0"
        Me.txtAccunetDefaultValue11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAccunetDefaultValue11.WordWrap = false
        '
        'txtAccunetDefaultValue10
        '
        Me.txtAccunetDefaultValue10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDefaultValue10.Location = New System.Drawing.Point(803, 397)
        Me.txtAccunetDefaultValue10.Name = "txtAccunetDefaultValue10"
        Me.txtAccunetDefaultValue10.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDefaultValue10.TabIndex = 51
        Me.txtAccunetDefaultValue10.TabStop = false
        Me.txtAccunetDefaultValue10.Text = "0"
        Me.txtAccunetDefaultValue10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAccunetDefaultValue10.WordWrap = false
        '
        'txtAccunetDefaultValue9
        '
        Me.txtAccunetDefaultValue9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDefaultValue9.Location = New System.Drawing.Point(803, 368)
        Me.txtAccunetDefaultValue9.Name = "txtAccunetDefaultValue9"
        Me.txtAccunetDefaultValue9.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDefaultValue9.TabIndex = 50
        Me.txtAccunetDefaultValue9.TabStop = false
        Me.txtAccunetDefaultValue9.Text = "0"
        Me.txtAccunetDefaultValue9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAccunetDefaultValue9.WordWrap = false
        '
        'txtAccunetDefaultValue8
        '
        Me.txtAccunetDefaultValue8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDefaultValue8.Location = New System.Drawing.Point(803, 339)
        Me.txtAccunetDefaultValue8.Name = "txtAccunetDefaultValue8"
        Me.txtAccunetDefaultValue8.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDefaultValue8.TabIndex = 49
        Me.txtAccunetDefaultValue8.TabStop = false
        Me.txtAccunetDefaultValue8.Text = "0"
        Me.txtAccunetDefaultValue8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAccunetDefaultValue8.WordWrap = false
        '
        'txtAccunetDefaultValue7
        '
        Me.txtAccunetDefaultValue7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDefaultValue7.Location = New System.Drawing.Point(803, 310)
        Me.txtAccunetDefaultValue7.Name = "txtAccunetDefaultValue7"
        Me.txtAccunetDefaultValue7.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDefaultValue7.TabIndex = 48
        Me.txtAccunetDefaultValue7.TabStop = false
        Me.txtAccunetDefaultValue7.Text = "0"
        Me.txtAccunetDefaultValue7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAccunetDefaultValue7.WordWrap = false
        '
        'txtAccunetDefaultValue6
        '
        Me.txtAccunetDefaultValue6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDefaultValue6.Location = New System.Drawing.Point(803, 281)
        Me.txtAccunetDefaultValue6.Name = "txtAccunetDefaultValue6"
        Me.txtAccunetDefaultValue6.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDefaultValue6.TabIndex = 47
        Me.txtAccunetDefaultValue6.TabStop = false
        Me.txtAccunetDefaultValue6.Text = "0"
        Me.txtAccunetDefaultValue6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAccunetDefaultValue6.WordWrap = false
        '
        'txtAccunetDefaultValue5
        '
        Me.txtAccunetDefaultValue5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDefaultValue5.Location = New System.Drawing.Point(803, 252)
        Me.txtAccunetDefaultValue5.Name = "txtAccunetDefaultValue5"
        Me.txtAccunetDefaultValue5.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDefaultValue5.TabIndex = 46
        Me.txtAccunetDefaultValue5.TabStop = false
        Me.txtAccunetDefaultValue5.Text = "0"
        Me.txtAccunetDefaultValue5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAccunetDefaultValue5.WordWrap = false
        '
        'txtAccunetDefaultValue4
        '
        Me.txtAccunetDefaultValue4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDefaultValue4.Location = New System.Drawing.Point(803, 223)
        Me.txtAccunetDefaultValue4.Name = "txtAccunetDefaultValue4"
        Me.txtAccunetDefaultValue4.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDefaultValue4.TabIndex = 45
        Me.txtAccunetDefaultValue4.TabStop = false
        Me.txtAccunetDefaultValue4.Text = "0"
        Me.txtAccunetDefaultValue4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAccunetDefaultValue4.WordWrap = false
        '
        'txtAccunetDefaultValue3
        '
        Me.txtAccunetDefaultValue3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDefaultValue3.Location = New System.Drawing.Point(803, 194)
        Me.txtAccunetDefaultValue3.Name = "txtAccunetDefaultValue3"
        Me.txtAccunetDefaultValue3.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDefaultValue3.TabIndex = 44
        Me.txtAccunetDefaultValue3.TabStop = false
        Me.txtAccunetDefaultValue3.Text = "0"
        Me.txtAccunetDefaultValue3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAccunetDefaultValue3.WordWrap = false
        '
        'txtAccunetDefaultValue2
        '
        Me.txtAccunetDefaultValue2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDefaultValue2.Location = New System.Drawing.Point(803, 165)
        Me.txtAccunetDefaultValue2.Name = "txtAccunetDefaultValue2"
        Me.txtAccunetDefaultValue2.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDefaultValue2.TabIndex = 43
        Me.txtAccunetDefaultValue2.TabStop = false
        Me.txtAccunetDefaultValue2.Text = "0"
        Me.txtAccunetDefaultValue2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAccunetDefaultValue2.WordWrap = false
        '
        'txtAccunetDefaultValue1
        '
        Me.txtAccunetDefaultValue1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDefaultValue1.Location = New System.Drawing.Point(803, 136)
        Me.txtAccunetDefaultValue1.Name = "txtAccunetDefaultValue1"
        Me.txtAccunetDefaultValue1.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDefaultValue1.TabIndex = 42
        Me.txtAccunetDefaultValue1.TabStop = false
        Me.txtAccunetDefaultValue1.Text = "0"
        Me.txtAccunetDefaultValue1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAccunetDefaultValue1.WordWrap = false
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label21.Location = New System.Drawing.Point(328, 96)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(68, 37)
        Me.Label21.TabIndex = 82
        Me.Label21.Text = "Accunet"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ID"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblOfflineValues
        '
        Me.lblOfflineValues.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblOfflineValues.Location = New System.Drawing.Point(804, 99)
        Me.lblOfflineValues.Name = "lblOfflineValues"
        Me.lblOfflineValues.Size = New System.Drawing.Size(100, 36)
        Me.lblOfflineValues.TabIndex = 83
        Me.lblOfflineValues.Text = "Offline"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Volume"
        Me.lblOfflineValues.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnAccunetId1Config
        '
        Me.btnAccunetId1Config.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnAccunetId1Config.Location = New System.Drawing.Point(3, 8)
        Me.btnAccunetId1Config.Name = "btnAccunetId1Config"
        Me.btnAccunetId1Config.Size = New System.Drawing.Size(288, 23)
        Me.btnAccunetId1Config.TabIndex = 84
        Me.btnAccunetId1Config.TabStop = false
        Me.btnAccunetId1Config.Text = "Configure Connected Device As  ID 1"
        Me.btnAccunetId1Config.UseVisualStyleBackColor = true
        '
        'btnAccunetId2Config
        '
        Me.btnAccunetId2Config.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnAccunetId2Config.Location = New System.Drawing.Point(3, 38)
        Me.btnAccunetId2Config.Name = "btnAccunetId2Config"
        Me.btnAccunetId2Config.Size = New System.Drawing.Size(288, 23)
        Me.btnAccunetId2Config.TabIndex = 85
        Me.btnAccunetId2Config.TabStop = false
        Me.btnAccunetId2Config.Text = "Configure Connected Device As  ID 2"
        Me.btnAccunetId2Config.UseVisualStyleBackColor = true
        '
        'btnAccunetId4Config
        '
        Me.btnAccunetId4Config.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnAccunetId4Config.Location = New System.Drawing.Point(3, 96)
        Me.btnAccunetId4Config.Name = "btnAccunetId4Config"
        Me.btnAccunetId4Config.Size = New System.Drawing.Size(288, 23)
        Me.btnAccunetId4Config.TabIndex = 87
        Me.btnAccunetId4Config.TabStop = false
        Me.btnAccunetId4Config.Text = "Configure Connected Device As  ID 4"
        Me.btnAccunetId4Config.UseVisualStyleBackColor = true
        '
        'btnAccunetId3Config
        '
        Me.btnAccunetId3Config.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnAccunetId3Config.Location = New System.Drawing.Point(3, 67)
        Me.btnAccunetId3Config.Name = "btnAccunetId3Config"
        Me.btnAccunetId3Config.Size = New System.Drawing.Size(288, 23)
        Me.btnAccunetId3Config.TabIndex = 86
        Me.btnAccunetId3Config.TabStop = false
        Me.btnAccunetId3Config.Text = "Configure Connected Device As  ID 3"
        Me.btnAccunetId3Config.UseVisualStyleBackColor = true
        '
        'btnAccunetId8Config
        '
        Me.btnAccunetId8Config.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnAccunetId8Config.Location = New System.Drawing.Point(3, 212)
        Me.btnAccunetId8Config.Name = "btnAccunetId8Config"
        Me.btnAccunetId8Config.Size = New System.Drawing.Size(288, 23)
        Me.btnAccunetId8Config.TabIndex = 91
        Me.btnAccunetId8Config.TabStop = false
        Me.btnAccunetId8Config.Text = "Configure Connected Device As  ID 8"
        Me.btnAccunetId8Config.UseVisualStyleBackColor = true
        '
        'btnAccunetId7Config
        '
        Me.btnAccunetId7Config.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnAccunetId7Config.Location = New System.Drawing.Point(3, 183)
        Me.btnAccunetId7Config.Name = "btnAccunetId7Config"
        Me.btnAccunetId7Config.Size = New System.Drawing.Size(288, 23)
        Me.btnAccunetId7Config.TabIndex = 90
        Me.btnAccunetId7Config.TabStop = false
        Me.btnAccunetId7Config.Text = "Configure Connected Device As  ID 7"
        Me.btnAccunetId7Config.UseVisualStyleBackColor = true
        '
        'btnAccunetId6Config
        '
        Me.btnAccunetId6Config.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnAccunetId6Config.Location = New System.Drawing.Point(3, 154)
        Me.btnAccunetId6Config.Name = "btnAccunetId6Config"
        Me.btnAccunetId6Config.Size = New System.Drawing.Size(288, 23)
        Me.btnAccunetId6Config.TabIndex = 89
        Me.btnAccunetId6Config.TabStop = false
        Me.btnAccunetId6Config.Text = "Configure Connected Device As  ID 6"
        Me.btnAccunetId6Config.UseVisualStyleBackColor = true
        '
        'btnAccunetId5Config
        '
        Me.btnAccunetId5Config.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnAccunetId5Config.Location = New System.Drawing.Point(3, 124)
        Me.btnAccunetId5Config.Name = "btnAccunetId5Config"
        Me.btnAccunetId5Config.Size = New System.Drawing.Size(288, 23)
        Me.btnAccunetId5Config.TabIndex = 88
        Me.btnAccunetId5Config.TabStop = false
        Me.btnAccunetId5Config.Text = "Configure Connected Device As  ID 5"
        Me.btnAccunetId5Config.UseVisualStyleBackColor = true
        '
        'btnAccunetId16Config
        '
        Me.btnAccunetId16Config.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnAccunetId16Config.Location = New System.Drawing.Point(3, 443)
        Me.btnAccunetId16Config.Name = "btnAccunetId16Config"
        Me.btnAccunetId16Config.Size = New System.Drawing.Size(288, 23)
        Me.btnAccunetId16Config.TabIndex = 99
        Me.btnAccunetId16Config.TabStop = false
        Me.btnAccunetId16Config.Text = "Configure Connected Device As  ID 16"
        Me.btnAccunetId16Config.UseVisualStyleBackColor = true
        '
        'btnAccunetId15Config
        '
        Me.btnAccunetId15Config.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnAccunetId15Config.Location = New System.Drawing.Point(3, 414)
        Me.btnAccunetId15Config.Name = "btnAccunetId15Config"
        Me.btnAccunetId15Config.Size = New System.Drawing.Size(288, 23)
        Me.btnAccunetId15Config.TabIndex = 98
        Me.btnAccunetId15Config.TabStop = false
        Me.btnAccunetId15Config.Text = "Configure Connected Device As  ID 15"
        Me.btnAccunetId15Config.UseVisualStyleBackColor = true
        '
        'btnAccunetId14Config
        '
        Me.btnAccunetId14Config.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnAccunetId14Config.Location = New System.Drawing.Point(3, 385)
        Me.btnAccunetId14Config.Name = "btnAccunetId14Config"
        Me.btnAccunetId14Config.Size = New System.Drawing.Size(288, 23)
        Me.btnAccunetId14Config.TabIndex = 97
        Me.btnAccunetId14Config.TabStop = false
        Me.btnAccunetId14Config.Text = "Configure Connected Device As  ID 14"
        Me.btnAccunetId14Config.UseVisualStyleBackColor = true
        '
        'btnAccunetId13Config
        '
        Me.btnAccunetId13Config.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnAccunetId13Config.Location = New System.Drawing.Point(3, 356)
        Me.btnAccunetId13Config.Name = "btnAccunetId13Config"
        Me.btnAccunetId13Config.Size = New System.Drawing.Size(288, 23)
        Me.btnAccunetId13Config.TabIndex = 96
        Me.btnAccunetId13Config.TabStop = false
        Me.btnAccunetId13Config.Text = "Configure Connected Device As  ID 13"
        Me.btnAccunetId13Config.UseVisualStyleBackColor = true
        '
        'btnAccunetId12Config
        '
        Me.btnAccunetId12Config.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnAccunetId12Config.Location = New System.Drawing.Point(3, 327)
        Me.btnAccunetId12Config.Name = "btnAccunetId12Config"
        Me.btnAccunetId12Config.Size = New System.Drawing.Size(288, 23)
        Me.btnAccunetId12Config.TabIndex = 95
        Me.btnAccunetId12Config.TabStop = false
        Me.btnAccunetId12Config.Text = "Configure Connected Device As  ID 12"
        Me.btnAccunetId12Config.UseVisualStyleBackColor = true
        '
        'btnAccunetId11Config
        '
        Me.btnAccunetId11Config.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnAccunetId11Config.Location = New System.Drawing.Point(3, 298)
        Me.btnAccunetId11Config.Name = "btnAccunetId11Config"
        Me.btnAccunetId11Config.Size = New System.Drawing.Size(288, 23)
        Me.btnAccunetId11Config.TabIndex = 94
        Me.btnAccunetId11Config.TabStop = false
        Me.btnAccunetId11Config.Text = "Configure Connected Device As  ID 11"
        Me.btnAccunetId11Config.UseVisualStyleBackColor = true
        '
        'btnAccunetId10Config
        '
        Me.btnAccunetId10Config.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnAccunetId10Config.Location = New System.Drawing.Point(3, 269)
        Me.btnAccunetId10Config.Name = "btnAccunetId10Config"
        Me.btnAccunetId10Config.Size = New System.Drawing.Size(288, 23)
        Me.btnAccunetId10Config.TabIndex = 93
        Me.btnAccunetId10Config.TabStop = false
        Me.btnAccunetId10Config.Text = "Configure Connected Device As  ID 10"
        Me.btnAccunetId10Config.UseVisualStyleBackColor = true
        '
        'btnAccunetId9Config
        '
        Me.btnAccunetId9Config.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnAccunetId9Config.Location = New System.Drawing.Point(3, 240)
        Me.btnAccunetId9Config.Name = "btnAccunetId9Config"
        Me.btnAccunetId9Config.Size = New System.Drawing.Size(288, 23)
        Me.btnAccunetId9Config.TabIndex = 92
        Me.btnAccunetId9Config.TabStop = false
        Me.btnAccunetId9Config.Text = "Configure Connected Device As  ID 9"
        Me.btnAccunetId9Config.UseVisualStyleBackColor = true
        '
        'btnAccunetId20Config
        '
        Me.btnAccunetId20Config.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnAccunetId20Config.Location = New System.Drawing.Point(3, 560)
        Me.btnAccunetId20Config.Name = "btnAccunetId20Config"
        Me.btnAccunetId20Config.Size = New System.Drawing.Size(288, 23)
        Me.btnAccunetId20Config.TabIndex = 103
        Me.btnAccunetId20Config.TabStop = false
        Me.btnAccunetId20Config.Text = "Configure Connected Device As  ID 20"
        Me.btnAccunetId20Config.UseVisualStyleBackColor = true
        '
        'btnAccunetId19Config
        '
        Me.btnAccunetId19Config.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnAccunetId19Config.Location = New System.Drawing.Point(3, 531)
        Me.btnAccunetId19Config.Name = "btnAccunetId19Config"
        Me.btnAccunetId19Config.Size = New System.Drawing.Size(288, 23)
        Me.btnAccunetId19Config.TabIndex = 102
        Me.btnAccunetId19Config.TabStop = false
        Me.btnAccunetId19Config.Text = "Configure Connected Device As  ID 19"
        Me.btnAccunetId19Config.UseVisualStyleBackColor = true
        '
        'btnAccunetId18Config
        '
        Me.btnAccunetId18Config.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnAccunetId18Config.Location = New System.Drawing.Point(3, 502)
        Me.btnAccunetId18Config.Name = "btnAccunetId18Config"
        Me.btnAccunetId18Config.Size = New System.Drawing.Size(288, 23)
        Me.btnAccunetId18Config.TabIndex = 101
        Me.btnAccunetId18Config.TabStop = false
        Me.btnAccunetId18Config.Text = "Configure Connected Device As  ID 18"
        Me.btnAccunetId18Config.UseVisualStyleBackColor = true
        '
        'btnAccunetId17Config
        '
        Me.btnAccunetId17Config.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnAccunetId17Config.Location = New System.Drawing.Point(3, 472)
        Me.btnAccunetId17Config.Name = "btnAccunetId17Config"
        Me.btnAccunetId17Config.Size = New System.Drawing.Size(288, 23)
        Me.btnAccunetId17Config.TabIndex = 100
        Me.btnAccunetId17Config.TabStop = false
        Me.btnAccunetId17Config.Text = "Configure Connected Device As  ID 17"
        Me.btnAccunetId17Config.UseVisualStyleBackColor = true
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label1.Location = New System.Drawing.Point(401, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 36)
        Me.Label1.TabIndex = 124
        Me.Label1.Text = "ESN"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAccunetDevice20Esn
        '
        Me.txtAccunetDevice20Esn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice20Esn.Location = New System.Drawing.Point(78, 3)
        Me.txtAccunetDevice20Esn.Name = "txtAccunetDevice20Esn"
        Me.txtAccunetDevice20Esn.ReadOnly = true
        Me.txtAccunetDevice20Esn.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDevice20Esn.TabIndex = 123
        Me.txtAccunetDevice20Esn.TabStop = false
        Me.txtAccunetDevice20Esn.Text = "- - -"
        Me.txtAccunetDevice20Esn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice19Esn
        '
        Me.txtAccunetDevice19Esn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice19Esn.Location = New System.Drawing.Point(78, 3)
        Me.txtAccunetDevice19Esn.Name = "txtAccunetDevice19Esn"
        Me.txtAccunetDevice19Esn.ReadOnly = true
        Me.txtAccunetDevice19Esn.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDevice19Esn.TabIndex = 122
        Me.txtAccunetDevice19Esn.TabStop = false
        Me.txtAccunetDevice19Esn.Text = "- - -"
        Me.txtAccunetDevice19Esn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice18Esn
        '
        Me.txtAccunetDevice18Esn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice18Esn.Location = New System.Drawing.Point(78, 3)
        Me.txtAccunetDevice18Esn.Name = "txtAccunetDevice18Esn"
        Me.txtAccunetDevice18Esn.ReadOnly = true
        Me.txtAccunetDevice18Esn.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDevice18Esn.TabIndex = 121
        Me.txtAccunetDevice18Esn.TabStop = false
        Me.txtAccunetDevice18Esn.Text = "- - -"
        Me.txtAccunetDevice18Esn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice17Esn
        '
        Me.txtAccunetDevice17Esn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice17Esn.Location = New System.Drawing.Point(78, 3)
        Me.txtAccunetDevice17Esn.Name = "txtAccunetDevice17Esn"
        Me.txtAccunetDevice17Esn.ReadOnly = true
        Me.txtAccunetDevice17Esn.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDevice17Esn.TabIndex = 120
        Me.txtAccunetDevice17Esn.TabStop = false
        Me.txtAccunetDevice17Esn.Text = "- - -"
        Me.txtAccunetDevice17Esn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice16Esn
        '
        Me.txtAccunetDevice16Esn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice16Esn.Location = New System.Drawing.Point(78, 3)
        Me.txtAccunetDevice16Esn.Name = "txtAccunetDevice16Esn"
        Me.txtAccunetDevice16Esn.ReadOnly = true
        Me.txtAccunetDevice16Esn.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDevice16Esn.TabIndex = 119
        Me.txtAccunetDevice16Esn.TabStop = false
        Me.txtAccunetDevice16Esn.Text = "- - -"
        Me.txtAccunetDevice16Esn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice15Esn
        '
        Me.txtAccunetDevice15Esn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice15Esn.Location = New System.Drawing.Point(78, 3)
        Me.txtAccunetDevice15Esn.Name = "txtAccunetDevice15Esn"
        Me.txtAccunetDevice15Esn.ReadOnly = true
        Me.txtAccunetDevice15Esn.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDevice15Esn.TabIndex = 118
        Me.txtAccunetDevice15Esn.TabStop = false
        Me.txtAccunetDevice15Esn.Text = "- - -"
        Me.txtAccunetDevice15Esn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice14Esn
        '
        Me.txtAccunetDevice14Esn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice14Esn.Location = New System.Drawing.Point(78, 3)
        Me.txtAccunetDevice14Esn.Name = "txtAccunetDevice14Esn"
        Me.txtAccunetDevice14Esn.ReadOnly = true
        Me.txtAccunetDevice14Esn.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDevice14Esn.TabIndex = 117
        Me.txtAccunetDevice14Esn.TabStop = false
        Me.txtAccunetDevice14Esn.Text = "- - -"
        Me.txtAccunetDevice14Esn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice13Esn
        '
        Me.txtAccunetDevice13Esn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice13Esn.Location = New System.Drawing.Point(78, 3)
        Me.txtAccunetDevice13Esn.Name = "txtAccunetDevice13Esn"
        Me.txtAccunetDevice13Esn.ReadOnly = true
        Me.txtAccunetDevice13Esn.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDevice13Esn.TabIndex = 116
        Me.txtAccunetDevice13Esn.TabStop = false
        Me.txtAccunetDevice13Esn.Text = "- - -"
        Me.txtAccunetDevice13Esn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice12Esn
        '
        Me.txtAccunetDevice12Esn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice12Esn.Location = New System.Drawing.Point(78, 3)
        Me.txtAccunetDevice12Esn.Name = "txtAccunetDevice12Esn"
        Me.txtAccunetDevice12Esn.ReadOnly = true
        Me.txtAccunetDevice12Esn.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDevice12Esn.TabIndex = 115
        Me.txtAccunetDevice12Esn.TabStop = false
        Me.txtAccunetDevice12Esn.Text = "- - -"
        Me.txtAccunetDevice12Esn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice11Esn
        '
        Me.txtAccunetDevice11Esn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice11Esn.Location = New System.Drawing.Point(78, 3)
        Me.txtAccunetDevice11Esn.Name = "txtAccunetDevice11Esn"
        Me.txtAccunetDevice11Esn.ReadOnly = true
        Me.txtAccunetDevice11Esn.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDevice11Esn.TabIndex = 114
        Me.txtAccunetDevice11Esn.TabStop = false
        Me.txtAccunetDevice11Esn.Text = "- - -"
        Me.txtAccunetDevice11Esn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice10Esn
        '
        Me.txtAccunetDevice10Esn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice10Esn.Location = New System.Drawing.Point(78, 3)
        Me.txtAccunetDevice10Esn.Name = "txtAccunetDevice10Esn"
        Me.txtAccunetDevice10Esn.ReadOnly = true
        Me.txtAccunetDevice10Esn.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDevice10Esn.TabIndex = 113
        Me.txtAccunetDevice10Esn.TabStop = false
        Me.txtAccunetDevice10Esn.Text = "- - -"
        Me.txtAccunetDevice10Esn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice9Esn
        '
        Me.txtAccunetDevice9Esn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice9Esn.Location = New System.Drawing.Point(78, 3)
        Me.txtAccunetDevice9Esn.Name = "txtAccunetDevice9Esn"
        Me.txtAccunetDevice9Esn.ReadOnly = true
        Me.txtAccunetDevice9Esn.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDevice9Esn.TabIndex = 112
        Me.txtAccunetDevice9Esn.TabStop = false
        Me.txtAccunetDevice9Esn.Text = "- - -"
        Me.txtAccunetDevice9Esn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice8Esn
        '
        Me.txtAccunetDevice8Esn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice8Esn.Location = New System.Drawing.Point(78, 3)
        Me.txtAccunetDevice8Esn.Name = "txtAccunetDevice8Esn"
        Me.txtAccunetDevice8Esn.ReadOnly = true
        Me.txtAccunetDevice8Esn.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDevice8Esn.TabIndex = 111
        Me.txtAccunetDevice8Esn.TabStop = false
        Me.txtAccunetDevice8Esn.Text = "- - -"
        Me.txtAccunetDevice8Esn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice7Esn
        '
        Me.txtAccunetDevice7Esn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice7Esn.Location = New System.Drawing.Point(78, 3)
        Me.txtAccunetDevice7Esn.Name = "txtAccunetDevice7Esn"
        Me.txtAccunetDevice7Esn.ReadOnly = true
        Me.txtAccunetDevice7Esn.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDevice7Esn.TabIndex = 110
        Me.txtAccunetDevice7Esn.TabStop = false
        Me.txtAccunetDevice7Esn.Text = "- - -"
        Me.txtAccunetDevice7Esn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice6Esn
        '
        Me.txtAccunetDevice6Esn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice6Esn.Location = New System.Drawing.Point(78, 3)
        Me.txtAccunetDevice6Esn.Name = "txtAccunetDevice6Esn"
        Me.txtAccunetDevice6Esn.ReadOnly = true
        Me.txtAccunetDevice6Esn.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDevice6Esn.TabIndex = 109
        Me.txtAccunetDevice6Esn.TabStop = false
        Me.txtAccunetDevice6Esn.Text = "- - -"
        Me.txtAccunetDevice6Esn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice5Esn
        '
        Me.txtAccunetDevice5Esn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice5Esn.Location = New System.Drawing.Point(78, 2)
        Me.txtAccunetDevice5Esn.Name = "txtAccunetDevice5Esn"
        Me.txtAccunetDevice5Esn.ReadOnly = true
        Me.txtAccunetDevice5Esn.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDevice5Esn.TabIndex = 108
        Me.txtAccunetDevice5Esn.TabStop = false
        Me.txtAccunetDevice5Esn.Text = "- - -"
        Me.txtAccunetDevice5Esn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice4Esn
        '
        Me.txtAccunetDevice4Esn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice4Esn.Location = New System.Drawing.Point(78, 3)
        Me.txtAccunetDevice4Esn.Name = "txtAccunetDevice4Esn"
        Me.txtAccunetDevice4Esn.ReadOnly = true
        Me.txtAccunetDevice4Esn.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDevice4Esn.TabIndex = 107
        Me.txtAccunetDevice4Esn.TabStop = false
        Me.txtAccunetDevice4Esn.Text = "- - -"
        Me.txtAccunetDevice4Esn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice3Esn
        '
        Me.txtAccunetDevice3Esn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice3Esn.Location = New System.Drawing.Point(78, 3)
        Me.txtAccunetDevice3Esn.Name = "txtAccunetDevice3Esn"
        Me.txtAccunetDevice3Esn.ReadOnly = true
        Me.txtAccunetDevice3Esn.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDevice3Esn.TabIndex = 106
        Me.txtAccunetDevice3Esn.TabStop = false
        Me.txtAccunetDevice3Esn.Text = "- - -"
        Me.txtAccunetDevice3Esn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice2Esn
        '
        Me.txtAccunetDevice2Esn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice2Esn.Location = New System.Drawing.Point(78, 3)
        Me.txtAccunetDevice2Esn.Name = "txtAccunetDevice2Esn"
        Me.txtAccunetDevice2Esn.ReadOnly = true
        Me.txtAccunetDevice2Esn.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDevice2Esn.TabIndex = 105
        Me.txtAccunetDevice2Esn.TabStop = false
        Me.txtAccunetDevice2Esn.Text = "- - -"
        Me.txtAccunetDevice2Esn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice1Esn
        '
        Me.txtAccunetDevice1Esn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice1Esn.Location = New System.Drawing.Point(78, 3)
        Me.txtAccunetDevice1Esn.Name = "txtAccunetDevice1Esn"
        Me.txtAccunetDevice1Esn.ReadOnly = true
        Me.txtAccunetDevice1Esn.Size = New System.Drawing.Size(100, 22)
        Me.txtAccunetDevice1Esn.TabIndex = 104
        Me.txtAccunetDevice1Esn.TabStop = false
        Me.txtAccunetDevice1Esn.Text = "- - -"
        Me.txtAccunetDevice1Esn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label2.Location = New System.Drawing.Point(507, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(291, 36)
        Me.Label2.TabIndex = 145
        Me.Label2.Text = "Tag"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAccunetDevice20Tag
        '
        Me.txtAccunetDevice20Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice20Tag.Location = New System.Drawing.Point(184, 3)
        Me.txtAccunetDevice20Tag.Name = "txtAccunetDevice20Tag"
        Me.txtAccunetDevice20Tag.ReadOnly = true
        Me.txtAccunetDevice20Tag.Size = New System.Drawing.Size(291, 22)
        Me.txtAccunetDevice20Tag.TabIndex = 144
        Me.txtAccunetDevice20Tag.TabStop = false
        Me.txtAccunetDevice20Tag.Text = "- - -"
        Me.txtAccunetDevice20Tag.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice19Tag
        '
        Me.txtAccunetDevice19Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice19Tag.Location = New System.Drawing.Point(184, 3)
        Me.txtAccunetDevice19Tag.Name = "txtAccunetDevice19Tag"
        Me.txtAccunetDevice19Tag.ReadOnly = true
        Me.txtAccunetDevice19Tag.Size = New System.Drawing.Size(291, 22)
        Me.txtAccunetDevice19Tag.TabIndex = 143
        Me.txtAccunetDevice19Tag.TabStop = false
        Me.txtAccunetDevice19Tag.Text = "- - -"
        Me.txtAccunetDevice19Tag.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice18Tag
        '
        Me.txtAccunetDevice18Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice18Tag.Location = New System.Drawing.Point(184, 3)
        Me.txtAccunetDevice18Tag.Name = "txtAccunetDevice18Tag"
        Me.txtAccunetDevice18Tag.ReadOnly = true
        Me.txtAccunetDevice18Tag.Size = New System.Drawing.Size(291, 22)
        Me.txtAccunetDevice18Tag.TabIndex = 142
        Me.txtAccunetDevice18Tag.TabStop = false
        Me.txtAccunetDevice18Tag.Text = "- - -"
        Me.txtAccunetDevice18Tag.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice17Tag
        '
        Me.txtAccunetDevice17Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice17Tag.Location = New System.Drawing.Point(184, 3)
        Me.txtAccunetDevice17Tag.Name = "txtAccunetDevice17Tag"
        Me.txtAccunetDevice17Tag.ReadOnly = true
        Me.txtAccunetDevice17Tag.Size = New System.Drawing.Size(291, 22)
        Me.txtAccunetDevice17Tag.TabIndex = 141
        Me.txtAccunetDevice17Tag.TabStop = false
        Me.txtAccunetDevice17Tag.Text = "- - -"
        Me.txtAccunetDevice17Tag.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice16Tag
        '
        Me.txtAccunetDevice16Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice16Tag.Location = New System.Drawing.Point(184, 3)
        Me.txtAccunetDevice16Tag.Name = "txtAccunetDevice16Tag"
        Me.txtAccunetDevice16Tag.ReadOnly = true
        Me.txtAccunetDevice16Tag.Size = New System.Drawing.Size(291, 22)
        Me.txtAccunetDevice16Tag.TabIndex = 140
        Me.txtAccunetDevice16Tag.TabStop = false
        Me.txtAccunetDevice16Tag.Text = "- - -"
        Me.txtAccunetDevice16Tag.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice15Tag
        '
        Me.txtAccunetDevice15Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice15Tag.Location = New System.Drawing.Point(184, 3)
        Me.txtAccunetDevice15Tag.Name = "txtAccunetDevice15Tag"
        Me.txtAccunetDevice15Tag.ReadOnly = true
        Me.txtAccunetDevice15Tag.Size = New System.Drawing.Size(291, 22)
        Me.txtAccunetDevice15Tag.TabIndex = 139
        Me.txtAccunetDevice15Tag.TabStop = false
        Me.txtAccunetDevice15Tag.Text = "- - -"
        Me.txtAccunetDevice15Tag.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice14Tag
        '
        Me.txtAccunetDevice14Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice14Tag.Location = New System.Drawing.Point(184, 3)
        Me.txtAccunetDevice14Tag.Name = "txtAccunetDevice14Tag"
        Me.txtAccunetDevice14Tag.ReadOnly = true
        Me.txtAccunetDevice14Tag.Size = New System.Drawing.Size(291, 22)
        Me.txtAccunetDevice14Tag.TabIndex = 138
        Me.txtAccunetDevice14Tag.TabStop = false
        Me.txtAccunetDevice14Tag.Text = "- - -"
        Me.txtAccunetDevice14Tag.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice13Tag
        '
        Me.txtAccunetDevice13Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice13Tag.Location = New System.Drawing.Point(184, 3)
        Me.txtAccunetDevice13Tag.Name = "txtAccunetDevice13Tag"
        Me.txtAccunetDevice13Tag.ReadOnly = true
        Me.txtAccunetDevice13Tag.Size = New System.Drawing.Size(291, 22)
        Me.txtAccunetDevice13Tag.TabIndex = 137
        Me.txtAccunetDevice13Tag.TabStop = false
        Me.txtAccunetDevice13Tag.Text = "- - -"
        Me.txtAccunetDevice13Tag.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice12Tag
        '
        Me.txtAccunetDevice12Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice12Tag.Location = New System.Drawing.Point(184, 3)
        Me.txtAccunetDevice12Tag.Name = "txtAccunetDevice12Tag"
        Me.txtAccunetDevice12Tag.ReadOnly = true
        Me.txtAccunetDevice12Tag.Size = New System.Drawing.Size(291, 22)
        Me.txtAccunetDevice12Tag.TabIndex = 136
        Me.txtAccunetDevice12Tag.TabStop = false
        Me.txtAccunetDevice12Tag.Text = "- - -"
        Me.txtAccunetDevice12Tag.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice11Tag
        '
        Me.txtAccunetDevice11Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice11Tag.Location = New System.Drawing.Point(184, 3)
        Me.txtAccunetDevice11Tag.Name = "txtAccunetDevice11Tag"
        Me.txtAccunetDevice11Tag.ReadOnly = true
        Me.txtAccunetDevice11Tag.Size = New System.Drawing.Size(291, 22)
        Me.txtAccunetDevice11Tag.TabIndex = 135
        Me.txtAccunetDevice11Tag.TabStop = false
        Me.txtAccunetDevice11Tag.Text = "- - -"
        Me.txtAccunetDevice11Tag.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice10Tag
        '
        Me.txtAccunetDevice10Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice10Tag.Location = New System.Drawing.Point(184, 3)
        Me.txtAccunetDevice10Tag.Name = "txtAccunetDevice10Tag"
        Me.txtAccunetDevice10Tag.ReadOnly = true
        Me.txtAccunetDevice10Tag.Size = New System.Drawing.Size(291, 22)
        Me.txtAccunetDevice10Tag.TabIndex = 134
        Me.txtAccunetDevice10Tag.TabStop = false
        Me.txtAccunetDevice10Tag.Text = "- - -"
        Me.txtAccunetDevice10Tag.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice9Tag
        '
        Me.txtAccunetDevice9Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice9Tag.Location = New System.Drawing.Point(184, 3)
        Me.txtAccunetDevice9Tag.Name = "txtAccunetDevice9Tag"
        Me.txtAccunetDevice9Tag.ReadOnly = true
        Me.txtAccunetDevice9Tag.Size = New System.Drawing.Size(291, 22)
        Me.txtAccunetDevice9Tag.TabIndex = 133
        Me.txtAccunetDevice9Tag.TabStop = false
        Me.txtAccunetDevice9Tag.Text = "- - -"
        Me.txtAccunetDevice9Tag.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice8Tag
        '
        Me.txtAccunetDevice8Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice8Tag.Location = New System.Drawing.Point(184, 3)
        Me.txtAccunetDevice8Tag.Name = "txtAccunetDevice8Tag"
        Me.txtAccunetDevice8Tag.ReadOnly = true
        Me.txtAccunetDevice8Tag.Size = New System.Drawing.Size(291, 22)
        Me.txtAccunetDevice8Tag.TabIndex = 132
        Me.txtAccunetDevice8Tag.TabStop = false
        Me.txtAccunetDevice8Tag.Text = "- - -"
        Me.txtAccunetDevice8Tag.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice7Tag
        '
        Me.txtAccunetDevice7Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice7Tag.Location = New System.Drawing.Point(184, 3)
        Me.txtAccunetDevice7Tag.Name = "txtAccunetDevice7Tag"
        Me.txtAccunetDevice7Tag.ReadOnly = true
        Me.txtAccunetDevice7Tag.Size = New System.Drawing.Size(291, 22)
        Me.txtAccunetDevice7Tag.TabIndex = 131
        Me.txtAccunetDevice7Tag.TabStop = false
        Me.txtAccunetDevice7Tag.Text = "- - -"
        Me.txtAccunetDevice7Tag.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice6Tag
        '
        Me.txtAccunetDevice6Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice6Tag.Location = New System.Drawing.Point(184, 3)
        Me.txtAccunetDevice6Tag.Name = "txtAccunetDevice6Tag"
        Me.txtAccunetDevice6Tag.ReadOnly = true
        Me.txtAccunetDevice6Tag.Size = New System.Drawing.Size(291, 22)
        Me.txtAccunetDevice6Tag.TabIndex = 130
        Me.txtAccunetDevice6Tag.TabStop = false
        Me.txtAccunetDevice6Tag.Text = "- - -"
        Me.txtAccunetDevice6Tag.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice5Tag
        '
        Me.txtAccunetDevice5Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice5Tag.Location = New System.Drawing.Point(184, 2)
        Me.txtAccunetDevice5Tag.Name = "txtAccunetDevice5Tag"
        Me.txtAccunetDevice5Tag.ReadOnly = true
        Me.txtAccunetDevice5Tag.Size = New System.Drawing.Size(291, 22)
        Me.txtAccunetDevice5Tag.TabIndex = 129
        Me.txtAccunetDevice5Tag.TabStop = false
        Me.txtAccunetDevice5Tag.Text = "- - -"
        Me.txtAccunetDevice5Tag.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice4Tag
        '
        Me.txtAccunetDevice4Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice4Tag.Location = New System.Drawing.Point(184, 3)
        Me.txtAccunetDevice4Tag.Name = "txtAccunetDevice4Tag"
        Me.txtAccunetDevice4Tag.ReadOnly = true
        Me.txtAccunetDevice4Tag.Size = New System.Drawing.Size(291, 22)
        Me.txtAccunetDevice4Tag.TabIndex = 128
        Me.txtAccunetDevice4Tag.TabStop = false
        Me.txtAccunetDevice4Tag.Text = "- - -"
        Me.txtAccunetDevice4Tag.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice3Tag
        '
        Me.txtAccunetDevice3Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice3Tag.Location = New System.Drawing.Point(184, 3)
        Me.txtAccunetDevice3Tag.Name = "txtAccunetDevice3Tag"
        Me.txtAccunetDevice3Tag.ReadOnly = true
        Me.txtAccunetDevice3Tag.Size = New System.Drawing.Size(291, 22)
        Me.txtAccunetDevice3Tag.TabIndex = 127
        Me.txtAccunetDevice3Tag.TabStop = false
        Me.txtAccunetDevice3Tag.Text = "- - -"
        Me.txtAccunetDevice3Tag.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice2Tag
        '
        Me.txtAccunetDevice2Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice2Tag.Location = New System.Drawing.Point(184, 3)
        Me.txtAccunetDevice2Tag.Name = "txtAccunetDevice2Tag"
        Me.txtAccunetDevice2Tag.ReadOnly = true
        Me.txtAccunetDevice2Tag.Size = New System.Drawing.Size(291, 22)
        Me.txtAccunetDevice2Tag.TabIndex = 126
        Me.txtAccunetDevice2Tag.TabStop = false
        Me.txtAccunetDevice2Tag.Text = "- - -"
        Me.txtAccunetDevice2Tag.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAccunetDevice1Tag
        '
        Me.txtAccunetDevice1Tag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtAccunetDevice1Tag.Location = New System.Drawing.Point(184, 3)
        Me.txtAccunetDevice1Tag.Name = "txtAccunetDevice1Tag"
        Me.txtAccunetDevice1Tag.ReadOnly = true
        Me.txtAccunetDevice1Tag.Size = New System.Drawing.Size(291, 22)
        Me.txtAccunetDevice1Tag.TabIndex = 125
        Me.txtAccunetDevice1Tag.TabStop = false
        Me.txtAccunetDevice1Tag.Text = "- - -"
        Me.txtAccunetDevice1Tag.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'tmr500
        '
        Me.tmr500.Enabled = true
        Me.tmr500.Interval = 500
        '
        'lblEnterOfflineValues
        '
        Me.lblEnterOfflineValues.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblEnterOfflineValues.ForeColor = System.Drawing.Color.Red
        Me.lblEnterOfflineValues.Location = New System.Drawing.Point(802, 50)
        Me.lblEnterOfflineValues.Name = "lblEnterOfflineValues"
        Me.lblEnterOfflineValues.Size = New System.Drawing.Size(101, 86)
        Me.lblEnterOfflineValues.TabIndex = 149
        Me.lblEnterOfflineValues.Text = "Please Enter"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Offline Values"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"For Each Of"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"The Devices"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"v   v   v   v   v"
        Me.lblEnterOfflineValues.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'pnlConfigurationButtons
        '
        Me.pnlConfigurationButtons.Controls.Add(Me.btnAccunetId2Config)
        Me.pnlConfigurationButtons.Controls.Add(Me.btnAccunetId1Config)
        Me.pnlConfigurationButtons.Controls.Add(Me.btnConfigureDeviceAsTotalizer)
        Me.pnlConfigurationButtons.Controls.Add(Me.btnAccunetId3Config)
        Me.pnlConfigurationButtons.Controls.Add(Me.btnAccunetId4Config)
        Me.pnlConfigurationButtons.Controls.Add(Me.btnAccunetId5Config)
        Me.pnlConfigurationButtons.Controls.Add(Me.btnAccunetId6Config)
        Me.pnlConfigurationButtons.Controls.Add(Me.btnAccunetId7Config)
        Me.pnlConfigurationButtons.Controls.Add(Me.btnAccunetId8Config)
        Me.pnlConfigurationButtons.Controls.Add(Me.btnAccunetId9Config)
        Me.pnlConfigurationButtons.Controls.Add(Me.btnAccunetId10Config)
        Me.pnlConfigurationButtons.Controls.Add(Me.btnAccunetId11Config)
        Me.pnlConfigurationButtons.Controls.Add(Me.btnAccunetId12Config)
        Me.pnlConfigurationButtons.Controls.Add(Me.btnAccunetId13Config)
        Me.pnlConfigurationButtons.Controls.Add(Me.btnAccunetId14Config)
        Me.pnlConfigurationButtons.Controls.Add(Me.btnAccunetId15Config)
        Me.pnlConfigurationButtons.Controls.Add(Me.btnAccunetId16Config)
        Me.pnlConfigurationButtons.Controls.Add(Me.btnAccunetId17Config)
        Me.pnlConfigurationButtons.Controls.Add(Me.btnAccunetId18Config)
        Me.pnlConfigurationButtons.Controls.Add(Me.btnAccunetId19Config)
        Me.pnlConfigurationButtons.Controls.Add(Me.btnAccunetId20Config)
        Me.pnlConfigurationButtons.Location = New System.Drawing.Point(27, 128)
        Me.pnlConfigurationButtons.Name = "pnlConfigurationButtons"
        Me.pnlConfigurationButtons.Size = New System.Drawing.Size(298, 591)
        Me.pnlConfigurationButtons.TabIndex = 150
        Me.pnlConfigurationButtons.Visible = false
        '
        'btnConfigureDeviceAsTotalizer
        '
        Me.btnConfigureDeviceAsTotalizer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.btnConfigureDeviceAsTotalizer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnConfigureDeviceAsTotalizer.Location = New System.Drawing.Point(-20, 537)
        Me.btnConfigureDeviceAsTotalizer.Name = "btnConfigureDeviceAsTotalizer"
        Me.btnConfigureDeviceAsTotalizer.Size = New System.Drawing.Size(288, 23)
        Me.btnConfigureDeviceAsTotalizer.TabIndex = 154
        Me.btnConfigureDeviceAsTotalizer.TabStop = false
        Me.btnConfigureDeviceAsTotalizer.Text = "Click Here To Make This The Totalizer"
        Me.btnConfigureDeviceAsTotalizer.UseVisualStyleBackColor = true
        Me.btnConfigureDeviceAsTotalizer.Visible = false
        '
        'pnlAccunetDefauleAirflowHide
        '
        Me.pnlAccunetDefauleAirflowHide.Controls.Add(Me.pnlTotalizerId20)
        Me.pnlAccunetDefauleAirflowHide.Controls.Add(Me.pnlTotalizerId19)
        Me.pnlAccunetDefauleAirflowHide.Controls.Add(Me.pnlTotalizerId18)
        Me.pnlAccunetDefauleAirflowHide.Controls.Add(Me.pnlTotalizerId17)
        Me.pnlAccunetDefauleAirflowHide.Controls.Add(Me.pnlTotalizerId16)
        Me.pnlAccunetDefauleAirflowHide.Controls.Add(Me.pnlTotalizerId15)
        Me.pnlAccunetDefauleAirflowHide.Controls.Add(Me.pnlTotalizerId14)
        Me.pnlAccunetDefauleAirflowHide.Controls.Add(Me.pnlTotalizerId13)
        Me.pnlAccunetDefauleAirflowHide.Controls.Add(Me.pnlTotalizerId12)
        Me.pnlAccunetDefauleAirflowHide.Controls.Add(Me.pnlTotalizerId11)
        Me.pnlAccunetDefauleAirflowHide.Controls.Add(Me.pnlTotalizerId10)
        Me.pnlAccunetDefauleAirflowHide.Controls.Add(Me.pnlTotalizerId9)
        Me.pnlAccunetDefauleAirflowHide.Controls.Add(Me.pnlTotalizerId8)
        Me.pnlAccunetDefauleAirflowHide.Controls.Add(Me.pnlTotalizerId7)
        Me.pnlAccunetDefauleAirflowHide.Controls.Add(Me.pnlTotalizerId6)
        Me.pnlAccunetDefauleAirflowHide.Controls.Add(Me.pnlTotalizerId5)
        Me.pnlAccunetDefauleAirflowHide.Controls.Add(Me.pnlTotalizerId4)
        Me.pnlAccunetDefauleAirflowHide.Controls.Add(Me.pnlTotalizerId3)
        Me.pnlAccunetDefauleAirflowHide.Controls.Add(Me.pnlTotalizerId2)
        Me.pnlAccunetDefauleAirflowHide.Controls.Add(Me.pnlTotalizerId1)
        Me.pnlAccunetDefauleAirflowHide.Location = New System.Drawing.Point(803, 12)
        Me.pnlAccunetDefauleAirflowHide.Name = "pnlAccunetDefauleAirflowHide"
        Me.pnlAccunetDefauleAirflowHide.Size = New System.Drawing.Size(114, 708)
        Me.pnlAccunetDefauleAirflowHide.TabIndex = 151
        '
        'pnlTotalizerId20
        '
        Me.pnlTotalizerId20.BackgroundImage = My.Resources.Resources.GreenArrowLeft1
        Me.pnlTotalizerId20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlTotalizerId20.Controls.Add(Me.Label20)
        Me.pnlTotalizerId20.Location = New System.Drawing.Point(0, 676)
        Me.pnlTotalizerId20.Name = "pnlTotalizerId20"
        Me.pnlTotalizerId20.Size = New System.Drawing.Size(114, 23)
        Me.pnlTotalizerId20.TabIndex = 19
        '
        'Label20
        '
        Me.Label20.AutoSize = true
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label20.Location = New System.Drawing.Point(26, 6)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(76, 13)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "TOTALIZER"
        '
        'pnlTotalizerId19
        '
        Me.pnlTotalizerId19.BackgroundImage = My.Resources.Resources.GreenArrowLeft1
        Me.pnlTotalizerId19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlTotalizerId19.Controls.Add(Me.Label22)
        Me.pnlTotalizerId19.Location = New System.Drawing.Point(0, 647)
        Me.pnlTotalizerId19.Name = "pnlTotalizerId19"
        Me.pnlTotalizerId19.Size = New System.Drawing.Size(114, 23)
        Me.pnlTotalizerId19.TabIndex = 18
        '
        'Label22
        '
        Me.Label22.AutoSize = true
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label22.Location = New System.Drawing.Point(26, 6)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(76, 13)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "TOTALIZER"
        '
        'pnlTotalizerId18
        '
        Me.pnlTotalizerId18.BackgroundImage = My.Resources.Resources.GreenArrowLeft1
        Me.pnlTotalizerId18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlTotalizerId18.Controls.Add(Me.Label23)
        Me.pnlTotalizerId18.Location = New System.Drawing.Point(0, 617)
        Me.pnlTotalizerId18.Name = "pnlTotalizerId18"
        Me.pnlTotalizerId18.Size = New System.Drawing.Size(114, 23)
        Me.pnlTotalizerId18.TabIndex = 17
        '
        'Label23
        '
        Me.Label23.AutoSize = true
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label23.Location = New System.Drawing.Point(26, 6)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(76, 13)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "TOTALIZER"
        '
        'pnlTotalizerId17
        '
        Me.pnlTotalizerId17.BackgroundImage = My.Resources.Resources.GreenArrowLeft1
        Me.pnlTotalizerId17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlTotalizerId17.Controls.Add(Me.Label24)
        Me.pnlTotalizerId17.Location = New System.Drawing.Point(0, 588)
        Me.pnlTotalizerId17.Name = "pnlTotalizerId17"
        Me.pnlTotalizerId17.Size = New System.Drawing.Size(114, 23)
        Me.pnlTotalizerId17.TabIndex = 16
        '
        'Label24
        '
        Me.Label24.AutoSize = true
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label24.Location = New System.Drawing.Point(26, 6)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(76, 13)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "TOTALIZER"
        '
        'pnlTotalizerId16
        '
        Me.pnlTotalizerId16.BackgroundImage = My.Resources.Resources.GreenArrowLeft1
        Me.pnlTotalizerId16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlTotalizerId16.Controls.Add(Me.Label12)
        Me.pnlTotalizerId16.Location = New System.Drawing.Point(0, 558)
        Me.pnlTotalizerId16.Name = "pnlTotalizerId16"
        Me.pnlTotalizerId16.Size = New System.Drawing.Size(114, 23)
        Me.pnlTotalizerId16.TabIndex = 15
        '
        'Label12
        '
        Me.Label12.AutoSize = true
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label12.Location = New System.Drawing.Point(26, 6)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(76, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "TOTALIZER"
        '
        'pnlTotalizerId15
        '
        Me.pnlTotalizerId15.BackgroundImage = My.Resources.Resources.GreenArrowLeft1
        Me.pnlTotalizerId15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlTotalizerId15.Controls.Add(Me.Label13)
        Me.pnlTotalizerId15.Location = New System.Drawing.Point(0, 529)
        Me.pnlTotalizerId15.Name = "pnlTotalizerId15"
        Me.pnlTotalizerId15.Size = New System.Drawing.Size(114, 23)
        Me.pnlTotalizerId15.TabIndex = 14
        '
        'Label13
        '
        Me.Label13.AutoSize = true
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label13.Location = New System.Drawing.Point(26, 6)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(76, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "TOTALIZER"
        '
        'pnlTotalizerId14
        '
        Me.pnlTotalizerId14.BackgroundImage = My.Resources.Resources.GreenArrowLeft1
        Me.pnlTotalizerId14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlTotalizerId14.Controls.Add(Me.Label14)
        Me.pnlTotalizerId14.Location = New System.Drawing.Point(0, 500)
        Me.pnlTotalizerId14.Name = "pnlTotalizerId14"
        Me.pnlTotalizerId14.Size = New System.Drawing.Size(114, 23)
        Me.pnlTotalizerId14.TabIndex = 13
        '
        'Label14
        '
        Me.Label14.AutoSize = true
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label14.Location = New System.Drawing.Point(26, 6)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(76, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "TOTALIZER"
        '
        'pnlTotalizerId13
        '
        Me.pnlTotalizerId13.BackgroundImage = My.Resources.Resources.GreenArrowLeft1
        Me.pnlTotalizerId13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlTotalizerId13.Controls.Add(Me.Label15)
        Me.pnlTotalizerId13.Location = New System.Drawing.Point(0, 471)
        Me.pnlTotalizerId13.Name = "pnlTotalizerId13"
        Me.pnlTotalizerId13.Size = New System.Drawing.Size(114, 23)
        Me.pnlTotalizerId13.TabIndex = 12
        '
        'Label15
        '
        Me.Label15.AutoSize = true
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label15.Location = New System.Drawing.Point(26, 6)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(76, 13)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "TOTALIZER"
        '
        'pnlTotalizerId12
        '
        Me.pnlTotalizerId12.BackgroundImage = My.Resources.Resources.GreenArrowLeft1
        Me.pnlTotalizerId12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlTotalizerId12.Controls.Add(Me.Label16)
        Me.pnlTotalizerId12.Location = New System.Drawing.Point(0, 442)
        Me.pnlTotalizerId12.Name = "pnlTotalizerId12"
        Me.pnlTotalizerId12.Size = New System.Drawing.Size(114, 23)
        Me.pnlTotalizerId12.TabIndex = 11
        '
        'Label16
        '
        Me.Label16.AutoSize = true
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label16.Location = New System.Drawing.Point(26, 6)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(76, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "TOTALIZER"
        '
        'pnlTotalizerId11
        '
        Me.pnlTotalizerId11.BackgroundImage = My.Resources.Resources.GreenArrowLeft1
        Me.pnlTotalizerId11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlTotalizerId11.Controls.Add(Me.Label17)
        Me.pnlTotalizerId11.Location = New System.Drawing.Point(0, 413)
        Me.pnlTotalizerId11.Name = "pnlTotalizerId11"
        Me.pnlTotalizerId11.Size = New System.Drawing.Size(114, 23)
        Me.pnlTotalizerId11.TabIndex = 10
        '
        'Label17
        '
        Me.Label17.AutoSize = true
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label17.Location = New System.Drawing.Point(26, 6)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(76, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "TOTALIZER"
        '
        'pnlTotalizerId10
        '
        Me.pnlTotalizerId10.BackgroundImage = My.Resources.Resources.GreenArrowLeft1
        Me.pnlTotalizerId10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlTotalizerId10.Controls.Add(Me.Label18)
        Me.pnlTotalizerId10.Location = New System.Drawing.Point(0, 384)
        Me.pnlTotalizerId10.Name = "pnlTotalizerId10"
        Me.pnlTotalizerId10.Size = New System.Drawing.Size(114, 23)
        Me.pnlTotalizerId10.TabIndex = 9
        '
        'Label18
        '
        Me.Label18.AutoSize = true
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label18.Location = New System.Drawing.Point(26, 6)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(76, 13)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "TOTALIZER"
        '
        'pnlTotalizerId9
        '
        Me.pnlTotalizerId9.BackgroundImage = My.Resources.Resources.GreenArrowLeft1
        Me.pnlTotalizerId9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlTotalizerId9.Controls.Add(Me.Label19)
        Me.pnlTotalizerId9.Location = New System.Drawing.Point(0, 356)
        Me.pnlTotalizerId9.Name = "pnlTotalizerId9"
        Me.pnlTotalizerId9.Size = New System.Drawing.Size(114, 23)
        Me.pnlTotalizerId9.TabIndex = 8
        '
        'Label19
        '
        Me.Label19.AutoSize = true
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label19.Location = New System.Drawing.Point(26, 6)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(76, 13)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "TOTALIZER"
        '
        'pnlTotalizerId8
        '
        Me.pnlTotalizerId8.BackgroundImage = My.Resources.Resources.GreenArrowLeft1
        Me.pnlTotalizerId8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlTotalizerId8.Controls.Add(Me.Label8)
        Me.pnlTotalizerId8.Location = New System.Drawing.Point(0, 324)
        Me.pnlTotalizerId8.Name = "pnlTotalizerId8"
        Me.pnlTotalizerId8.Size = New System.Drawing.Size(114, 23)
        Me.pnlTotalizerId8.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.AutoSize = true
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label8.Location = New System.Drawing.Point(26, 6)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(76, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "TOTALIZER"
        '
        'pnlTotalizerId7
        '
        Me.pnlTotalizerId7.BackgroundImage = My.Resources.Resources.GreenArrowLeft1
        Me.pnlTotalizerId7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlTotalizerId7.Controls.Add(Me.Label9)
        Me.pnlTotalizerId7.Location = New System.Drawing.Point(0, 296)
        Me.pnlTotalizerId7.Name = "pnlTotalizerId7"
        Me.pnlTotalizerId7.Size = New System.Drawing.Size(114, 23)
        Me.pnlTotalizerId7.TabIndex = 6
        '
        'Label9
        '
        Me.Label9.AutoSize = true
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label9.Location = New System.Drawing.Point(26, 6)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(76, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "TOTALIZER"
        '
        'pnlTotalizerId6
        '
        Me.pnlTotalizerId6.BackgroundImage = My.Resources.Resources.GreenArrowLeft1
        Me.pnlTotalizerId6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlTotalizerId6.Controls.Add(Me.Label10)
        Me.pnlTotalizerId6.Location = New System.Drawing.Point(0, 267)
        Me.pnlTotalizerId6.Name = "pnlTotalizerId6"
        Me.pnlTotalizerId6.Size = New System.Drawing.Size(114, 23)
        Me.pnlTotalizerId6.TabIndex = 5
        '
        'Label10
        '
        Me.Label10.AutoSize = true
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label10.Location = New System.Drawing.Point(26, 6)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "TOTALIZER"
        '
        'pnlTotalizerId5
        '
        Me.pnlTotalizerId5.BackgroundImage = My.Resources.Resources.GreenArrowLeft1
        Me.pnlTotalizerId5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlTotalizerId5.Controls.Add(Me.Label11)
        Me.pnlTotalizerId5.Location = New System.Drawing.Point(0, 239)
        Me.pnlTotalizerId5.Name = "pnlTotalizerId5"
        Me.pnlTotalizerId5.Size = New System.Drawing.Size(114, 23)
        Me.pnlTotalizerId5.TabIndex = 4
        '
        'Label11
        '
        Me.Label11.AutoSize = true
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label11.Location = New System.Drawing.Point(26, 6)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(76, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "TOTALIZER"
        '
        'pnlTotalizerId4
        '
        Me.pnlTotalizerId4.BackgroundImage = My.Resources.Resources.GreenArrowLeft1
        Me.pnlTotalizerId4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlTotalizerId4.Controls.Add(Me.Label6)
        Me.pnlTotalizerId4.Location = New System.Drawing.Point(0, 210)
        Me.pnlTotalizerId4.Name = "pnlTotalizerId4"
        Me.pnlTotalizerId4.Size = New System.Drawing.Size(114, 23)
        Me.pnlTotalizerId4.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = true
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label6.Location = New System.Drawing.Point(26, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "TOTALIZER"
        '
        'pnlTotalizerId3
        '
        Me.pnlTotalizerId3.BackgroundImage = My.Resources.Resources.GreenArrowLeft1
        Me.pnlTotalizerId3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlTotalizerId3.Controls.Add(Me.Label7)
        Me.pnlTotalizerId3.Location = New System.Drawing.Point(0, 180)
        Me.pnlTotalizerId3.Name = "pnlTotalizerId3"
        Me.pnlTotalizerId3.Size = New System.Drawing.Size(114, 23)
        Me.pnlTotalizerId3.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = true
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label7.Location = New System.Drawing.Point(26, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "TOTALIZER"
        '
        'pnlTotalizerId2
        '
        Me.pnlTotalizerId2.BackgroundImage = My.Resources.Resources.GreenArrowLeft1
        Me.pnlTotalizerId2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlTotalizerId2.Controls.Add(Me.Label5)
        Me.pnlTotalizerId2.Location = New System.Drawing.Point(0, 152)
        Me.pnlTotalizerId2.Name = "pnlTotalizerId2"
        Me.pnlTotalizerId2.Size = New System.Drawing.Size(114, 23)
        Me.pnlTotalizerId2.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = true
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label5.Location = New System.Drawing.Point(26, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "TOTALIZER"
        '
        'pnlTotalizerId1
        '
        Me.pnlTotalizerId1.BackgroundImage = My.Resources.Resources.GreenArrowLeft1
        Me.pnlTotalizerId1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlTotalizerId1.Controls.Add(Me.Label3)
        Me.pnlTotalizerId1.Location = New System.Drawing.Point(0, 124)
        Me.pnlTotalizerId1.Name = "pnlTotalizerId1"
        Me.pnlTotalizerId1.Size = New System.Drawing.Size(114, 23)
        Me.pnlTotalizerId1.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label3.Location = New System.Drawing.Point(26, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "TOTALIZER"
        '
        'pbConfigureNetwork
        '
        Me.pbConfigureNetwork.Location = New System.Drawing.Point(293, 50)
        Me.pbConfigureNetwork.Name = "pbConfigureNetwork"
        Me.pbConfigureNetwork.Size = New System.Drawing.Size(310, 18)
        Me.pbConfigureNetwork.Step = 1
        Me.pbConfigureNetwork.TabIndex = 152
        Me.pbConfigureNetwork.Visible = false
        '
        'lblSendConfiguration
        '
        Me.lblSendConfiguration.AutoSize = true
        Me.lblSendConfiguration.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblSendConfiguration.Location = New System.Drawing.Point(121, 51)
        Me.lblSendConfiguration.Name = "lblSendConfiguration"
        Me.lblSendConfiguration.Size = New System.Drawing.Size(169, 17)
        Me.lblSendConfiguration.TabIndex = 153
        Me.lblSendConfiguration.Text = "Sending Configuration"
        Me.lblSendConfiguration.Visible = false
        '
        'lblAccuNetConfigurationFileName
        '
        Me.lblAccuNetConfigurationFileName.AutoSize = true
        Me.lblAccuNetConfigurationFileName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAccuNetConfigurationFileName.Location = New System.Drawing.Point(4, 4)
        Me.lblAccuNetConfigurationFileName.Name = "lblAccuNetConfigurationFileName"
        Me.lblAccuNetConfigurationFileName.Size = New System.Drawing.Size(252, 17)
        Me.lblAccuNetConfigurationFileName.TabIndex = 155
        Me.lblAccuNetConfigurationFileName.Text = "AccuNet Configuration File Name:"
        '
        'lblAccuNetConfigFileName
        '
        Me.lblAccuNetConfigFileName.AutoSize = true
        Me.lblAccuNetConfigFileName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAccuNetConfigFileName.Location = New System.Drawing.Point(253, 4)
        Me.lblAccuNetConfigFileName.Name = "lblAccuNetConfigFileName"
        Me.lblAccuNetConfigFileName.Size = New System.Drawing.Size(57, 17)
        Me.lblAccuNetConfigFileName.TabIndex = 156
        Me.lblAccuNetConfigFileName.Text = "Label3"
        Me.lblAccuNetConfigFileName.Visible = false
        '
        'lblAccuNetId
        '
        Me.lblAccuNetId.AutoSize = true
        Me.lblAccuNetId.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAccuNetId.Location = New System.Drawing.Point(262, 26)
        Me.lblAccuNetId.Name = "lblAccuNetId"
        Me.lblAccuNetId.Size = New System.Drawing.Size(57, 17)
        Me.lblAccuNetId.TabIndex = 158
        Me.lblAccuNetId.Text = "Label3"
        '
        'Label25
        '
        Me.Label25.AutoSize = true
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label25.Location = New System.Drawing.Point(4, 26)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(262, 17)
        Me.Label25.TabIndex = 157
        Me.Label25.Text = "You Are Connected To AccuNet ID:"
        '
        'pnlDeviceId1
        '
        Me.pnlDeviceId1.BackColor = System.Drawing.Color.OldLace
        Me.pnlDeviceId1.Controls.Add(Me.txtAccunetId1)
        Me.pnlDeviceId1.Controls.Add(Me.txtAccunetDevice1Esn)
        Me.pnlDeviceId1.Controls.Add(Me.txtAccunetDevice1Tag)
        Me.pnlDeviceId1.Location = New System.Drawing.Point(327, 134)
        Me.pnlDeviceId1.Name = "pnlDeviceId1"
        Me.pnlDeviceId1.Size = New System.Drawing.Size(479, 28)
        Me.pnlDeviceId1.TabIndex = 159
        '
        'pnlDeviceId2
        '
        Me.pnlDeviceId2.BackColor = System.Drawing.Color.OldLace
        Me.pnlDeviceId2.Controls.Add(Me.txtAccunetId2)
        Me.pnlDeviceId2.Controls.Add(Me.txtAccunetDevice2Esn)
        Me.pnlDeviceId2.Controls.Add(Me.txtAccunetDevice2Tag)
        Me.pnlDeviceId2.Location = New System.Drawing.Point(327, 164)
        Me.pnlDeviceId2.Name = "pnlDeviceId2"
        Me.pnlDeviceId2.Size = New System.Drawing.Size(479, 28)
        Me.pnlDeviceId2.TabIndex = 160
        '
        'pnlDeviceId3
        '
        Me.pnlDeviceId3.BackColor = System.Drawing.Color.OldLace
        Me.pnlDeviceId3.Controls.Add(Me.txtAccunetId3)
        Me.pnlDeviceId3.Controls.Add(Me.txtAccunetDevice3Esn)
        Me.pnlDeviceId3.Controls.Add(Me.txtAccunetDevice3Tag)
        Me.pnlDeviceId3.Location = New System.Drawing.Point(327, 194)
        Me.pnlDeviceId3.Name = "pnlDeviceId3"
        Me.pnlDeviceId3.Size = New System.Drawing.Size(479, 28)
        Me.pnlDeviceId3.TabIndex = 161
        '
        'pnlDeviceId6
        '
        Me.pnlDeviceId6.BackColor = System.Drawing.Color.OldLace
        Me.pnlDeviceId6.Controls.Add(Me.txtAccunetId6)
        Me.pnlDeviceId6.Controls.Add(Me.txtAccunetDevice6Esn)
        Me.pnlDeviceId6.Controls.Add(Me.txtAccunetDevice6Tag)
        Me.pnlDeviceId6.Location = New System.Drawing.Point(327, 281)
        Me.pnlDeviceId6.Name = "pnlDeviceId6"
        Me.pnlDeviceId6.Size = New System.Drawing.Size(479, 28)
        Me.pnlDeviceId6.TabIndex = 164
        '
        'pnlDeviceId5
        '
        Me.pnlDeviceId5.BackColor = System.Drawing.Color.OldLace
        Me.pnlDeviceId5.Controls.Add(Me.txtAccunetId5)
        Me.pnlDeviceId5.Controls.Add(Me.txtAccunetDevice5Esn)
        Me.pnlDeviceId5.Controls.Add(Me.txtAccunetDevice5Tag)
        Me.pnlDeviceId5.Location = New System.Drawing.Point(327, 252)
        Me.pnlDeviceId5.Name = "pnlDeviceId5"
        Me.pnlDeviceId5.Size = New System.Drawing.Size(479, 28)
        Me.pnlDeviceId5.TabIndex = 163
        '
        'pnlDeviceId4
        '
        Me.pnlDeviceId4.BackColor = System.Drawing.Color.OldLace
        Me.pnlDeviceId4.Controls.Add(Me.txtAccunetId4)
        Me.pnlDeviceId4.Controls.Add(Me.txtAccunetDevice4Esn)
        Me.pnlDeviceId4.Controls.Add(Me.txtAccunetDevice4Tag)
        Me.pnlDeviceId4.Location = New System.Drawing.Point(327, 223)
        Me.pnlDeviceId4.Name = "pnlDeviceId4"
        Me.pnlDeviceId4.Size = New System.Drawing.Size(479, 28)
        Me.pnlDeviceId4.TabIndex = 162
        '
        'pnlDeviceId12
        '
        Me.pnlDeviceId12.BackColor = System.Drawing.Color.OldLace
        Me.pnlDeviceId12.Controls.Add(Me.txtAccunetId12)
        Me.pnlDeviceId12.Controls.Add(Me.txtAccunetDevice12Esn)
        Me.pnlDeviceId12.Controls.Add(Me.txtAccunetDevice12Tag)
        Me.pnlDeviceId12.Location = New System.Drawing.Point(327, 455)
        Me.pnlDeviceId12.Name = "pnlDeviceId12"
        Me.pnlDeviceId12.Size = New System.Drawing.Size(479, 28)
        Me.pnlDeviceId12.TabIndex = 170
        '
        'pnlDeviceId11
        '
        Me.pnlDeviceId11.BackColor = System.Drawing.Color.OldLace
        Me.pnlDeviceId11.Controls.Add(Me.txtAccunetId11)
        Me.pnlDeviceId11.Controls.Add(Me.txtAccunetDevice11Esn)
        Me.pnlDeviceId11.Controls.Add(Me.txtAccunetDevice11Tag)
        Me.pnlDeviceId11.Location = New System.Drawing.Point(327, 426)
        Me.pnlDeviceId11.Name = "pnlDeviceId11"
        Me.pnlDeviceId11.Size = New System.Drawing.Size(479, 28)
        Me.pnlDeviceId11.TabIndex = 169
        '
        'pnlDeviceId10
        '
        Me.pnlDeviceId10.BackColor = System.Drawing.Color.OldLace
        Me.pnlDeviceId10.Controls.Add(Me.txtAccunetId10)
        Me.pnlDeviceId10.Controls.Add(Me.txtAccunetDevice10Esn)
        Me.pnlDeviceId10.Controls.Add(Me.txtAccunetDevice10Tag)
        Me.pnlDeviceId10.Location = New System.Drawing.Point(327, 397)
        Me.pnlDeviceId10.Name = "pnlDeviceId10"
        Me.pnlDeviceId10.Size = New System.Drawing.Size(479, 28)
        Me.pnlDeviceId10.TabIndex = 168
        '
        'pnlDeviceId9
        '
        Me.pnlDeviceId9.BackColor = System.Drawing.Color.OldLace
        Me.pnlDeviceId9.Controls.Add(Me.txtAccunetId9)
        Me.pnlDeviceId9.Controls.Add(Me.txtAccunetDevice9Esn)
        Me.pnlDeviceId9.Controls.Add(Me.txtAccunetDevice9Tag)
        Me.pnlDeviceId9.Location = New System.Drawing.Point(327, 368)
        Me.pnlDeviceId9.Name = "pnlDeviceId9"
        Me.pnlDeviceId9.Size = New System.Drawing.Size(479, 28)
        Me.pnlDeviceId9.TabIndex = 167
        '
        'pnlDeviceId8
        '
        Me.pnlDeviceId8.BackColor = System.Drawing.Color.OldLace
        Me.pnlDeviceId8.Controls.Add(Me.txtAccunetId8)
        Me.pnlDeviceId8.Controls.Add(Me.txtAccunetDevice8Esn)
        Me.pnlDeviceId8.Controls.Add(Me.txtAccunetDevice8Tag)
        Me.pnlDeviceId8.Location = New System.Drawing.Point(327, 339)
        Me.pnlDeviceId8.Name = "pnlDeviceId8"
        Me.pnlDeviceId8.Size = New System.Drawing.Size(479, 28)
        Me.pnlDeviceId8.TabIndex = 166
        '
        'pnlDeviceId7
        '
        Me.pnlDeviceId7.BackColor = System.Drawing.Color.OldLace
        Me.pnlDeviceId7.Controls.Add(Me.txtAccunetId7)
        Me.pnlDeviceId7.Controls.Add(Me.txtAccunetDevice7Esn)
        Me.pnlDeviceId7.Controls.Add(Me.txtAccunetDevice7Tag)
        Me.pnlDeviceId7.Location = New System.Drawing.Point(327, 310)
        Me.pnlDeviceId7.Name = "pnlDeviceId7"
        Me.pnlDeviceId7.Size = New System.Drawing.Size(479, 28)
        Me.pnlDeviceId7.TabIndex = 165
        '
        'pnlDeviceId20
        '
        Me.pnlDeviceId20.BackColor = System.Drawing.Color.OldLace
        Me.pnlDeviceId20.Controls.Add(Me.txtAccunetId20)
        Me.pnlDeviceId20.Controls.Add(Me.txtAccunetDevice20Esn)
        Me.pnlDeviceId20.Controls.Add(Me.txtAccunetDevice20Tag)
        Me.pnlDeviceId20.Location = New System.Drawing.Point(327, 688)
        Me.pnlDeviceId20.Name = "pnlDeviceId20"
        Me.pnlDeviceId20.Size = New System.Drawing.Size(479, 28)
        Me.pnlDeviceId20.TabIndex = 178
        '
        'pnlDeviceId19
        '
        Me.pnlDeviceId19.BackColor = System.Drawing.Color.OldLace
        Me.pnlDeviceId19.Controls.Add(Me.txtAccunetId19)
        Me.pnlDeviceId19.Controls.Add(Me.txtAccunetDevice19Esn)
        Me.pnlDeviceId19.Controls.Add(Me.txtAccunetDevice19Tag)
        Me.pnlDeviceId19.Location = New System.Drawing.Point(327, 659)
        Me.pnlDeviceId19.Name = "pnlDeviceId19"
        Me.pnlDeviceId19.Size = New System.Drawing.Size(479, 28)
        Me.pnlDeviceId19.TabIndex = 177
        '
        'pnlDeviceId18
        '
        Me.pnlDeviceId18.BackColor = System.Drawing.Color.OldLace
        Me.pnlDeviceId18.Controls.Add(Me.txtAccunetId18)
        Me.pnlDeviceId18.Controls.Add(Me.txtAccunetDevice18Esn)
        Me.pnlDeviceId18.Controls.Add(Me.txtAccunetDevice18Tag)
        Me.pnlDeviceId18.Location = New System.Drawing.Point(327, 630)
        Me.pnlDeviceId18.Name = "pnlDeviceId18"
        Me.pnlDeviceId18.Size = New System.Drawing.Size(479, 28)
        Me.pnlDeviceId18.TabIndex = 176
        '
        'pnlDeviceId17
        '
        Me.pnlDeviceId17.BackColor = System.Drawing.Color.OldLace
        Me.pnlDeviceId17.Controls.Add(Me.txtAccunetId17)
        Me.pnlDeviceId17.Controls.Add(Me.txtAccunetDevice17Esn)
        Me.pnlDeviceId17.Controls.Add(Me.txtAccunetDevice17Tag)
        Me.pnlDeviceId17.Location = New System.Drawing.Point(327, 600)
        Me.pnlDeviceId17.Name = "pnlDeviceId17"
        Me.pnlDeviceId17.Size = New System.Drawing.Size(479, 28)
        Me.pnlDeviceId17.TabIndex = 175
        '
        'pnlDeviceId16
        '
        Me.pnlDeviceId16.BackColor = System.Drawing.Color.OldLace
        Me.pnlDeviceId16.Controls.Add(Me.txtAccunetId16)
        Me.pnlDeviceId16.Controls.Add(Me.txtAccunetDevice16Esn)
        Me.pnlDeviceId16.Controls.Add(Me.txtAccunetDevice16Tag)
        Me.pnlDeviceId16.Location = New System.Drawing.Point(327, 571)
        Me.pnlDeviceId16.Name = "pnlDeviceId16"
        Me.pnlDeviceId16.Size = New System.Drawing.Size(479, 28)
        Me.pnlDeviceId16.TabIndex = 174
        '
        'pnlDeviceId15
        '
        Me.pnlDeviceId15.BackColor = System.Drawing.Color.OldLace
        Me.pnlDeviceId15.Controls.Add(Me.txtAccunetId15)
        Me.pnlDeviceId15.Controls.Add(Me.txtAccunetDevice15Esn)
        Me.pnlDeviceId15.Controls.Add(Me.txtAccunetDevice15Tag)
        Me.pnlDeviceId15.Location = New System.Drawing.Point(327, 542)
        Me.pnlDeviceId15.Name = "pnlDeviceId15"
        Me.pnlDeviceId15.Size = New System.Drawing.Size(479, 28)
        Me.pnlDeviceId15.TabIndex = 173
        '
        'pnlDeviceId14
        '
        Me.pnlDeviceId14.BackColor = System.Drawing.Color.OldLace
        Me.pnlDeviceId14.Controls.Add(Me.txtAccunetId14)
        Me.pnlDeviceId14.Controls.Add(Me.txtAccunetDevice14Esn)
        Me.pnlDeviceId14.Controls.Add(Me.txtAccunetDevice14Tag)
        Me.pnlDeviceId14.Location = New System.Drawing.Point(327, 513)
        Me.pnlDeviceId14.Name = "pnlDeviceId14"
        Me.pnlDeviceId14.Size = New System.Drawing.Size(479, 28)
        Me.pnlDeviceId14.TabIndex = 172
        '
        'pnlDeviceId13
        '
        Me.pnlDeviceId13.BackColor = System.Drawing.Color.OldLace
        Me.pnlDeviceId13.Controls.Add(Me.txtAccunetId13)
        Me.pnlDeviceId13.Controls.Add(Me.txtAccunetDevice13Esn)
        Me.pnlDeviceId13.Controls.Add(Me.txtAccunetDevice13Tag)
        Me.pnlDeviceId13.Location = New System.Drawing.Point(327, 484)
        Me.pnlDeviceId13.Name = "pnlDeviceId13"
        Me.pnlDeviceId13.Size = New System.Drawing.Size(479, 28)
        Me.pnlDeviceId13.TabIndex = 171
        '
        'txtAccuNetConfigFileName
        '
        Me.txtAccuNetConfigFileName.Location = New System.Drawing.Point(256, 3)
        Me.txtAccuNetConfigFileName.Name = "txtAccuNetConfigFileName"
        Me.txtAccuNetConfigFileName.ReadOnly = true
        Me.txtAccuNetConfigFileName.Size = New System.Drawing.Size(347, 20)
        Me.txtAccuNetConfigFileName.TabIndex = 179
        '
        'lblUploadingAccuNetTotalizerID
        '
        Me.lblUploadingAccuNetTotalizerID.AutoSize = true
        Me.lblUploadingAccuNetTotalizerID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblUploadingAccuNetTotalizerID.Location = New System.Drawing.Point(605, 50)
        Me.lblUploadingAccuNetTotalizerID.Name = "lblUploadingAccuNetTotalizerID"
        Me.lblUploadingAccuNetTotalizerID.Size = New System.Drawing.Size(14, 17)
        Me.lblUploadingAccuNetTotalizerID.TabIndex = 180
        Me.lblUploadingAccuNetTotalizerID.Text = "x"
        Me.lblUploadingAccuNetTotalizerID.Visible = false
        '
        'pbAddingAccunetDevices
        '
        Me.pbAddingAccunetDevices.Location = New System.Drawing.Point(293, 71)
        Me.pbAddingAccunetDevices.Maximum = 1
        Me.pbAddingAccunetDevices.Name = "pbAddingAccunetDevices"
        Me.pbAddingAccunetDevices.Size = New System.Drawing.Size(310, 10)
        Me.pbAddingAccunetDevices.Step = 1
        Me.pbAddingAccunetDevices.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.pbAddingAccunetDevices.TabIndex = 181
        Me.pbAddingAccunetDevices.Visible = false
        '
        'frmTotalizerConfiguration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.OldLace
        Me.ClientSize = New System.Drawing.Size(973, 201)
        Me.Controls.Add(Me.pbAddingAccunetDevices)
        Me.Controls.Add(Me.lblUploadingAccuNetTotalizerID)
        Me.Controls.Add(Me.txtAccuNetConfigFileName)
        Me.Controls.Add(Me.pnlDeviceId20)
        Me.Controls.Add(Me.pnlDeviceId19)
        Me.Controls.Add(Me.pnlDeviceId18)
        Me.Controls.Add(Me.pnlDeviceId17)
        Me.Controls.Add(Me.pnlDeviceId16)
        Me.Controls.Add(Me.pnlDeviceId15)
        Me.Controls.Add(Me.pnlDeviceId14)
        Me.Controls.Add(Me.pnlDeviceId13)
        Me.Controls.Add(Me.pnlDeviceId12)
        Me.Controls.Add(Me.pnlDeviceId11)
        Me.Controls.Add(Me.pnlDeviceId10)
        Me.Controls.Add(Me.pnlDeviceId9)
        Me.Controls.Add(Me.pnlDeviceId8)
        Me.Controls.Add(Me.pnlDeviceId7)
        Me.Controls.Add(Me.pnlDeviceId6)
        Me.Controls.Add(Me.pnlDeviceId5)
        Me.Controls.Add(Me.pnlDeviceId4)
        Me.Controls.Add(Me.pnlDeviceId3)
        Me.Controls.Add(Me.pnlDeviceId2)
        Me.Controls.Add(Me.pnlDeviceId1)
        Me.Controls.Add(Me.lblAccuNetId)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.lblAccuNetConfigFileName)
        Me.Controls.Add(Me.lblAccuNetConfigurationFileName)
        Me.Controls.Add(Me.lblSendConfiguration)
        Me.Controls.Add(Me.pbConfigureNetwork)
        Me.Controls.Add(Me.pnlAccunetDefauleAirflowHide)
        Me.Controls.Add(Me.pnlConfigurationButtons)
        Me.Controls.Add(Me.lblEnterOfflineValues)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblOfflineValues)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.txtAccunetDefaultValue20)
        Me.Controls.Add(Me.txtAccunetDefaultValue19)
        Me.Controls.Add(Me.txtAccunetDefaultValue18)
        Me.Controls.Add(Me.txtAccunetDefaultValue17)
        Me.Controls.Add(Me.txtAccunetDefaultValue16)
        Me.Controls.Add(Me.txtAccunetDefaultValue15)
        Me.Controls.Add(Me.txtAccunetDefaultValue14)
        Me.Controls.Add(Me.txtAccunetDefaultValue13)
        Me.Controls.Add(Me.txtAccunetDefaultValue12)
        Me.Controls.Add(Me.txtAccunetDefaultValue11)
        Me.Controls.Add(Me.txtAccunetDefaultValue10)
        Me.Controls.Add(Me.txtAccunetDefaultValue9)
        Me.Controls.Add(Me.txtAccunetDefaultValue8)
        Me.Controls.Add(Me.txtAccunetDefaultValue7)
        Me.Controls.Add(Me.txtAccunetDefaultValue6)
        Me.Controls.Add(Me.txtAccunetDefaultValue5)
        Me.Controls.Add(Me.txtAccunetDefaultValue4)
        Me.Controls.Add(Me.txtAccunetDefaultValue3)
        Me.Controls.Add(Me.txtAccunetDefaultValue2)
        Me.Controls.Add(Me.txtAccunetDefaultValue1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.MaximizeBox = false
        Me.Name = "frmTotalizerConfiguration"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "AccuNet Configuration Tool"
        Me.pnlConfigurationButtons.ResumeLayout(false)
        Me.pnlAccunetDefauleAirflowHide.ResumeLayout(false)
        Me.pnlTotalizerId20.ResumeLayout(false)
        Me.pnlTotalizerId20.PerformLayout
        Me.pnlTotalizerId19.ResumeLayout(false)
        Me.pnlTotalizerId19.PerformLayout
        Me.pnlTotalizerId18.ResumeLayout(false)
        Me.pnlTotalizerId18.PerformLayout
        Me.pnlTotalizerId17.ResumeLayout(false)
        Me.pnlTotalizerId17.PerformLayout
        Me.pnlTotalizerId16.ResumeLayout(false)
        Me.pnlTotalizerId16.PerformLayout
        Me.pnlTotalizerId15.ResumeLayout(false)
        Me.pnlTotalizerId15.PerformLayout
        Me.pnlTotalizerId14.ResumeLayout(false)
        Me.pnlTotalizerId14.PerformLayout
        Me.pnlTotalizerId13.ResumeLayout(false)
        Me.pnlTotalizerId13.PerformLayout
        Me.pnlTotalizerId12.ResumeLayout(false)
        Me.pnlTotalizerId12.PerformLayout
        Me.pnlTotalizerId11.ResumeLayout(false)
        Me.pnlTotalizerId11.PerformLayout
        Me.pnlTotalizerId10.ResumeLayout(false)
        Me.pnlTotalizerId10.PerformLayout
        Me.pnlTotalizerId9.ResumeLayout(false)
        Me.pnlTotalizerId9.PerformLayout
        Me.pnlTotalizerId8.ResumeLayout(false)
        Me.pnlTotalizerId8.PerformLayout
        Me.pnlTotalizerId7.ResumeLayout(false)
        Me.pnlTotalizerId7.PerformLayout
        Me.pnlTotalizerId6.ResumeLayout(false)
        Me.pnlTotalizerId6.PerformLayout
        Me.pnlTotalizerId5.ResumeLayout(false)
        Me.pnlTotalizerId5.PerformLayout
        Me.pnlTotalizerId4.ResumeLayout(false)
        Me.pnlTotalizerId4.PerformLayout
        Me.pnlTotalizerId3.ResumeLayout(false)
        Me.pnlTotalizerId3.PerformLayout
        Me.pnlTotalizerId2.ResumeLayout(false)
        Me.pnlTotalizerId2.PerformLayout
        Me.pnlTotalizerId1.ResumeLayout(false)
        Me.pnlTotalizerId1.PerformLayout
        Me.pnlDeviceId1.ResumeLayout(false)
        Me.pnlDeviceId1.PerformLayout
        Me.pnlDeviceId2.ResumeLayout(false)
        Me.pnlDeviceId2.PerformLayout
        Me.pnlDeviceId3.ResumeLayout(false)
        Me.pnlDeviceId3.PerformLayout
        Me.pnlDeviceId6.ResumeLayout(false)
        Me.pnlDeviceId6.PerformLayout
        Me.pnlDeviceId5.ResumeLayout(false)
        Me.pnlDeviceId5.PerformLayout
        Me.pnlDeviceId4.ResumeLayout(false)
        Me.pnlDeviceId4.PerformLayout
        Me.pnlDeviceId12.ResumeLayout(false)
        Me.pnlDeviceId12.PerformLayout
        Me.pnlDeviceId11.ResumeLayout(false)
        Me.pnlDeviceId11.PerformLayout
        Me.pnlDeviceId10.ResumeLayout(false)
        Me.pnlDeviceId10.PerformLayout
        Me.pnlDeviceId9.ResumeLayout(false)
        Me.pnlDeviceId9.PerformLayout
        Me.pnlDeviceId8.ResumeLayout(false)
        Me.pnlDeviceId8.PerformLayout
        Me.pnlDeviceId7.ResumeLayout(false)
        Me.pnlDeviceId7.PerformLayout
        Me.pnlDeviceId20.ResumeLayout(false)
        Me.pnlDeviceId20.PerformLayout
        Me.pnlDeviceId19.ResumeLayout(false)
        Me.pnlDeviceId19.PerformLayout
        Me.pnlDeviceId18.ResumeLayout(false)
        Me.pnlDeviceId18.PerformLayout
        Me.pnlDeviceId17.ResumeLayout(false)
        Me.pnlDeviceId17.PerformLayout
        Me.pnlDeviceId16.ResumeLayout(false)
        Me.pnlDeviceId16.PerformLayout
        Me.pnlDeviceId15.ResumeLayout(false)
        Me.pnlDeviceId15.PerformLayout
        Me.pnlDeviceId14.ResumeLayout(false)
        Me.pnlDeviceId14.PerformLayout
        Me.pnlDeviceId13.ResumeLayout(false)
        Me.pnlDeviceId13.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub

End Class
