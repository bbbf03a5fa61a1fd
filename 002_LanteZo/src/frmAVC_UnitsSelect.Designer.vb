<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAVC_UnitsSelect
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
        Me.cmboBacNetUnits = New System.Windows.Forms.ComboBox()
        Me.cmboUiUnits = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmboBacNetVelocityUnits = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CmboVelUnits = New System.Windows.Forms.ComboBox()
        Me.cmboUiDisplayPrecision = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.gbAFC5000DisolayUnits = New System.Windows.Forms.GroupBox()
        Me.cmboAfcVelocityUnits = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmboAfcVolumeUnits = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.gbAFC5000DisolayUnits.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdUpdateScreen
        '
        Me.cmdUpdateScreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateScreen.Location = New System.Drawing.Point(556, 216)
        Me.cmdUpdateScreen.Name = "cmdUpdateScreen"
        Me.cmdUpdateScreen.Size = New System.Drawing.Size(151, 28)
        Me.cmdUpdateScreen.TabIndex = 51
        Me.cmdUpdateScreen.Text = "Cancel Change"
        Me.cmdUpdateScreen.UseVisualStyleBackColor = True
        Me.cmdUpdateScreen.Visible = False
        '
        'cmdUpdateController
        '
        Me.cmdUpdateController.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateController.BackColor = System.Drawing.Color.Gold
        Me.cmdUpdateController.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateController.Location = New System.Drawing.Point(557, 249)
        Me.cmdUpdateController.Name = "cmdUpdateController"
        Me.cmdUpdateController.Size = New System.Drawing.Size(151, 27)
        Me.cmdUpdateController.TabIndex = 11
        Me.cmdUpdateController.Text = "Update Controller"
        Me.cmdUpdateController.UseVisualStyleBackColor = False
        Me.cmdUpdateController.Visible = False
        '
        'cmboBacNetUnits
        '
        Me.cmboBacNetUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboBacNetUnits.FormattingEnabled = True
        Me.cmboBacNetUnits.Items.AddRange(New Object() {"CFM", "CMS", "CMM", "CMH", "LPS", "LPM"})
        Me.cmboBacNetUnits.Location = New System.Drawing.Point(184, 28)
        Me.cmboBacNetUnits.Name = "cmboBacNetUnits"
        Me.cmboBacNetUnits.Size = New System.Drawing.Size(110, 28)
        Me.cmboBacNetUnits.TabIndex = 2
        '
        'cmboUiUnits
        '
        Me.cmboUiUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboUiUnits.FormattingEnabled = True
        Me.cmboUiUnits.Items.AddRange(New Object() {"CFM", "CMS", "CMM", "CMH", "LPS", "LPM"})
        Me.cmboUiUnits.Location = New System.Drawing.Point(192, 32)
        Me.cmboUiUnits.Name = "cmboUiUnits"
        Me.cmboUiUnits.Size = New System.Drawing.Size(109, 28)
        Me.cmboUiUnits.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(99, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 20)
        Me.Label1.TabIndex = 55
        Me.Label1.Text = "Volume: "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(107, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 20)
        Me.Label2.TabIndex = 56
        Me.Label2.Text = "Volume: "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmboBacNetVelocityUnits)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.cmboBacNetUnits)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(336, 108)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "BACnet Units"
        '
        'cmboBacNetVelocityUnits
        '
        Me.cmboBacNetVelocityUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboBacNetVelocityUnits.FormattingEnabled = True
        Me.cmboBacNetVelocityUnits.Items.AddRange(New Object() {"FPM", "MPM", "MPS"})
        Me.cmboBacNetVelocityUnits.Location = New System.Drawing.Point(184, 60)
        Me.cmboBacNetVelocityUnits.Name = "cmboBacNetVelocityUnits"
        Me.cmboBacNetVelocityUnits.Size = New System.Drawing.Size(110, 28)
        Me.cmboBacNetVelocityUnits.TabIndex = 3
        Me.cmboBacNetVelocityUnits.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(51, 67)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(127, 20)
        Me.Label4.TabIndex = 57
        Me.Label4.Text = "Face Velocity: "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.CmboVelUnits)
        Me.GroupBox2.Controls.Add(Me.cmboUiDisplayPrecision)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.cmboUiUnits)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(364, 20)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(336, 108)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "CaldeRix Insight Units"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(64, 67)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(122, 20)
        Me.Label6.TabIndex = 65
        Me.Label6.Text = "Face Velocity:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CmboVelUnits
        '
        Me.CmboVelUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmboVelUnits.FormattingEnabled = True
        Me.CmboVelUnits.Items.AddRange(New Object() {"FPM", "MPM", "MPS"})
        Me.CmboVelUnits.Location = New System.Drawing.Point(192, 64)
        Me.CmboVelUnits.Name = "CmboVelUnits"
        Me.CmboVelUnits.Size = New System.Drawing.Size(108, 28)
        Me.CmboVelUnits.TabIndex = 9
        '
        'cmboUiDisplayPrecision
        '
        Me.cmboUiDisplayPrecision.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboUiDisplayPrecision.FormattingEnabled = True
        Me.cmboUiDisplayPrecision.Items.AddRange(New Object() {"0"})
        Me.cmboUiDisplayPrecision.Location = New System.Drawing.Point(192, 120)
        Me.cmboUiDisplayPrecision.Name = "cmboUiDisplayPrecision"
        Me.cmboUiDisplayPrecision.Size = New System.Drawing.Size(109, 28)
        Me.cmboUiDisplayPrecision.TabIndex = 10
        Me.cmboUiDisplayPrecision.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 124)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(194, 20)
        Me.Label3.TabIndex = 58
        Me.Label3.Text = "Precision Filter (0.xxx): "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Visible = False
        '
        'gbAFC5000DisolayUnits
        '
        Me.gbAFC5000DisolayUnits.Controls.Add(Me.cmboAfcVelocityUnits)
        Me.gbAFC5000DisolayUnits.Controls.Add(Me.Label5)
        Me.gbAFC5000DisolayUnits.Controls.Add(Me.cmboAfcVolumeUnits)
        Me.gbAFC5000DisolayUnits.Controls.Add(Me.Label7)
        Me.gbAFC5000DisolayUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAFC5000DisolayUnits.Location = New System.Drawing.Point(12, 148)
        Me.gbAFC5000DisolayUnits.Name = "gbAFC5000DisolayUnits"
        Me.gbAFC5000DisolayUnits.Size = New System.Drawing.Size(336, 108)
        Me.gbAFC5000DisolayUnits.TabIndex = 4
        Me.gbAFC5000DisolayUnits.TabStop = False
        Me.gbAFC5000DisolayUnits.Text = "Display Units"
        '
        'cmboAfcVelocityUnits
        '
        Me.cmboAfcVelocityUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboAfcVelocityUnits.FormattingEnabled = True
        Me.cmboAfcVelocityUnits.Items.AddRange(New Object() {"FPM", "MPS"})
        Me.cmboAfcVelocityUnits.Location = New System.Drawing.Point(184, 64)
        Me.cmboAfcVelocityUnits.Name = "cmboAfcVelocityUnits"
        Me.cmboAfcVelocityUnits.Size = New System.Drawing.Size(110, 28)
        Me.cmboAfcVelocityUnits.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(51, 67)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(127, 20)
        Me.Label5.TabIndex = 57
        Me.Label5.Text = "Face Velocity: "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmboAfcVolumeUnits
        '
        Me.cmboAfcVolumeUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboAfcVolumeUnits.FormattingEnabled = True
        Me.cmboAfcVolumeUnits.Items.AddRange(New Object() {"CFM", "CMH", "LPS"})
        Me.cmboAfcVolumeUnits.Location = New System.Drawing.Point(184, 32)
        Me.cmboAfcVolumeUnits.Name = "cmboAfcVolumeUnits"
        Me.cmboAfcVolumeUnits.Size = New System.Drawing.Size(110, 28)
        Me.cmboAfcVolumeUnits.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(99, 35)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 20)
        Me.Label7.TabIndex = 55
        Me.Label7.Text = "Volume: "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmAVC_UnitsSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(726, 293)
        Me.Controls.Add(Me.gbAFC5000DisolayUnits)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdUpdateScreen)
        Me.Controls.Add(Me.cmdUpdateController)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmAVC_UnitsSelect"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Airflow Units"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.gbAFC5000DisolayUnits.ResumeLayout(False)
        Me.gbAFC5000DisolayUnits.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

#Region " Screen Control Buttons "
    Friend WithEvents cmdUpdateScreen As System.Windows.Forms.Button
    Friend WithEvents cmdUpdateController As System.Windows.Forms.Button
#End Region

#Region " Form Select Controls "
    Friend WithEvents cmboBacNetUnits As System.Windows.Forms.ComboBox
    Friend WithEvents cmboUiUnits As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmboUiDisplayPrecision As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmboBacNetVelocityUnits As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CmboVelUnits As System.Windows.Forms.ComboBox
    Friend WithEvents gbAFC5000DisolayUnits As System.Windows.Forms.GroupBox
    Friend WithEvents cmboAfcVelocityUnits As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmboAfcVolumeUnits As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
#End Region

End Class
