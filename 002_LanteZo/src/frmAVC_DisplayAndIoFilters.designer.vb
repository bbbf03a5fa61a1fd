<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAVC_DisplayAndIoFilters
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
        Me.cmdUpdateScreen = New System.Windows.Forms.Button()
        Me.cmdUpdateController = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tbfiltc_displayed_cfm = New System.Windows.Forms.TrackBar()
        Me.lblfiltc_displayed_cfm = New System.Windows.Forms.Label()
        Me.lblfiltc_analog_out_cfm = New System.Windows.Forms.Label()
        Me.tbfiltc_analog_out_cfm = New System.Windows.Forms.TrackBar()
        Me.lblfiltc_displayed_fv = New System.Windows.Forms.Label()
        Me.tbfiltc_displayed_fv = New System.Windows.Forms.TrackBar()
        Me.lblfiltc_displayed_face_open_area = New System.Windows.Forms.Label()
        Me.tbfiltc_displayed_face_open_area = New System.Windows.Forms.TrackBar()
        Me.lblfiltc_analog_out_fv = New System.Windows.Forms.Label()
        Me.tbfiltc_analog_out_fv = New System.Windows.Forms.TrackBar()
        Me.lblfiltc_analog_out_face_open_area = New System.Windows.Forms.Label()
        Me.tbfiltc_analog_out_face_open_area = New System.Windows.Forms.TrackBar()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkSecondDisplayFilter = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        CType(Me.tbfiltc_displayed_cfm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbfiltc_analog_out_cfm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbfiltc_displayed_fv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbfiltc_displayed_face_open_area, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbfiltc_analog_out_fv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbfiltc_analog_out_face_open_area, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdUpdateScreen
        '
        Me.cmdUpdateScreen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateScreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateScreen.Location = New System.Drawing.Point(389, 580)
        Me.cmdUpdateScreen.Name = "cmdUpdateScreen"
        Me.cmdUpdateScreen.Size = New System.Drawing.Size(151, 28)
        Me.cmdUpdateScreen.TabIndex = 42
        Me.cmdUpdateScreen.Text = "Cancel Change"
        Me.cmdUpdateScreen.UseVisualStyleBackColor = True
        Me.cmdUpdateScreen.Visible = False
        '
        'cmdUpdateController
        '
        Me.cmdUpdateController.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateController.BackColor = System.Drawing.Color.Gold
        Me.cmdUpdateController.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateController.Location = New System.Drawing.Point(389, 616)
        Me.cmdUpdateController.Name = "cmdUpdateController"
        Me.cmdUpdateController.Size = New System.Drawing.Size(152, 28)
        Me.cmdUpdateController.TabIndex = 41
        Me.cmdUpdateController.Text = "Update Controller"
        Me.cmdUpdateController.UseVisualStyleBackColor = False
        Me.cmdUpdateController.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(88, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 17)
        Me.Label1.TabIndex = 43
        Me.Label1.Text = "Displayed"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(80, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 17)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "Analog Out"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(96, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 17)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "Displayed"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(80, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 17)
        Me.Label4.TabIndex = 48
        Me.Label4.Text = "Analog Out"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(92, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 17)
        Me.Label5.TabIndex = 47
        Me.Label5.Text = "Displayed"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(88, 120)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 17)
        Me.Label6.TabIndex = 46
        Me.Label6.Text = "Analog Out"
        '
        'tbfiltc_displayed_cfm
        '
        Me.tbfiltc_displayed_cfm.LargeChange = 10
        Me.tbfiltc_displayed_cfm.Location = New System.Drawing.Point(160, 24)
        Me.tbfiltc_displayed_cfm.Maximum = 95
        Me.tbfiltc_displayed_cfm.Name = "tbfiltc_displayed_cfm"
        Me.tbfiltc_displayed_cfm.Size = New System.Drawing.Size(244, 45)
        Me.tbfiltc_displayed_cfm.TabIndex = 49
        Me.tbfiltc_displayed_cfm.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'lblfiltc_displayed_cfm
        '
        Me.lblfiltc_displayed_cfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfiltc_displayed_cfm.Location = New System.Drawing.Point(408, 36)
        Me.lblfiltc_displayed_cfm.Name = "lblfiltc_displayed_cfm"
        Me.lblfiltc_displayed_cfm.Size = New System.Drawing.Size(46, 19)
        Me.lblfiltc_displayed_cfm.TabIndex = 50
        Me.lblfiltc_displayed_cfm.Text = "100%"
        Me.lblfiltc_displayed_cfm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblfiltc_analog_out_cfm
        '
        Me.lblfiltc_analog_out_cfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfiltc_analog_out_cfm.Location = New System.Drawing.Point(408, 100)
        Me.lblfiltc_analog_out_cfm.Name = "lblfiltc_analog_out_cfm"
        Me.lblfiltc_analog_out_cfm.Size = New System.Drawing.Size(46, 19)
        Me.lblfiltc_analog_out_cfm.TabIndex = 52
        Me.lblfiltc_analog_out_cfm.Text = "100%"
        Me.lblfiltc_analog_out_cfm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbfiltc_analog_out_cfm
        '
        Me.tbfiltc_analog_out_cfm.LargeChange = 10
        Me.tbfiltc_analog_out_cfm.Location = New System.Drawing.Point(160, 88)
        Me.tbfiltc_analog_out_cfm.Maximum = 95
        Me.tbfiltc_analog_out_cfm.Name = "tbfiltc_analog_out_cfm"
        Me.tbfiltc_analog_out_cfm.Size = New System.Drawing.Size(244, 45)
        Me.tbfiltc_analog_out_cfm.TabIndex = 51
        Me.tbfiltc_analog_out_cfm.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'lblfiltc_displayed_fv
        '
        Me.lblfiltc_displayed_fv.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfiltc_displayed_fv.Location = New System.Drawing.Point(412, 44)
        Me.lblfiltc_displayed_fv.Name = "lblfiltc_displayed_fv"
        Me.lblfiltc_displayed_fv.Size = New System.Drawing.Size(46, 19)
        Me.lblfiltc_displayed_fv.TabIndex = 54
        Me.lblfiltc_displayed_fv.Text = "100%"
        Me.lblfiltc_displayed_fv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbfiltc_displayed_fv
        '
        Me.tbfiltc_displayed_fv.BackColor = System.Drawing.SystemColors.Control
        Me.tbfiltc_displayed_fv.LargeChange = 10
        Me.tbfiltc_displayed_fv.Location = New System.Drawing.Point(164, 32)
        Me.tbfiltc_displayed_fv.Maximum = 95
        Me.tbfiltc_displayed_fv.Name = "tbfiltc_displayed_fv"
        Me.tbfiltc_displayed_fv.Size = New System.Drawing.Size(244, 45)
        Me.tbfiltc_displayed_fv.TabIndex = 53
        Me.tbfiltc_displayed_fv.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'lblfiltc_displayed_face_open_area
        '
        Me.lblfiltc_displayed_face_open_area.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfiltc_displayed_face_open_area.Location = New System.Drawing.Point(404, 32)
        Me.lblfiltc_displayed_face_open_area.Name = "lblfiltc_displayed_face_open_area"
        Me.lblfiltc_displayed_face_open_area.Size = New System.Drawing.Size(46, 19)
        Me.lblfiltc_displayed_face_open_area.TabIndex = 58
        Me.lblfiltc_displayed_face_open_area.Text = "100%"
        Me.lblfiltc_displayed_face_open_area.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbfiltc_displayed_face_open_area
        '
        Me.tbfiltc_displayed_face_open_area.LargeChange = 10
        Me.tbfiltc_displayed_face_open_area.Location = New System.Drawing.Point(160, 20)
        Me.tbfiltc_displayed_face_open_area.Maximum = 95
        Me.tbfiltc_displayed_face_open_area.Name = "tbfiltc_displayed_face_open_area"
        Me.tbfiltc_displayed_face_open_area.Size = New System.Drawing.Size(244, 45)
        Me.tbfiltc_displayed_face_open_area.TabIndex = 57
        Me.tbfiltc_displayed_face_open_area.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'lblfiltc_analog_out_fv
        '
        Me.lblfiltc_analog_out_fv.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfiltc_analog_out_fv.Location = New System.Drawing.Point(412, 120)
        Me.lblfiltc_analog_out_fv.Name = "lblfiltc_analog_out_fv"
        Me.lblfiltc_analog_out_fv.Size = New System.Drawing.Size(46, 19)
        Me.lblfiltc_analog_out_fv.TabIndex = 56
        Me.lblfiltc_analog_out_fv.Text = "100%"
        Me.lblfiltc_analog_out_fv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbfiltc_analog_out_fv
        '
        Me.tbfiltc_analog_out_fv.LargeChange = 10
        Me.tbfiltc_analog_out_fv.Location = New System.Drawing.Point(164, 108)
        Me.tbfiltc_analog_out_fv.Maximum = 95
        Me.tbfiltc_analog_out_fv.Name = "tbfiltc_analog_out_fv"
        Me.tbfiltc_analog_out_fv.Size = New System.Drawing.Size(244, 45)
        Me.tbfiltc_analog_out_fv.TabIndex = 55
        Me.tbfiltc_analog_out_fv.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'lblfiltc_analog_out_face_open_area
        '
        Me.lblfiltc_analog_out_face_open_area.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfiltc_analog_out_face_open_area.Location = New System.Drawing.Point(404, 96)
        Me.lblfiltc_analog_out_face_open_area.Name = "lblfiltc_analog_out_face_open_area"
        Me.lblfiltc_analog_out_face_open_area.Size = New System.Drawing.Size(46, 19)
        Me.lblfiltc_analog_out_face_open_area.TabIndex = 60
        Me.lblfiltc_analog_out_face_open_area.Text = "100%"
        Me.lblfiltc_analog_out_face_open_area.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbfiltc_analog_out_face_open_area
        '
        Me.tbfiltc_analog_out_face_open_area.LargeChange = 10
        Me.tbfiltc_analog_out_face_open_area.Location = New System.Drawing.Point(160, 84)
        Me.tbfiltc_analog_out_face_open_area.Maximum = 95
        Me.tbfiltc_analog_out_face_open_area.Name = "tbfiltc_analog_out_face_open_area"
        Me.tbfiltc_analog_out_face_open_area.Size = New System.Drawing.Size(244, 45)
        Me.tbfiltc_analog_out_face_open_area.TabIndex = 59
        Me.tbfiltc_analog_out_face_open_area.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(368, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 19)
        Me.Label9.TabIndex = 64
        Me.Label9.Text = "MAX"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(148, 64)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 19)
        Me.Label10.TabIndex = 63
        Me.Label10.Text = "MIN"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(368, 68)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 19)
        Me.Label13.TabIndex = 68
        Me.Label13.Text = "MAX"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(152, 68)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(46, 19)
        Me.Label14.TabIndex = 67
        Me.Label14.Text = "MIN"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(372, 84)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(46, 19)
        Me.Label17.TabIndex = 72
        Me.Label17.Text = "MAX"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(156, 84)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(46, 19)
        Me.Label18.TabIndex = 71
        Me.Label18.Text = "MIN"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.tbfiltc_displayed_fv)
        Me.GroupBox1.Controls.Add(Me.lblfiltc_displayed_fv)
        Me.GroupBox1.Controls.Add(Me.tbfiltc_analog_out_fv)
        Me.GroupBox1.Controls.Add(Me.lblfiltc_analog_out_fv)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(12, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(472, 188)
        Me.GroupBox1.TabIndex = 73
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Face Velocity Filters"
        '
        'chkSecondDisplayFilter
        '
        Me.chkSecondDisplayFilter.AutoSize = True
        Me.chkSecondDisplayFilter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSecondDisplayFilter.Location = New System.Drawing.Point(236, 372)
        Me.chkSecondDisplayFilter.Name = "chkSecondDisplayFilter"
        Me.chkSecondDisplayFilter.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSecondDisplayFilter.Size = New System.Drawing.Size(259, 21)
        Me.chkSecondDisplayFilter.TabIndex = 73
        Me.chkSecondDisplayFilter.Text = "Enable KESSLER VEL and VOL Filter"
        Me.chkSecondDisplayFilter.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.tbfiltc_displayed_cfm)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.lblfiltc_displayed_cfm)
        Me.GroupBox2.Controls.Add(Me.tbfiltc_analog_out_cfm)
        Me.GroupBox2.Controls.Add(Me.lblfiltc_analog_out_cfm)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(12, 220)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(472, 144)
        Me.GroupBox2.TabIndex = 74
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Volume Filters"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.tbfiltc_displayed_face_open_area)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.lblfiltc_displayed_face_open_area)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.tbfiltc_analog_out_face_open_area)
        Me.GroupBox3.Controls.Add(Me.lblfiltc_analog_out_face_open_area)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Black
        Me.GroupBox3.Location = New System.Drawing.Point(12, 412)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(472, 144)
        Me.GroupBox3.TabIndex = 75
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Sash Open %"
        '
        'frmAVC_DisplayAndIoFilters
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(553, 659)
        Me.Controls.Add(Me.chkSecondDisplayFilter)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdUpdateScreen)
        Me.Controls.Add(Me.cmdUpdateController)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmAVC_DisplayAndIoFilters"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configure Filters"
        CType(Me.tbfiltc_displayed_cfm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbfiltc_analog_out_cfm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbfiltc_displayed_fv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbfiltc_displayed_face_open_area, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbfiltc_analog_out_fv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbfiltc_analog_out_face_open_area, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdUpdateScreen As System.Windows.Forms.Button
    Friend WithEvents cmdUpdateController As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tbfiltc_displayed_cfm As System.Windows.Forms.TrackBar
    Friend WithEvents lblfiltc_displayed_cfm As System.Windows.Forms.Label
    Friend WithEvents lblfiltc_analog_out_cfm As System.Windows.Forms.Label
    Friend WithEvents tbfiltc_analog_out_cfm As System.Windows.Forms.TrackBar
    Friend WithEvents lblfiltc_displayed_fv As System.Windows.Forms.Label
    Friend WithEvents tbfiltc_displayed_fv As System.Windows.Forms.TrackBar
    Friend WithEvents lblfiltc_displayed_face_open_area As System.Windows.Forms.Label
    Friend WithEvents tbfiltc_displayed_face_open_area As System.Windows.Forms.TrackBar
    Friend WithEvents lblfiltc_analog_out_fv As System.Windows.Forms.Label
    Friend WithEvents tbfiltc_analog_out_fv As System.Windows.Forms.TrackBar
    Friend WithEvents lblfiltc_analog_out_face_open_area As System.Windows.Forms.Label
    Friend WithEvents tbfiltc_analog_out_face_open_area As System.Windows.Forms.TrackBar
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents chkSecondDisplayFilter As System.Windows.Forms.CheckBox
End Class
