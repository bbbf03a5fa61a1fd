<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAVC_CalibrateSash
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAVC_CalibrateSash))
        Me.cmdOpenSashMax = New System.Windows.Forms.Button()
        Me.cmdCloseSashToMin = New System.Windows.Forms.Button()
        Me.tmrUpdateData = New System.Windows.Forms.Timer(Me.components)
        Me.lblCalibrationComplete = New System.Windows.Forms.Label()
        Me.tmrGetSashPosition = New System.Windows.Forms.Timer(Me.components)
        Me.lblTotalSashPercentOpen_1 = New System.Windows.Forms.Label()
        Me.lblNoSashInputSelected = New System.Windows.Forms.Label()
        Me.gbSashSelect = New System.Windows.Forms.GroupBox()
        Me.lblVerticalSashCalComplete = New System.Windows.Forms.Label()
        Me.cmdCalHorz = New System.Windows.Forms.Button()
        Me.lblHorizontalSashCalComplete = New System.Windows.Forms.Label()
        Me.cmdCalVert = New System.Windows.Forms.Button()
        Me.rbCalHorizontalSash = New System.Windows.Forms.RadioButton()
        Me.rbCalVerticalSash = New System.Windows.Forms.RadioButton()
        Me.lblHorzSashPercentOpen_1 = New System.Windows.Forms.Label()
        Me.lblHorzSashPercentOpen_2 = New System.Windows.Forms.Label()
        Me.lblVertSashPercentOpen_1 = New System.Windows.Forms.Label()
        Me.lblVertSashPercentOpen_2 = New System.Windows.Forms.Label()
        Me.lblTotalSashPercentOpen_2 = New System.Windows.Forms.Label()
        Me.lblTotalSashPercentOpen_3 = New System.Windows.Forms.Label()
        Me.lblHorzSashPercentOpen_3 = New System.Windows.Forms.Label()
        Me.lblVertSashPercentOpen_3 = New System.Windows.Forms.Label()
        Me.pnlHorzSashPix = New System.Windows.Forms.Panel()
        Me.pbH10 = New System.Windows.Forms.PictureBox()
        Me.pbH0 = New System.Windows.Forms.PictureBox()
        Me.pbH1 = New System.Windows.Forms.PictureBox()
        Me.pbH2 = New System.Windows.Forms.PictureBox()
        Me.pbH3 = New System.Windows.Forms.PictureBox()
        Me.pbH4 = New System.Windows.Forms.PictureBox()
        Me.pbH5 = New System.Windows.Forms.PictureBox()
        Me.pbH6 = New System.Windows.Forms.PictureBox()
        Me.pbH7 = New System.Windows.Forms.PictureBox()
        Me.pbH8 = New System.Windows.Forms.PictureBox()
        Me.pbH9 = New System.Windows.Forms.PictureBox()
        Me.pnlVertSashPix = New System.Windows.Forms.Panel()
        Me.pnlVertHorzBackground = New System.Windows.Forms.Panel()
        Me.pbHood0 = New System.Windows.Forms.PictureBox()
        Me.pbHood1 = New System.Windows.Forms.PictureBox()
        Me.pbHood2 = New System.Windows.Forms.PictureBox()
        Me.pbHood3 = New System.Windows.Forms.PictureBox()
        Me.pbHood4 = New System.Windows.Forms.PictureBox()
        Me.pbHood5 = New System.Windows.Forms.PictureBox()
        Me.pbHood6 = New System.Windows.Forms.PictureBox()
        Me.pbHood7 = New System.Windows.Forms.PictureBox()
        Me.pbHood8 = New System.Windows.Forms.PictureBox()
        Me.pbHood9 = New System.Windows.Forms.PictureBox()
        Me.pbHood10 = New System.Windows.Forms.PictureBox()
        Me.cmdInitiateSashCal = New System.Windows.Forms.Button()
        Me.tmrVertSashUp = New System.Windows.Forms.Timer(Me.components)
        Me.tmrVertSashDown = New System.Windows.Forms.Timer(Me.components)
        Me.tmrHorzSashClosed = New System.Windows.Forms.Timer(Me.components)
        Me.tmrHorzSashOpen = New System.Windows.Forms.Timer(Me.components)
        Me.gbSashSensors = New System.Windows.Forms.GroupBox()
        Me.pnlVertSashSensors = New System.Windows.Forms.Panel()
        Me.cmboNumberOfVertSashes = New System.Windows.Forms.ComboBox()
        Me.pnlVertSashSensorImg = New System.Windows.Forms.Panel()
        Me.lblVertSashSensor = New System.Windows.Forms.Label()
        Me.pnlHorzSashSensors = New System.Windows.Forms.Panel()
        Me.rbHorzSashSensorHigh = New System.Windows.Forms.RadioButton()
        Me.rbHorzSashSensorLow = New System.Windows.Forms.RadioButton()
        Me.lblHorzSashSensor = New System.Windows.Forms.Label()
        Me.pnlHorzSashSensorImg = New System.Windows.Forms.Panel()
        Me.tbNumberOfVertSashes = New System.Windows.Forms.TextBox()
        Me.rbVertSashSensor5 = New System.Windows.Forms.RadioButton()
        Me.rbVertSashSensor4 = New System.Windows.Forms.RadioButton()
        Me.rbVertSashSensor3 = New System.Windows.Forms.RadioButton()
        Me.rbVertSashSensor2 = New System.Windows.Forms.RadioButton()
        Me.rbVertSashSensor1 = New System.Windows.Forms.RadioButton()
        Me.gbSashSelect.SuspendLayout()
        Me.pnlHorzSashPix.SuspendLayout()
        CType(Me.pbH10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbH0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbH1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbH2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbH3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbH4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbH5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbH6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbH7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbH8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbH9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlVertSashPix.SuspendLayout()
        Me.pnlVertHorzBackground.SuspendLayout()
        CType(Me.pbHood0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbHood1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbHood2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbHood3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbHood4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbHood5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbHood6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbHood7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbHood8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbHood9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbHood10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSashSensors.SuspendLayout()
        Me.pnlVertSashSensors.SuspendLayout()
        Me.pnlHorzSashSensors.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdOpenSashMax
        '
        Me.cmdOpenSashMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOpenSashMax.Location = New System.Drawing.Point(52, 102)
        Me.cmdOpenSashMax.Name = "cmdOpenSashMax"
        Me.cmdOpenSashMax.Size = New System.Drawing.Size(332, 64)
        Me.cmdOpenSashMax.TabIndex = 96
        Me.cmdOpenSashMax.Text = "Open Sash To Max Opening Then" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "> CLICK HERE <"
        Me.cmdOpenSashMax.UseVisualStyleBackColor = True
        '
        'cmdCloseSashToMin
        '
        Me.cmdCloseSashToMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCloseSashToMin.Location = New System.Drawing.Point(52, 172)
        Me.cmdCloseSashToMin.Name = "cmdCloseSashToMin"
        Me.cmdCloseSashToMin.Size = New System.Drawing.Size(332, 64)
        Me.cmdCloseSashToMin.TabIndex = 97
        Me.cmdCloseSashToMin.Text = "Close Sash To Min Opening Then" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "> CLICK HERE <"
        Me.cmdCloseSashToMin.UseVisualStyleBackColor = True
        '
        'tmrUpdateData
        '
        Me.tmrUpdateData.Interval = 500
        '
        'lblCalibrationComplete
        '
        Me.lblCalibrationComplete.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblCalibrationComplete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalibrationComplete.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalibrationComplete.Location = New System.Drawing.Point(12, 148)
        Me.lblCalibrationComplete.Name = "lblCalibrationComplete"
        Me.lblCalibrationComplete.Size = New System.Drawing.Size(328, 40)
        Me.lblCalibrationComplete.TabIndex = 109
        Me.lblCalibrationComplete.Text = "Sash Calibration Complete"
        Me.lblCalibrationComplete.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tmrGetSashPosition
        '
        Me.tmrGetSashPosition.Interval = 500
        '
        'lblTotalSashPercentOpen_1
        '
        Me.lblTotalSashPercentOpen_1.AutoSize = True
        Me.lblTotalSashPercentOpen_1.Location = New System.Drawing.Point(699, 462)
        Me.lblTotalSashPercentOpen_1.Name = "lblTotalSashPercentOpen_1"
        Me.lblTotalSashPercentOpen_1.Size = New System.Drawing.Size(58, 13)
        Me.lblTotalSashPercentOpen_1.TabIndex = 111
        Me.lblTotalSashPercentOpen_1.Text = "Total Sash"
        Me.lblTotalSashPercentOpen_1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblNoSashInputSelected
        '
        Me.lblNoSashInputSelected.BackColor = System.Drawing.Color.Red
        Me.lblNoSashInputSelected.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNoSashInputSelected.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoSashInputSelected.Location = New System.Drawing.Point(12, 148)
        Me.lblNoSashInputSelected.Name = "lblNoSashInputSelected"
        Me.lblNoSashInputSelected.Size = New System.Drawing.Size(328, 40)
        Me.lblNoSashInputSelected.TabIndex = 112
        Me.lblNoSashInputSelected.Text = "NO SASH INPUT SELECTED"
        Me.lblNoSashInputSelected.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNoSashInputSelected.Visible = False
        '
        'gbSashSelect
        '
        Me.gbSashSelect.Controls.Add(Me.lblVerticalSashCalComplete)
        Me.gbSashSelect.Controls.Add(Me.cmdCalHorz)
        Me.gbSashSelect.Controls.Add(Me.lblHorizontalSashCalComplete)
        Me.gbSashSelect.Controls.Add(Me.cmdCalVert)
        Me.gbSashSelect.Controls.Add(Me.cmdOpenSashMax)
        Me.gbSashSelect.Controls.Add(Me.cmdCloseSashToMin)
        Me.gbSashSelect.Controls.Add(Me.lblCalibrationComplete)
        Me.gbSashSelect.Controls.Add(Me.lblNoSashInputSelected)
        Me.gbSashSelect.Location = New System.Drawing.Point(12, 226)
        Me.gbSashSelect.Name = "gbSashSelect"
        Me.gbSashSelect.Size = New System.Drawing.Size(427, 388)
        Me.gbSashSelect.TabIndex = 113
        Me.gbSashSelect.TabStop = False
        Me.gbSashSelect.Text = "Sash To Calibrate"
        '
        'lblVerticalSashCalComplete
        '
        Me.lblVerticalSashCalComplete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVerticalSashCalComplete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVerticalSashCalComplete.Location = New System.Drawing.Point(40, 94)
        Me.lblVerticalSashCalComplete.Name = "lblVerticalSashCalComplete"
        Me.lblVerticalSashCalComplete.Size = New System.Drawing.Size(132, 227)
        Me.lblVerticalSashCalComplete.TabIndex = 140
        Me.lblVerticalSashCalComplete.Text = "Vertical Sash" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Calibration Complete" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please " & _
    "Verify The Displayed Sash Open %."
        Me.lblVerticalSashCalComplete.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVerticalSashCalComplete.Visible = False
        '
        'cmdCalHorz
        '
        Me.cmdCalHorz.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalHorz.Location = New System.Drawing.Point(262, 18)
        Me.cmdCalHorz.Name = "cmdCalHorz"
        Me.cmdCalHorz.Size = New System.Drawing.Size(132, 64)
        Me.cmdCalHorz.TabIndex = 139
        Me.cmdCalHorz.Text = "Calibrate Horizontal Sash"
        Me.cmdCalHorz.UseVisualStyleBackColor = True
        '
        'lblHorizontalSashCalComplete
        '
        Me.lblHorizontalSashCalComplete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHorizontalSashCalComplete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHorizontalSashCalComplete.Location = New System.Drawing.Point(262, 94)
        Me.lblHorizontalSashCalComplete.Name = "lblHorizontalSashCalComplete"
        Me.lblHorizontalSashCalComplete.Size = New System.Drawing.Size(132, 227)
        Me.lblHorizontalSashCalComplete.TabIndex = 141
        Me.lblHorizontalSashCalComplete.Text = "Horizontal Sash" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Calibration Complete" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please" & _
    " Verify The Displayed Sash Open %."
        Me.lblHorizontalSashCalComplete.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblHorizontalSashCalComplete.Visible = False
        '
        'cmdCalVert
        '
        Me.cmdCalVert.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalVert.Location = New System.Drawing.Point(40, 20)
        Me.cmdCalVert.Name = "cmdCalVert"
        Me.cmdCalVert.Size = New System.Drawing.Size(132, 64)
        Me.cmdCalVert.TabIndex = 138
        Me.cmdCalVert.Text = "Calibrate Vertical Sash"
        Me.cmdCalVert.UseVisualStyleBackColor = True
        '
        'rbCalHorizontalSash
        '
        Me.rbCalHorizontalSash.AutoSize = True
        Me.rbCalHorizontalSash.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCalHorizontalSash.Location = New System.Drawing.Point(284, 429)
        Me.rbCalHorizontalSash.Name = "rbCalHorizontalSash"
        Me.rbCalHorizontalSash.Size = New System.Drawing.Size(141, 21)
        Me.rbCalHorizontalSash.TabIndex = 1
        Me.rbCalHorizontalSash.TabStop = True
        Me.rbCalHorizontalSash.Text = "Horizontal Sash"
        Me.rbCalHorizontalSash.UseVisualStyleBackColor = True
        '
        'rbCalVerticalSash
        '
        Me.rbCalVerticalSash.AutoSize = True
        Me.rbCalVerticalSash.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCalVerticalSash.Location = New System.Drawing.Point(284, 457)
        Me.rbCalVerticalSash.Name = "rbCalVerticalSash"
        Me.rbCalVerticalSash.Size = New System.Drawing.Size(122, 21)
        Me.rbCalVerticalSash.TabIndex = 0
        Me.rbCalVerticalSash.TabStop = True
        Me.rbCalVerticalSash.Text = "Vertical Sash"
        Me.rbCalVerticalSash.UseVisualStyleBackColor = True
        '
        'lblHorzSashPercentOpen_1
        '
        Me.lblHorzSashPercentOpen_1.AutoSize = True
        Me.lblHorzSashPercentOpen_1.Location = New System.Drawing.Point(678, 434)
        Me.lblHorzSashPercentOpen_1.Name = "lblHorzSashPercentOpen_1"
        Me.lblHorzSashPercentOpen_1.Size = New System.Drawing.Size(81, 13)
        Me.lblHorzSashPercentOpen_1.TabIndex = 116
        Me.lblHorzSashPercentOpen_1.Text = "Horizontal Sash"
        Me.lblHorzSashPercentOpen_1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblHorzSashPercentOpen_2
        '
        Me.lblHorzSashPercentOpen_2.BackColor = System.Drawing.SystemColors.Control
        Me.lblHorzSashPercentOpen_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHorzSashPercentOpen_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHorzSashPercentOpen_2.Location = New System.Drawing.Point(761, 430)
        Me.lblHorzSashPercentOpen_2.Name = "lblHorzSashPercentOpen_2"
        Me.lblHorzSashPercentOpen_2.Size = New System.Drawing.Size(56, 23)
        Me.lblHorzSashPercentOpen_2.TabIndex = 115
        Me.lblHorzSashPercentOpen_2.Text = "100%"
        Me.lblHorzSashPercentOpen_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVertSashPercentOpen_1
        '
        Me.lblVertSashPercentOpen_1.AutoSize = True
        Me.lblVertSashPercentOpen_1.Location = New System.Drawing.Point(689, 406)
        Me.lblVertSashPercentOpen_1.Name = "lblVertSashPercentOpen_1"
        Me.lblVertSashPercentOpen_1.Size = New System.Drawing.Size(69, 13)
        Me.lblVertSashPercentOpen_1.TabIndex = 118
        Me.lblVertSashPercentOpen_1.Text = "Vertical Sash"
        Me.lblVertSashPercentOpen_1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblVertSashPercentOpen_2
        '
        Me.lblVertSashPercentOpen_2.BackColor = System.Drawing.SystemColors.Control
        Me.lblVertSashPercentOpen_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVertSashPercentOpen_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVertSashPercentOpen_2.Location = New System.Drawing.Point(761, 402)
        Me.lblVertSashPercentOpen_2.Name = "lblVertSashPercentOpen_2"
        Me.lblVertSashPercentOpen_2.Size = New System.Drawing.Size(56, 23)
        Me.lblVertSashPercentOpen_2.TabIndex = 117
        Me.lblVertSashPercentOpen_2.Text = "100%"
        Me.lblVertSashPercentOpen_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotalSashPercentOpen_2
        '
        Me.lblTotalSashPercentOpen_2.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotalSashPercentOpen_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotalSashPercentOpen_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalSashPercentOpen_2.Location = New System.Drawing.Point(761, 458)
        Me.lblTotalSashPercentOpen_2.Name = "lblTotalSashPercentOpen_2"
        Me.lblTotalSashPercentOpen_2.Size = New System.Drawing.Size(56, 23)
        Me.lblTotalSashPercentOpen_2.TabIndex = 119
        Me.lblTotalSashPercentOpen_2.Text = "100%"
        Me.lblTotalSashPercentOpen_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotalSashPercentOpen_3
        '
        Me.lblTotalSashPercentOpen_3.AutoSize = True
        Me.lblTotalSashPercentOpen_3.Location = New System.Drawing.Point(821, 464)
        Me.lblTotalSashPercentOpen_3.Name = "lblTotalSashPercentOpen_3"
        Me.lblTotalSashPercentOpen_3.Size = New System.Drawing.Size(33, 13)
        Me.lblTotalSashPercentOpen_3.TabIndex = 120
        Me.lblTotalSashPercentOpen_3.Text = "Open"
        Me.lblTotalSashPercentOpen_3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblHorzSashPercentOpen_3
        '
        Me.lblHorzSashPercentOpen_3.AutoSize = True
        Me.lblHorzSashPercentOpen_3.Location = New System.Drawing.Point(821, 436)
        Me.lblHorzSashPercentOpen_3.Name = "lblHorzSashPercentOpen_3"
        Me.lblHorzSashPercentOpen_3.Size = New System.Drawing.Size(33, 13)
        Me.lblHorzSashPercentOpen_3.TabIndex = 121
        Me.lblHorzSashPercentOpen_3.Text = "Open"
        Me.lblHorzSashPercentOpen_3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblVertSashPercentOpen_3
        '
        Me.lblVertSashPercentOpen_3.AutoSize = True
        Me.lblVertSashPercentOpen_3.Location = New System.Drawing.Point(821, 408)
        Me.lblVertSashPercentOpen_3.Name = "lblVertSashPercentOpen_3"
        Me.lblVertSashPercentOpen_3.Size = New System.Drawing.Size(33, 13)
        Me.lblVertSashPercentOpen_3.TabIndex = 122
        Me.lblVertSashPercentOpen_3.Text = "Open"
        Me.lblVertSashPercentOpen_3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'pnlHorzSashPix
        '
        Me.pnlHorzSashPix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHorzSashPix.Controls.Add(Me.pbH10)
        Me.pnlHorzSashPix.Controls.Add(Me.pbH0)
        Me.pnlHorzSashPix.Controls.Add(Me.pbH1)
        Me.pnlHorzSashPix.Controls.Add(Me.pbH2)
        Me.pnlHorzSashPix.Controls.Add(Me.pbH3)
        Me.pnlHorzSashPix.Controls.Add(Me.pbH4)
        Me.pnlHorzSashPix.Controls.Add(Me.pbH5)
        Me.pnlHorzSashPix.Controls.Add(Me.pbH6)
        Me.pnlHorzSashPix.Controls.Add(Me.pbH7)
        Me.pnlHorzSashPix.Controls.Add(Me.pbH8)
        Me.pnlHorzSashPix.Controls.Add(Me.pbH9)
        Me.pnlHorzSashPix.Location = New System.Drawing.Point(0, 0)
        Me.pnlHorzSashPix.Name = "pnlHorzSashPix"
        Me.pnlHorzSashPix.Size = New System.Drawing.Size(180, 120)
        Me.pnlHorzSashPix.TabIndex = 134
        '
        'pbH10
        '
        Me.pbH10.Image = CType(resources.GetObject("pbH10.Image"), System.Drawing.Image)
        Me.pbH10.Location = New System.Drawing.Point(0, -4)
        Me.pbH10.Name = "pbH10"
        Me.pbH10.Size = New System.Drawing.Size(184, 120)
        Me.pbH10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbH10.TabIndex = 133
        Me.pbH10.TabStop = False
        '
        'pbH0
        '
        Me.pbH0.Image = CType(resources.GetObject("pbH0.Image"), System.Drawing.Image)
        Me.pbH0.Location = New System.Drawing.Point(0, -4)
        Me.pbH0.Name = "pbH0"
        Me.pbH0.Size = New System.Drawing.Size(184, 120)
        Me.pbH0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbH0.TabIndex = 123
        Me.pbH0.TabStop = False
        '
        'pbH1
        '
        Me.pbH1.Image = CType(resources.GetObject("pbH1.Image"), System.Drawing.Image)
        Me.pbH1.Location = New System.Drawing.Point(0, -4)
        Me.pbH1.Name = "pbH1"
        Me.pbH1.Size = New System.Drawing.Size(184, 120)
        Me.pbH1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbH1.TabIndex = 124
        Me.pbH1.TabStop = False
        '
        'pbH2
        '
        Me.pbH2.Image = CType(resources.GetObject("pbH2.Image"), System.Drawing.Image)
        Me.pbH2.Location = New System.Drawing.Point(0, -4)
        Me.pbH2.Name = "pbH2"
        Me.pbH2.Size = New System.Drawing.Size(184, 120)
        Me.pbH2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbH2.TabIndex = 125
        Me.pbH2.TabStop = False
        '
        'pbH3
        '
        Me.pbH3.Image = CType(resources.GetObject("pbH3.Image"), System.Drawing.Image)
        Me.pbH3.Location = New System.Drawing.Point(0, -4)
        Me.pbH3.Name = "pbH3"
        Me.pbH3.Size = New System.Drawing.Size(184, 120)
        Me.pbH3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbH3.TabIndex = 126
        Me.pbH3.TabStop = False
        '
        'pbH4
        '
        Me.pbH4.Image = CType(resources.GetObject("pbH4.Image"), System.Drawing.Image)
        Me.pbH4.Location = New System.Drawing.Point(0, -4)
        Me.pbH4.Name = "pbH4"
        Me.pbH4.Size = New System.Drawing.Size(184, 120)
        Me.pbH4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbH4.TabIndex = 127
        Me.pbH4.TabStop = False
        '
        'pbH5
        '
        Me.pbH5.Image = CType(resources.GetObject("pbH5.Image"), System.Drawing.Image)
        Me.pbH5.Location = New System.Drawing.Point(0, -4)
        Me.pbH5.Name = "pbH5"
        Me.pbH5.Size = New System.Drawing.Size(184, 120)
        Me.pbH5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbH5.TabIndex = 128
        Me.pbH5.TabStop = False
        '
        'pbH6
        '
        Me.pbH6.Image = CType(resources.GetObject("pbH6.Image"), System.Drawing.Image)
        Me.pbH6.Location = New System.Drawing.Point(0, -4)
        Me.pbH6.Name = "pbH6"
        Me.pbH6.Size = New System.Drawing.Size(184, 120)
        Me.pbH6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbH6.TabIndex = 129
        Me.pbH6.TabStop = False
        '
        'pbH7
        '
        Me.pbH7.Image = CType(resources.GetObject("pbH7.Image"), System.Drawing.Image)
        Me.pbH7.Location = New System.Drawing.Point(0, -4)
        Me.pbH7.Name = "pbH7"
        Me.pbH7.Size = New System.Drawing.Size(184, 120)
        Me.pbH7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbH7.TabIndex = 130
        Me.pbH7.TabStop = False
        '
        'pbH8
        '
        Me.pbH8.Image = CType(resources.GetObject("pbH8.Image"), System.Drawing.Image)
        Me.pbH8.Location = New System.Drawing.Point(0, -4)
        Me.pbH8.Name = "pbH8"
        Me.pbH8.Size = New System.Drawing.Size(184, 120)
        Me.pbH8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbH8.TabIndex = 131
        Me.pbH8.TabStop = False
        '
        'pbH9
        '
        Me.pbH9.Image = CType(resources.GetObject("pbH9.Image"), System.Drawing.Image)
        Me.pbH9.Location = New System.Drawing.Point(0, -4)
        Me.pbH9.Name = "pbH9"
        Me.pbH9.Size = New System.Drawing.Size(184, 120)
        Me.pbH9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbH9.TabIndex = 132
        Me.pbH9.TabStop = False
        '
        'pnlVertSashPix
        '
        Me.pnlVertSashPix.Controls.Add(Me.pnlVertHorzBackground)
        Me.pnlVertSashPix.Controls.Add(Me.pbHood0)
        Me.pnlVertSashPix.Controls.Add(Me.pbHood1)
        Me.pnlVertSashPix.Controls.Add(Me.pbHood2)
        Me.pnlVertSashPix.Controls.Add(Me.pbHood3)
        Me.pnlVertSashPix.Controls.Add(Me.pbHood4)
        Me.pnlVertSashPix.Controls.Add(Me.pbHood5)
        Me.pnlVertSashPix.Controls.Add(Me.pbHood6)
        Me.pnlVertSashPix.Controls.Add(Me.pbHood7)
        Me.pnlVertSashPix.Controls.Add(Me.pbHood8)
        Me.pnlVertSashPix.Controls.Add(Me.pbHood9)
        Me.pnlVertSashPix.Controls.Add(Me.pbHood10)
        Me.pnlVertSashPix.Location = New System.Drawing.Point(453, 226)
        Me.pnlVertSashPix.Name = "pnlVertSashPix"
        Me.pnlVertSashPix.Size = New System.Drawing.Size(220, 388)
        Me.pnlVertSashPix.TabIndex = 136
        '
        'pnlVertHorzBackground
        '
        Me.pnlVertHorzBackground.BackColor = System.Drawing.Color.White
        Me.pnlVertHorzBackground.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlVertHorzBackground.Controls.Add(Me.pnlHorzSashPix)
        Me.pnlVertHorzBackground.Location = New System.Drawing.Point(20, 136)
        Me.pnlVertHorzBackground.Name = "pnlVertHorzBackground"
        Me.pnlVertHorzBackground.Size = New System.Drawing.Size(180, 120)
        Me.pnlVertHorzBackground.TabIndex = 137
        '
        'pbHood0
        '
        Me.pbHood0.Image = CType(resources.GetObject("pbHood0.Image"), System.Drawing.Image)
        Me.pbHood0.Location = New System.Drawing.Point(4, 4)
        Me.pbHood0.Name = "pbHood0"
        Me.pbHood0.Size = New System.Drawing.Size(212, 380)
        Me.pbHood0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbHood0.TabIndex = 98
        Me.pbHood0.TabStop = False
        '
        'pbHood1
        '
        Me.pbHood1.Image = CType(resources.GetObject("pbHood1.Image"), System.Drawing.Image)
        Me.pbHood1.Location = New System.Drawing.Point(4, 4)
        Me.pbHood1.Name = "pbHood1"
        Me.pbHood1.Size = New System.Drawing.Size(212, 380)
        Me.pbHood1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbHood1.TabIndex = 99
        Me.pbHood1.TabStop = False
        '
        'pbHood2
        '
        Me.pbHood2.Image = CType(resources.GetObject("pbHood2.Image"), System.Drawing.Image)
        Me.pbHood2.Location = New System.Drawing.Point(4, 4)
        Me.pbHood2.Name = "pbHood2"
        Me.pbHood2.Size = New System.Drawing.Size(212, 380)
        Me.pbHood2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbHood2.TabIndex = 100
        Me.pbHood2.TabStop = False
        '
        'pbHood3
        '
        Me.pbHood3.Image = CType(resources.GetObject("pbHood3.Image"), System.Drawing.Image)
        Me.pbHood3.Location = New System.Drawing.Point(4, 4)
        Me.pbHood3.Name = "pbHood3"
        Me.pbHood3.Size = New System.Drawing.Size(212, 380)
        Me.pbHood3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbHood3.TabIndex = 101
        Me.pbHood3.TabStop = False
        '
        'pbHood4
        '
        Me.pbHood4.Image = CType(resources.GetObject("pbHood4.Image"), System.Drawing.Image)
        Me.pbHood4.Location = New System.Drawing.Point(4, 4)
        Me.pbHood4.Name = "pbHood4"
        Me.pbHood4.Size = New System.Drawing.Size(212, 380)
        Me.pbHood4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbHood4.TabIndex = 102
        Me.pbHood4.TabStop = False
        '
        'pbHood5
        '
        Me.pbHood5.Image = CType(resources.GetObject("pbHood5.Image"), System.Drawing.Image)
        Me.pbHood5.Location = New System.Drawing.Point(4, 4)
        Me.pbHood5.Name = "pbHood5"
        Me.pbHood5.Size = New System.Drawing.Size(212, 380)
        Me.pbHood5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbHood5.TabIndex = 103
        Me.pbHood5.TabStop = False
        '
        'pbHood6
        '
        Me.pbHood6.Image = CType(resources.GetObject("pbHood6.Image"), System.Drawing.Image)
        Me.pbHood6.Location = New System.Drawing.Point(4, 4)
        Me.pbHood6.Name = "pbHood6"
        Me.pbHood6.Size = New System.Drawing.Size(212, 380)
        Me.pbHood6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbHood6.TabIndex = 104
        Me.pbHood6.TabStop = False
        '
        'pbHood7
        '
        Me.pbHood7.Image = CType(resources.GetObject("pbHood7.Image"), System.Drawing.Image)
        Me.pbHood7.Location = New System.Drawing.Point(4, 4)
        Me.pbHood7.Name = "pbHood7"
        Me.pbHood7.Size = New System.Drawing.Size(212, 380)
        Me.pbHood7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbHood7.TabIndex = 105
        Me.pbHood7.TabStop = False
        '
        'pbHood8
        '
        Me.pbHood8.Image = CType(resources.GetObject("pbHood8.Image"), System.Drawing.Image)
        Me.pbHood8.Location = New System.Drawing.Point(4, 4)
        Me.pbHood8.Name = "pbHood8"
        Me.pbHood8.Size = New System.Drawing.Size(212, 380)
        Me.pbHood8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbHood8.TabIndex = 106
        Me.pbHood8.TabStop = False
        '
        'pbHood9
        '
        Me.pbHood9.Image = CType(resources.GetObject("pbHood9.Image"), System.Drawing.Image)
        Me.pbHood9.Location = New System.Drawing.Point(4, 4)
        Me.pbHood9.Name = "pbHood9"
        Me.pbHood9.Size = New System.Drawing.Size(212, 380)
        Me.pbHood9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbHood9.TabIndex = 107
        Me.pbHood9.TabStop = False
        '
        'pbHood10
        '
        Me.pbHood10.Image = CType(resources.GetObject("pbHood10.Image"), System.Drawing.Image)
        Me.pbHood10.Location = New System.Drawing.Point(4, 4)
        Me.pbHood10.Name = "pbHood10"
        Me.pbHood10.Size = New System.Drawing.Size(212, 380)
        Me.pbHood10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbHood10.TabIndex = 108
        Me.pbHood10.TabStop = False
        '
        'cmdInitiateSashCal
        '
        Me.cmdInitiateSashCal.Enabled = False
        Me.cmdInitiateSashCal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInitiateSashCal.Location = New System.Drawing.Point(52, 425)
        Me.cmdInitiateSashCal.Name = "cmdInitiateSashCal"
        Me.cmdInitiateSashCal.Size = New System.Drawing.Size(184, 64)
        Me.cmdInitiateSashCal.TabIndex = 137
        Me.cmdInitiateSashCal.Text = "Select Sash To Calibrate Then" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "> CLICK HERE <"
        Me.cmdInitiateSashCal.UseVisualStyleBackColor = True
        '
        'tmrVertSashUp
        '
        Me.tmrVertSashUp.Interval = 250
        '
        'tmrVertSashDown
        '
        Me.tmrVertSashDown.Interval = 250
        '
        'tmrHorzSashClosed
        '
        Me.tmrHorzSashClosed.Interval = 250
        '
        'tmrHorzSashOpen
        '
        Me.tmrHorzSashOpen.Interval = 250
        '
        'gbSashSensors
        '
        Me.gbSashSensors.Controls.Add(Me.pnlVertSashSensors)
        Me.gbSashSensors.Controls.Add(Me.pnlHorzSashSensors)
        Me.gbSashSensors.Location = New System.Drawing.Point(12, 12)
        Me.gbSashSensors.Name = "gbSashSensors"
        Me.gbSashSensors.Size = New System.Drawing.Size(427, 208)
        Me.gbSashSensors.TabIndex = 138
        Me.gbSashSensors.TabStop = False
        Me.gbSashSensors.Text = "Sash Sensor Settings"
        '
        'pnlVertSashSensors
        '
        Me.pnlVertSashSensors.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlVertSashSensors.Controls.Add(Me.cmboNumberOfVertSashes)
        Me.pnlVertSashSensors.Controls.Add(Me.pnlVertSashSensorImg)
        Me.pnlVertSashSensors.Controls.Add(Me.lblVertSashSensor)
        Me.pnlVertSashSensors.Location = New System.Drawing.Point(0, 16)
        Me.pnlVertSashSensors.Name = "pnlVertSashSensors"
        Me.pnlVertSashSensors.Size = New System.Drawing.Size(175, 186)
        Me.pnlVertSashSensors.TabIndex = 3
        Me.pnlVertSashSensors.Visible = False
        '
        'cmboNumberOfVertSashes
        '
        Me.cmboNumberOfVertSashes.FormattingEnabled = True
        Me.cmboNumberOfVertSashes.Items.AddRange(New Object() {"1", "2", "3", "4", "5+"})
        Me.cmboNumberOfVertSashes.Location = New System.Drawing.Point(71, 160)
        Me.cmboNumberOfVertSashes.Name = "cmboNumberOfVertSashes"
        Me.cmboNumberOfVertSashes.Size = New System.Drawing.Size(38, 21)
        Me.cmboNumberOfVertSashes.TabIndex = 8
        '
        'pnlVertSashSensorImg
        '
        Me.pnlVertSashSensorImg.BackgroundImage = My.Resources.Resources.VertHood1
        Me.pnlVertSashSensorImg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlVertSashSensorImg.Location = New System.Drawing.Point(1, 3)
        Me.pnlVertSashSensorImg.Name = "pnlVertSashSensorImg"
        Me.pnlVertSashSensorImg.Size = New System.Drawing.Size(170, 141)
        Me.pnlVertSashSensorImg.TabIndex = 7
        '
        'lblVertSashSensor
        '
        Me.lblVertSashSensor.AutoSize = True
        Me.lblVertSashSensor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVertSashSensor.Location = New System.Drawing.Point(8, 147)
        Me.lblVertSashSensor.Name = "lblVertSashSensor"
        Me.lblVertSashSensor.Size = New System.Drawing.Size(161, 13)
        Me.lblVertSashSensor.TabIndex = 6
        Me.lblVertSashSensor.Text = "Number of Vertical Sashes:"
        '
        'pnlHorzSashSensors
        '
        Me.pnlHorzSashSensors.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHorzSashSensors.Controls.Add(Me.rbHorzSashSensorHigh)
        Me.pnlHorzSashSensors.Controls.Add(Me.rbHorzSashSensorLow)
        Me.pnlHorzSashSensors.Controls.Add(Me.lblHorzSashSensor)
        Me.pnlHorzSashSensors.Controls.Add(Me.pnlHorzSashSensorImg)
        Me.pnlHorzSashSensors.Location = New System.Drawing.Point(178, 16)
        Me.pnlHorzSashSensors.Name = "pnlHorzSashSensors"
        Me.pnlHorzSashSensors.Size = New System.Drawing.Size(249, 186)
        Me.pnlHorzSashSensors.TabIndex = 1
        Me.pnlHorzSashSensors.Visible = False
        '
        'rbHorzSashSensorHigh
        '
        Me.rbHorzSashSensorHigh.AutoSize = True
        Me.rbHorzSashSensorHigh.Location = New System.Drawing.Point(102, 19)
        Me.rbHorzSashSensorHigh.Name = "rbHorzSashSensorHigh"
        Me.rbHorzSashSensorHigh.Size = New System.Drawing.Size(80, 17)
        Me.rbHorzSashSensorHigh.TabIndex = 3
        Me.rbHorzSashSensorHigh.TabStop = True
        Me.rbHorzSashSensorHigh.Text = "81"" to 300"""
        Me.rbHorzSashSensorHigh.UseVisualStyleBackColor = True
        '
        'rbHorzSashSensorLow
        '
        Me.rbHorzSashSensorLow.AutoSize = True
        Me.rbHorzSashSensorLow.Location = New System.Drawing.Point(5, 19)
        Me.rbHorzSashSensorLow.Name = "rbHorzSashSensorLow"
        Me.rbHorzSashSensorLow.Size = New System.Drawing.Size(71, 17)
        Me.rbHorzSashSensorLow.TabIndex = 2
        Me.rbHorzSashSensorLow.TabStop = True
        Me.rbHorzSashSensorLow.Text = "Up to 80"""
        Me.rbHorzSashSensorLow.UseVisualStyleBackColor = True
        '
        'lblHorzSashSensor
        '
        Me.lblHorzSashSensor.AutoSize = True
        Me.lblHorzSashSensor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHorzSashSensor.Location = New System.Drawing.Point(2, 3)
        Me.lblHorzSashSensor.Name = "lblHorzSashSensor"
        Me.lblHorzSashSensor.Size = New System.Drawing.Size(242, 13)
        Me.lblHorzSashSensor.TabIndex = 1
        Me.lblHorzSashSensor.Text = "Combined HSS Length (L = L1 + L2 + ...):"
        '
        'pnlHorzSashSensorImg
        '
        Me.pnlHorzSashSensorImg.BackgroundImage = My.Resources.Resources.Horiz_Sash
        Me.pnlHorzSashSensorImg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlHorzSashSensorImg.Location = New System.Drawing.Point(-1, 42)
        Me.pnlHorzSashSensorImg.Name = "pnlHorzSashSensorImg"
        Me.pnlHorzSashSensorImg.Size = New System.Drawing.Size(249, 143)
        Me.pnlHorzSashSensorImg.TabIndex = 0
        '
        'tbNumberOfVertSashes
        '
        Me.tbNumberOfVertSashes.Location = New System.Drawing.Point(1078, 230)
        Me.tbNumberOfVertSashes.Name = "tbNumberOfVertSashes"
        Me.tbNumberOfVertSashes.Size = New System.Drawing.Size(100, 20)
        Me.tbNumberOfVertSashes.TabIndex = 8
        '
        'rbVertSashSensor5
        '
        Me.rbVertSashSensor5.AutoSize = True
        Me.rbVertSashSensor5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rbVertSashSensor5.Location = New System.Drawing.Point(1178, 172)
        Me.rbVertSashSensor5.Name = "rbVertSashSensor5"
        Me.rbVertSashSensor5.Size = New System.Drawing.Size(31, 17)
        Me.rbVertSashSensor5.TabIndex = 5
        Me.rbVertSashSensor5.TabStop = True
        Me.rbVertSashSensor5.Text = "5"
        Me.rbVertSashSensor5.UseVisualStyleBackColor = True
        '
        'rbVertSashSensor4
        '
        Me.rbVertSashSensor4.AutoSize = True
        Me.rbVertSashSensor4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rbVertSashSensor4.Location = New System.Drawing.Point(1147, 172)
        Me.rbVertSashSensor4.Name = "rbVertSashSensor4"
        Me.rbVertSashSensor4.Size = New System.Drawing.Size(31, 17)
        Me.rbVertSashSensor4.TabIndex = 4
        Me.rbVertSashSensor4.TabStop = True
        Me.rbVertSashSensor4.Text = "4"
        Me.rbVertSashSensor4.UseVisualStyleBackColor = True
        '
        'rbVertSashSensor3
        '
        Me.rbVertSashSensor3.AutoSize = True
        Me.rbVertSashSensor3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rbVertSashSensor3.Location = New System.Drawing.Point(1116, 172)
        Me.rbVertSashSensor3.Name = "rbVertSashSensor3"
        Me.rbVertSashSensor3.Size = New System.Drawing.Size(31, 17)
        Me.rbVertSashSensor3.TabIndex = 3
        Me.rbVertSashSensor3.TabStop = True
        Me.rbVertSashSensor3.Text = "3"
        Me.rbVertSashSensor3.UseVisualStyleBackColor = True
        '
        'rbVertSashSensor2
        '
        Me.rbVertSashSensor2.AutoSize = True
        Me.rbVertSashSensor2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rbVertSashSensor2.Location = New System.Drawing.Point(1085, 172)
        Me.rbVertSashSensor2.Name = "rbVertSashSensor2"
        Me.rbVertSashSensor2.Size = New System.Drawing.Size(31, 17)
        Me.rbVertSashSensor2.TabIndex = 2
        Me.rbVertSashSensor2.TabStop = True
        Me.rbVertSashSensor2.Text = "2"
        Me.rbVertSashSensor2.UseVisualStyleBackColor = True
        '
        'rbVertSashSensor1
        '
        Me.rbVertSashSensor1.AutoSize = True
        Me.rbVertSashSensor1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rbVertSashSensor1.Location = New System.Drawing.Point(1054, 172)
        Me.rbVertSashSensor1.Name = "rbVertSashSensor1"
        Me.rbVertSashSensor1.Size = New System.Drawing.Size(31, 17)
        Me.rbVertSashSensor1.TabIndex = 0
        Me.rbVertSashSensor1.TabStop = True
        Me.rbVertSashSensor1.Text = "1"
        Me.rbVertSashSensor1.UseVisualStyleBackColor = True
        '
        'frmAVC_CalibrateSash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(867, 619)
        Me.Controls.Add(Me.tbNumberOfVertSashes)
        Me.Controls.Add(Me.gbSashSensors)
        Me.Controls.Add(Me.pnlVertSashPix)
        Me.Controls.Add(Me.rbVertSashSensor5)
        Me.Controls.Add(Me.rbVertSashSensor4)
        Me.Controls.Add(Me.lblVertSashPercentOpen_3)
        Me.Controls.Add(Me.rbVertSashSensor3)
        Me.Controls.Add(Me.lblHorzSashPercentOpen_3)
        Me.Controls.Add(Me.rbVertSashSensor2)
        Me.Controls.Add(Me.lblTotalSashPercentOpen_3)
        Me.Controls.Add(Me.rbVertSashSensor1)
        Me.Controls.Add(Me.lblTotalSashPercentOpen_2)
        Me.Controls.Add(Me.lblVertSashPercentOpen_1)
        Me.Controls.Add(Me.lblVertSashPercentOpen_2)
        Me.Controls.Add(Me.lblHorzSashPercentOpen_1)
        Me.Controls.Add(Me.lblHorzSashPercentOpen_2)
        Me.Controls.Add(Me.gbSashSelect)
        Me.Controls.Add(Me.lblTotalSashPercentOpen_1)
        Me.Controls.Add(Me.cmdInitiateSashCal)
        Me.Controls.Add(Me.rbCalHorizontalSash)
        Me.Controls.Add(Me.rbCalVerticalSash)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmAVC_CalibrateSash"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calibrate Sash"
        Me.gbSashSelect.ResumeLayout(False)
        Me.pnlHorzSashPix.ResumeLayout(False)
        CType(Me.pbH10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbH0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbH1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbH2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbH3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbH4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbH5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbH6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbH7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbH8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbH9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlVertSashPix.ResumeLayout(False)
        Me.pnlVertHorzBackground.ResumeLayout(False)
        CType(Me.pbHood0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbHood1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbHood2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbHood3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbHood4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbHood5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbHood6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbHood7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbHood8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbHood9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbHood10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSashSensors.ResumeLayout(False)
        Me.pnlVertSashSensors.ResumeLayout(False)
        Me.pnlVertSashSensors.PerformLayout()
        Me.pnlHorzSashSensors.ResumeLayout(False)
        Me.pnlHorzSashSensors.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdOpenSashMax As System.Windows.Forms.Button
    Friend WithEvents cmdCloseSashToMin As System.Windows.Forms.Button
    Friend WithEvents tmrUpdateData As System.Windows.Forms.Timer
    Friend WithEvents pbHood0 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHood1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHood2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHood3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHood4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHood5 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHood6 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHood7 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHood8 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHood9 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHood10 As System.Windows.Forms.PictureBox
    Friend WithEvents lblCalibrationComplete As System.Windows.Forms.Label
    Friend WithEvents tmrGetSashPosition As System.Windows.Forms.Timer
    Friend WithEvents lblTotalSashPercentOpen_1 As System.Windows.Forms.Label
    Friend WithEvents lblNoSashInputSelected As System.Windows.Forms.Label
    Friend WithEvents gbSashSelect As System.Windows.Forms.GroupBox
    Friend WithEvents rbCalHorizontalSash As System.Windows.Forms.RadioButton
    Friend WithEvents rbCalVerticalSash As System.Windows.Forms.RadioButton
    Friend WithEvents lblHorzSashPercentOpen_1 As System.Windows.Forms.Label
    Friend WithEvents lblHorzSashPercentOpen_2 As System.Windows.Forms.Label
    Friend WithEvents lblVertSashPercentOpen_1 As System.Windows.Forms.Label
    Friend WithEvents lblVertSashPercentOpen_2 As System.Windows.Forms.Label
    Friend WithEvents lblTotalSashPercentOpen_2 As System.Windows.Forms.Label
    Friend WithEvents lblTotalSashPercentOpen_3 As System.Windows.Forms.Label
    Friend WithEvents lblHorzSashPercentOpen_3 As System.Windows.Forms.Label
    Friend WithEvents lblVertSashPercentOpen_3 As System.Windows.Forms.Label
    Friend WithEvents pbH0 As System.Windows.Forms.PictureBox
    Friend WithEvents pbH1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbH2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbH3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbH4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbH5 As System.Windows.Forms.PictureBox
    Friend WithEvents pbH6 As System.Windows.Forms.PictureBox
    Friend WithEvents pbH7 As System.Windows.Forms.PictureBox
    Friend WithEvents pbH8 As System.Windows.Forms.PictureBox
    Friend WithEvents pbH9 As System.Windows.Forms.PictureBox
    Friend WithEvents pbH10 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlHorzSashPix As System.Windows.Forms.Panel
    Friend WithEvents pnlVertSashPix As System.Windows.Forms.Panel
    Friend WithEvents pnlVertHorzBackground As System.Windows.Forms.Panel
    Friend WithEvents cmdInitiateSashCal As System.Windows.Forms.Button
    Friend WithEvents cmdCalHorz As System.Windows.Forms.Button
    Friend WithEvents cmdCalVert As System.Windows.Forms.Button
    Friend WithEvents tmrVertSashUp As System.Windows.Forms.Timer
    Friend WithEvents tmrVertSashDown As System.Windows.Forms.Timer
    Friend WithEvents tmrHorzSashClosed As System.Windows.Forms.Timer
    Friend WithEvents tmrHorzSashOpen As System.Windows.Forms.Timer
    Friend WithEvents lblVerticalSashCalComplete As System.Windows.Forms.Label
    Friend WithEvents lblHorizontalSashCalComplete As System.Windows.Forms.Label
    Friend WithEvents gbSashSensors As System.Windows.Forms.GroupBox
    Friend WithEvents pnlVertSashSensors As System.Windows.Forms.Panel
    Friend WithEvents pnlHorzSashSensors As System.Windows.Forms.Panel
    Friend WithEvents pnlVertSashSensorImg As System.Windows.Forms.Panel
    Friend WithEvents lblVertSashSensor As System.Windows.Forms.Label
    Friend WithEvents rbVertSashSensor5 As System.Windows.Forms.RadioButton
    Friend WithEvents rbVertSashSensor4 As System.Windows.Forms.RadioButton
    Friend WithEvents rbVertSashSensor3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbVertSashSensor2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbVertSashSensor1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbHorzSashSensorHigh As System.Windows.Forms.RadioButton
    Friend WithEvents rbHorzSashSensorLow As System.Windows.Forms.RadioButton
    Friend WithEvents lblHorzSashSensor As System.Windows.Forms.Label
    Friend WithEvents pnlHorzSashSensorImg As System.Windows.Forms.Panel
    Friend WithEvents tbNumberOfVertSashes As System.Windows.Forms.TextBox
    Friend WithEvents cmboNumberOfVertSashes As System.Windows.Forms.ComboBox
End Class
