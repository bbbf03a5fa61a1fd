<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSystemInfo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSystemInfo))
        Me.pnlledUSBPowerSelected = New System.Windows.Forms.Panel()
        Me.ledUSBPowerSelectedBlack = New System.Windows.Forms.PictureBox()
        Me.ledUSBPowerSelectedRed = New System.Windows.Forms.PictureBox()
        Me.ledUSBPowerSelectedGreen = New System.Windows.Forms.PictureBox()
        Me.lblDisplayConnected = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblUsbPowerSelected = New System.Windows.Forms.Label()
        Me.chkBACnetBoardAttached = New System.Windows.Forms.CheckBox()
        Me.tmr1000 = New System.Windows.Forms.Timer(Me.components)
        Me.chkAcPowerAttached = New System.Windows.Forms.CheckBox()
        Me.chkMainPowerSelected = New System.Windows.Forms.CheckBox()
        Me.chkUSBPowerSelected = New System.Windows.Forms.CheckBox()
        Me.lblBACnetBoardInstalled = New System.Windows.Forms.Label()
        Me.ledDisplayConnectedBlack = New System.Windows.Forms.PictureBox()
        Me.ledDisplayConnectedGreen = New System.Windows.Forms.PictureBox()
        Me.ledBACnetBoardAttachedBlack = New System.Windows.Forms.PictureBox()
        Me.ledBACnetBoardAttachedGreen = New System.Windows.Forms.PictureBox()
        Me.ledBACnetBoardAttachedRed = New System.Windows.Forms.PictureBox()
        Me.ledDisplayConnectedRed = New System.Windows.Forms.PictureBox()
        Me.ledAcPowerAttachedBlack = New System.Windows.Forms.PictureBox()
        Me.ledAcPowerAttachedGreen = New System.Windows.Forms.PictureBox()
        Me.ledAcPowerAttachedRed = New System.Windows.Forms.PictureBox()
        Me.ledAccuNetBoardInstalledBlack = New System.Windows.Forms.PictureBox()
        Me.ledAccuNetBoardInstalledGreen = New System.Windows.Forms.PictureBox()
        Me.ledAccuNetBoardInstalledRed = New System.Windows.Forms.PictureBox()
        Me.chkAccuNetBoardAttached = New System.Windows.Forms.CheckBox()
        Me.lblBluetoothConnected = New System.Windows.Forms.Label()
        Me.ledBluetoothConnectedBlack = New System.Windows.Forms.PictureBox()
        Me.ledBluetoothConnectedGreen = New System.Windows.Forms.PictureBox()
        Me.ledBluetoothConnectedRed = New System.Windows.Forms.PictureBox()
        Me.pnlledUSBPowerSelected.SuspendLayout()
        CType(Me.ledUSBPowerSelectedBlack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledUSBPowerSelectedRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledUSBPowerSelectedGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledDisplayConnectedBlack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledDisplayConnectedGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledBACnetBoardAttachedBlack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledBACnetBoardAttachedGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledBACnetBoardAttachedRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledDisplayConnectedRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledAcPowerAttachedBlack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledAcPowerAttachedGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledAcPowerAttachedRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledAccuNetBoardInstalledBlack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledAccuNetBoardInstalledGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledAccuNetBoardInstalledRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledBluetoothConnectedBlack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledBluetoothConnectedGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ledBluetoothConnectedRed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlledUSBPowerSelected
        '
        Me.pnlledUSBPowerSelected.BackColor = System.Drawing.Color.Transparent
        Me.pnlledUSBPowerSelected.Controls.Add(Me.ledUSBPowerSelectedBlack)
        Me.pnlledUSBPowerSelected.Controls.Add(Me.ledUSBPowerSelectedRed)
        Me.pnlledUSBPowerSelected.Controls.Add(Me.ledUSBPowerSelectedGreen)
        Me.pnlledUSBPowerSelected.Location = New System.Drawing.Point(27, 58)
        Me.pnlledUSBPowerSelected.Name = "pnlledUSBPowerSelected"
        Me.pnlledUSBPowerSelected.Size = New System.Drawing.Size(42, 42)
        Me.pnlledUSBPowerSelected.TabIndex = 54
        '
        'ledUSBPowerSelectedBlack
        '
        Me.ledUSBPowerSelectedBlack.Image = My.Resources.Resources.LEDblack
        Me.ledUSBPowerSelectedBlack.Location = New System.Drawing.Point(5, 5)
        Me.ledUSBPowerSelectedBlack.Name = "ledUSBPowerSelectedBlack"
        Me.ledUSBPowerSelectedBlack.Size = New System.Drawing.Size(32, 32)
        Me.ledUSBPowerSelectedBlack.TabIndex = 21
        Me.ledUSBPowerSelectedBlack.TabStop = False
        '
        'ledUSBPowerSelectedRed
        '
        Me.ledUSBPowerSelectedRed.Image = My.Resources.Resources.LEDred
        Me.ledUSBPowerSelectedRed.Location = New System.Drawing.Point(5, 5)
        Me.ledUSBPowerSelectedRed.Name = "ledUSBPowerSelectedRed"
        Me.ledUSBPowerSelectedRed.Size = New System.Drawing.Size(32, 32)
        Me.ledUSBPowerSelectedRed.TabIndex = 19
        Me.ledUSBPowerSelectedRed.TabStop = False
        '
        'ledUSBPowerSelectedGreen
        '
        Me.ledUSBPowerSelectedGreen.Image = My.Resources.Resources.LEDgreen
        Me.ledUSBPowerSelectedGreen.Location = New System.Drawing.Point(5, 5)
        Me.ledUSBPowerSelectedGreen.Name = "ledUSBPowerSelectedGreen"
        Me.ledUSBPowerSelectedGreen.Size = New System.Drawing.Size(32, 32)
        Me.ledUSBPowerSelectedGreen.TabIndex = 20
        Me.ledUSBPowerSelectedGreen.TabStop = False
        '
        'lblDisplayConnected
        '
        Me.lblDisplayConnected.AutoSize = True
        Me.lblDisplayConnected.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDisplayConnected.Location = New System.Drawing.Point(70, 184)
        Me.lblDisplayConnected.Name = "lblDisplayConnected"
        Me.lblDisplayConnected.Size = New System.Drawing.Size(126, 17)
        Me.lblDisplayConnected.TabIndex = 41
        Me.lblDisplayConnected.Text = "Display Connected"
        Me.lblDisplayConnected.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(70, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(148, 17)
        Me.Label4.TabIndex = 40
        Me.Label4.Text = "24V Power Connected"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(70, 108)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(159, 17)
        Me.Label3.TabIndex = 39
        Me.Label3.Text = "AccuNet Board Installed"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUsbPowerSelected
        '
        Me.lblUsbPowerSelected.AutoSize = True
        Me.lblUsbPowerSelected.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsbPowerSelected.Location = New System.Drawing.Point(70, 71)
        Me.lblUsbPowerSelected.Name = "lblUsbPowerSelected"
        Me.lblUsbPowerSelected.Size = New System.Drawing.Size(138, 17)
        Me.lblUsbPowerSelected.TabIndex = 38
        Me.lblUsbPowerSelected.Text = "USB Power Selected"
        Me.lblUsbPowerSelected.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkBACnetBoardAttached
        '
        Me.chkBACnetBoardAttached.AutoCheck = False
        Me.chkBACnetBoardAttached.AutoSize = True
        Me.chkBACnetBoardAttached.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBACnetBoardAttached.Location = New System.Drawing.Point(208, 366)
        Me.chkBACnetBoardAttached.Name = "chkBACnetBoardAttached"
        Me.chkBACnetBoardAttached.Size = New System.Drawing.Size(176, 21)
        Me.chkBACnetBoardAttached.TabIndex = 32
        Me.chkBACnetBoardAttached.Text = "BACnet Board Attached"
        Me.chkBACnetBoardAttached.UseVisualStyleBackColor = True
        '
        'tmr1000
        '
        Me.tmr1000.Enabled = True
        Me.tmr1000.Interval = 500
        '
        'chkAcPowerAttached
        '
        Me.chkAcPowerAttached.AutoCheck = False
        Me.chkAcPowerAttached.AutoSize = True
        Me.chkAcPowerAttached.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAcPowerAttached.Location = New System.Drawing.Point(208, 447)
        Me.chkAcPowerAttached.Name = "chkAcPowerAttached"
        Me.chkAcPowerAttached.Size = New System.Drawing.Size(149, 21)
        Me.chkAcPowerAttached.TabIndex = 36
        Me.chkAcPowerAttached.Text = "AC Power Available"
        Me.chkAcPowerAttached.UseVisualStyleBackColor = True
        '
        'chkMainPowerSelected
        '
        Me.chkMainPowerSelected.AutoCheck = False
        Me.chkMainPowerSelected.AutoSize = True
        Me.chkMainPowerSelected.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMainPowerSelected.Location = New System.Drawing.Point(208, 474)
        Me.chkMainPowerSelected.Name = "chkMainPowerSelected"
        Me.chkMainPowerSelected.Size = New System.Drawing.Size(159, 21)
        Me.chkMainPowerSelected.TabIndex = 34
        Me.chkMainPowerSelected.Text = "Main Power Selected"
        Me.chkMainPowerSelected.UseVisualStyleBackColor = True
        '
        'chkUSBPowerSelected
        '
        Me.chkUSBPowerSelected.AutoCheck = False
        Me.chkUSBPowerSelected.AutoSize = True
        Me.chkUSBPowerSelected.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUSBPowerSelected.Location = New System.Drawing.Point(208, 393)
        Me.chkUSBPowerSelected.Name = "chkUSBPowerSelected"
        Me.chkUSBPowerSelected.Size = New System.Drawing.Size(157, 21)
        Me.chkUSBPowerSelected.TabIndex = 33
        Me.chkUSBPowerSelected.Text = "USB Power Selected"
        Me.chkUSBPowerSelected.UseVisualStyleBackColor = True
        '
        'lblBACnetBoardInstalled
        '
        Me.lblBACnetBoardInstalled.AutoSize = True
        Me.lblBACnetBoardInstalled.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBACnetBoardInstalled.Location = New System.Drawing.Point(70, 146)
        Me.lblBACnetBoardInstalled.Name = "lblBACnetBoardInstalled"
        Me.lblBACnetBoardInstalled.Size = New System.Drawing.Size(153, 17)
        Me.lblBACnetBoardInstalled.TabIndex = 37
        Me.lblBACnetBoardInstalled.Text = "BACnet Board Installed"
        Me.lblBACnetBoardInstalled.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ledDisplayConnectedBlack
        '
        Me.ledDisplayConnectedBlack.Image = My.Resources.Resources.LEDblack
        Me.ledDisplayConnectedBlack.Location = New System.Drawing.Point(32, 177)
        Me.ledDisplayConnectedBlack.Name = "ledDisplayConnectedBlack"
        Me.ledDisplayConnectedBlack.Size = New System.Drawing.Size(32, 32)
        Me.ledDisplayConnectedBlack.TabIndex = 53
        Me.ledDisplayConnectedBlack.TabStop = False
        '
        'ledDisplayConnectedGreen
        '
        Me.ledDisplayConnectedGreen.Image = My.Resources.Resources.LEDgreen
        Me.ledDisplayConnectedGreen.Location = New System.Drawing.Point(32, 177)
        Me.ledDisplayConnectedGreen.Name = "ledDisplayConnectedGreen"
        Me.ledDisplayConnectedGreen.Size = New System.Drawing.Size(32, 32)
        Me.ledDisplayConnectedGreen.TabIndex = 52
        Me.ledDisplayConnectedGreen.TabStop = False
        '
        'ledBACnetBoardAttachedBlack
        '
        Me.ledBACnetBoardAttachedBlack.Image = My.Resources.Resources.LEDblack
        Me.ledBACnetBoardAttachedBlack.Location = New System.Drawing.Point(32, 139)
        Me.ledBACnetBoardAttachedBlack.Name = "ledBACnetBoardAttachedBlack"
        Me.ledBACnetBoardAttachedBlack.Size = New System.Drawing.Size(32, 32)
        Me.ledBACnetBoardAttachedBlack.TabIndex = 50
        Me.ledBACnetBoardAttachedBlack.TabStop = False
        '
        'ledBACnetBoardAttachedGreen
        '
        Me.ledBACnetBoardAttachedGreen.Image = My.Resources.Resources.LEDgreen
        Me.ledBACnetBoardAttachedGreen.Location = New System.Drawing.Point(32, 139)
        Me.ledBACnetBoardAttachedGreen.Name = "ledBACnetBoardAttachedGreen"
        Me.ledBACnetBoardAttachedGreen.Size = New System.Drawing.Size(32, 32)
        Me.ledBACnetBoardAttachedGreen.TabIndex = 49
        Me.ledBACnetBoardAttachedGreen.TabStop = False
        '
        'ledBACnetBoardAttachedRed
        '
        Me.ledBACnetBoardAttachedRed.Image = My.Resources.Resources.LEDred
        Me.ledBACnetBoardAttachedRed.Location = New System.Drawing.Point(32, 139)
        Me.ledBACnetBoardAttachedRed.Name = "ledBACnetBoardAttachedRed"
        Me.ledBACnetBoardAttachedRed.Size = New System.Drawing.Size(32, 32)
        Me.ledBACnetBoardAttachedRed.TabIndex = 48
        Me.ledBACnetBoardAttachedRed.TabStop = False
        '
        'ledDisplayConnectedRed
        '
        Me.ledDisplayConnectedRed.Image = My.Resources.Resources.LEDred
        Me.ledDisplayConnectedRed.Location = New System.Drawing.Point(32, 177)
        Me.ledDisplayConnectedRed.Name = "ledDisplayConnectedRed"
        Me.ledDisplayConnectedRed.Size = New System.Drawing.Size(32, 32)
        Me.ledDisplayConnectedRed.TabIndex = 51
        Me.ledDisplayConnectedRed.TabStop = False
        '
        'ledAcPowerAttachedBlack
        '
        Me.ledAcPowerAttachedBlack.Image = My.Resources.Resources.LEDblack
        Me.ledAcPowerAttachedBlack.Location = New System.Drawing.Point(32, 25)
        Me.ledAcPowerAttachedBlack.Name = "ledAcPowerAttachedBlack"
        Me.ledAcPowerAttachedBlack.Size = New System.Drawing.Size(32, 32)
        Me.ledAcPowerAttachedBlack.TabIndex = 44
        Me.ledAcPowerAttachedBlack.TabStop = False
        '
        'ledAcPowerAttachedGreen
        '
        Me.ledAcPowerAttachedGreen.Image = My.Resources.Resources.LEDgreen
        Me.ledAcPowerAttachedGreen.Location = New System.Drawing.Point(32, 25)
        Me.ledAcPowerAttachedGreen.Name = "ledAcPowerAttachedGreen"
        Me.ledAcPowerAttachedGreen.Size = New System.Drawing.Size(32, 32)
        Me.ledAcPowerAttachedGreen.TabIndex = 43
        Me.ledAcPowerAttachedGreen.TabStop = False
        '
        'ledAcPowerAttachedRed
        '
        Me.ledAcPowerAttachedRed.Image = My.Resources.Resources.LEDred
        Me.ledAcPowerAttachedRed.Location = New System.Drawing.Point(32, 25)
        Me.ledAcPowerAttachedRed.Name = "ledAcPowerAttachedRed"
        Me.ledAcPowerAttachedRed.Size = New System.Drawing.Size(32, 32)
        Me.ledAcPowerAttachedRed.TabIndex = 42
        Me.ledAcPowerAttachedRed.TabStop = False
        '
        'ledAccuNetBoardInstalledBlack
        '
        Me.ledAccuNetBoardInstalledBlack.Image = My.Resources.Resources.LEDblack
        Me.ledAccuNetBoardInstalledBlack.Location = New System.Drawing.Point(32, 101)
        Me.ledAccuNetBoardInstalledBlack.Name = "ledAccuNetBoardInstalledBlack"
        Me.ledAccuNetBoardInstalledBlack.Size = New System.Drawing.Size(32, 32)
        Me.ledAccuNetBoardInstalledBlack.TabIndex = 55
        Me.ledAccuNetBoardInstalledBlack.TabStop = False
        '
        'ledAccuNetBoardInstalledGreen
        '
        Me.ledAccuNetBoardInstalledGreen.Image = My.Resources.Resources.LEDgreen
        Me.ledAccuNetBoardInstalledGreen.Location = New System.Drawing.Point(32, 101)
        Me.ledAccuNetBoardInstalledGreen.Name = "ledAccuNetBoardInstalledGreen"
        Me.ledAccuNetBoardInstalledGreen.Size = New System.Drawing.Size(32, 32)
        Me.ledAccuNetBoardInstalledGreen.TabIndex = 56
        Me.ledAccuNetBoardInstalledGreen.TabStop = False
        '
        'ledAccuNetBoardInstalledRed
        '
        Me.ledAccuNetBoardInstalledRed.Image = My.Resources.Resources.LEDred
        Me.ledAccuNetBoardInstalledRed.Location = New System.Drawing.Point(32, 101)
        Me.ledAccuNetBoardInstalledRed.Name = "ledAccuNetBoardInstalledRed"
        Me.ledAccuNetBoardInstalledRed.Size = New System.Drawing.Size(32, 32)
        Me.ledAccuNetBoardInstalledRed.TabIndex = 57
        Me.ledAccuNetBoardInstalledRed.TabStop = False
        '
        'chkAccuNetBoardAttached
        '
        Me.chkAccuNetBoardAttached.AutoCheck = False
        Me.chkAccuNetBoardAttached.AutoSize = True
        Me.chkAccuNetBoardAttached.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAccuNetBoardAttached.Location = New System.Drawing.Point(208, 420)
        Me.chkAccuNetBoardAttached.Name = "chkAccuNetBoardAttached"
        Me.chkAccuNetBoardAttached.Size = New System.Drawing.Size(182, 21)
        Me.chkAccuNetBoardAttached.TabIndex = 58
        Me.chkAccuNetBoardAttached.Text = "AccuNet Board Attached"
        Me.chkAccuNetBoardAttached.UseVisualStyleBackColor = True
        '
        'lblBluetoothConnected
        '
        Me.lblBluetoothConnected.AutoSize = True
        Me.lblBluetoothConnected.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBluetoothConnected.Location = New System.Drawing.Point(70, 146)
        Me.lblBluetoothConnected.Name = "lblBluetoothConnected"
        Me.lblBluetoothConnected.Size = New System.Drawing.Size(166, 17)
        Me.lblBluetoothConnected.TabIndex = 59
        Me.lblBluetoothConnected.Text = "Bluetooth Board Installed"
        Me.lblBluetoothConnected.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBluetoothConnected.Visible = False
        '
        'ledBluetoothConnectedBlack
        '
        Me.ledBluetoothConnectedBlack.Image = My.Resources.Resources.LEDblack
        Me.ledBluetoothConnectedBlack.Location = New System.Drawing.Point(32, 139)
        Me.ledBluetoothConnectedBlack.Name = "ledBluetoothConnectedBlack"
        Me.ledBluetoothConnectedBlack.Size = New System.Drawing.Size(32, 32)
        Me.ledBluetoothConnectedBlack.TabIndex = 62
        Me.ledBluetoothConnectedBlack.TabStop = False
        Me.ledBluetoothConnectedBlack.Visible = False
        '
        'ledBluetoothConnectedGreen
        '
        Me.ledBluetoothConnectedGreen.Image = My.Resources.Resources.LEDgreen
        Me.ledBluetoothConnectedGreen.Location = New System.Drawing.Point(32, 139)
        Me.ledBluetoothConnectedGreen.Name = "ledBluetoothConnectedGreen"
        Me.ledBluetoothConnectedGreen.Size = New System.Drawing.Size(32, 32)
        Me.ledBluetoothConnectedGreen.TabIndex = 61
        Me.ledBluetoothConnectedGreen.TabStop = False
        Me.ledBluetoothConnectedGreen.Visible = False
        '
        'ledBluetoothConnectedRed
        '
        Me.ledBluetoothConnectedRed.Image = My.Resources.Resources.LEDred
        Me.ledBluetoothConnectedRed.Location = New System.Drawing.Point(32, 139)
        Me.ledBluetoothConnectedRed.Name = "ledBluetoothConnectedRed"
        Me.ledBluetoothConnectedRed.Size = New System.Drawing.Size(32, 32)
        Me.ledBluetoothConnectedRed.TabIndex = 60
        Me.ledBluetoothConnectedRed.TabStop = False
        Me.ledBluetoothConnectedRed.Visible = False
        '
        'frmSystemInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.OldLace
        Me.ClientSize = New System.Drawing.Size(268, 238)
        Me.Controls.Add(Me.lblBluetoothConnected)
        Me.Controls.Add(Me.ledBluetoothConnectedBlack)
        Me.Controls.Add(Me.ledBluetoothConnectedGreen)
        Me.Controls.Add(Me.ledBluetoothConnectedRed)
        Me.Controls.Add(Me.chkAccuNetBoardAttached)
        Me.Controls.Add(Me.lblDisplayConnected)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblUsbPowerSelected)
        Me.Controls.Add(Me.chkBACnetBoardAttached)
        Me.Controls.Add(Me.chkAcPowerAttached)
        Me.Controls.Add(Me.chkMainPowerSelected)
        Me.Controls.Add(Me.chkUSBPowerSelected)
        Me.Controls.Add(Me.lblBACnetBoardInstalled)
        Me.Controls.Add(Me.pnlledUSBPowerSelected)
        Me.Controls.Add(Me.ledAcPowerAttachedBlack)
        Me.Controls.Add(Me.ledAcPowerAttachedGreen)
        Me.Controls.Add(Me.ledAcPowerAttachedRed)
        Me.Controls.Add(Me.ledAccuNetBoardInstalledBlack)
        Me.Controls.Add(Me.ledAccuNetBoardInstalledGreen)
        Me.Controls.Add(Me.ledAccuNetBoardInstalledRed)
        Me.Controls.Add(Me.ledBACnetBoardAttachedBlack)
        Me.Controls.Add(Me.ledDisplayConnectedBlack)
        Me.Controls.Add(Me.ledDisplayConnectedGreen)
        Me.Controls.Add(Me.ledBACnetBoardAttachedGreen)
        Me.Controls.Add(Me.ledDisplayConnectedRed)
        Me.Controls.Add(Me.ledBACnetBoardAttachedRed)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSystemInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "GARVIDEX3000 Transmitter System Info"
        Me.pnlledUSBPowerSelected.ResumeLayout(False)
        CType(Me.ledUSBPowerSelectedBlack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledUSBPowerSelectedRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledUSBPowerSelectedGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledDisplayConnectedBlack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledDisplayConnectedGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledBACnetBoardAttachedBlack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledBACnetBoardAttachedGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledBACnetBoardAttachedRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledDisplayConnectedRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledAcPowerAttachedBlack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledAcPowerAttachedGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledAcPowerAttachedRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledAccuNetBoardInstalledBlack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledAccuNetBoardInstalledGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledAccuNetBoardInstalledRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledBluetoothConnectedBlack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledBluetoothConnectedGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledBluetoothConnectedRed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlledUSBPowerSelected As Panel
    Friend WithEvents ledUSBPowerSelectedBlack As PictureBox
    Friend WithEvents ledUSBPowerSelectedRed As PictureBox
    Friend WithEvents ledUSBPowerSelectedGreen As PictureBox
    Friend WithEvents ledDisplayConnectedBlack As PictureBox
    Friend WithEvents ledDisplayConnectedGreen As PictureBox
    Friend WithEvents ledBACnetBoardAttachedBlack As PictureBox
    Friend WithEvents ledBACnetBoardAttachedGreen As PictureBox
    Friend WithEvents ledBACnetBoardAttachedRed As PictureBox
    Friend WithEvents ledDisplayConnectedRed As PictureBox
    Friend WithEvents ledAcPowerAttachedBlack As PictureBox
    Friend WithEvents ledAcPowerAttachedGreen As PictureBox
    Friend WithEvents ledAcPowerAttachedRed As PictureBox
    Friend WithEvents lblDisplayConnected As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents lblUsbPowerSelected As Label
    Friend WithEvents chkBACnetBoardAttached As CheckBox
    Friend WithEvents tmr1000 As Timer
    Friend WithEvents chkAcPowerAttached As CheckBox
    Friend WithEvents chkMainPowerSelected As CheckBox
    Friend WithEvents chkUSBPowerSelected As CheckBox
    Friend WithEvents lblBACnetBoardInstalled As Label
    Friend WithEvents ledAccuNetBoardInstalledBlack As PictureBox
    Friend WithEvents ledAccuNetBoardInstalledGreen As PictureBox
    Friend WithEvents ledAccuNetBoardInstalledRed As PictureBox
    Friend WithEvents chkAccuNetBoardAttached As CheckBox
    Friend WithEvents lblBluetoothConnected As Label
    Friend WithEvents ledBluetoothConnectedBlack As PictureBox
    Friend WithEvents ledBluetoothConnectedGreen As PictureBox
    Friend WithEvents ledBluetoothConnectedRed As PictureBox
End Class
