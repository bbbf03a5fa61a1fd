<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLFECLowThresholdConfig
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLFECLowThresholdConfig))
        Me.RefreshScreen = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateController = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmsReadWrite = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.txtLFECCut_onesideValue = New System.Windows.Forms.TextBox()
        Me.txtLFECCut_onesideHz = New System.Windows.Forms.TextBox()
        Me.cmdUpdateScreen = New System.Windows.Forms.Button()
        Me.cmdUpdateControllerView = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtSensor3_4LfecOffAt = New System.Windows.Forms.TextBox()
        Me.txtSensor1_2LfecOffAt = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtSensor3_4LfecOnAt = New System.Windows.Forms.TextBox()
        Me.txtSensor1_2LfecOnAt = New System.Windows.Forms.TextBox()
        Me.cmsReadWrite.SuspendLayout()
        Me.SuspendLayout()
        '
        'RefreshScreen
        '
        Me.RefreshScreen.Name = "RefreshScreen"
        Me.RefreshScreen.Size = New System.Drawing.Size(168, 22)
        Me.RefreshScreen.Text = "Refresh Screen"
        '
        'UpdateController
        '
        Me.UpdateController.Name = "UpdateController"
        Me.UpdateController.Size = New System.Drawing.Size(168, 22)
        Me.UpdateController.Text = "Update Controller"
        Me.UpdateController.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(613, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 20)
        Me.Label5.TabIndex = 77
        Me.Label5.Text = "% Open"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(373, 148)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(158, 20)
        Me.Label4.TabIndex = 76
        Me.Label4.Text = "Hz  and Valve is  >"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(17, 147)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(274, 20)
        Me.Label3.TabIndex = 75
        Me.Label3.Text = "Override LFEC When Sensor 2  >"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmsReadWrite
        '
        Me.cmsReadWrite.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RefreshScreen, Me.UpdateController})
        Me.cmsReadWrite.Name = "cmsReadWrite"
        Me.cmsReadWrite.Size = New System.Drawing.Size(169, 48)
        '
        'txtLFECCut_onesideValue
        '
        Me.txtLFECCut_onesideValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLFECCut_onesideValue.Location = New System.Drawing.Point(533, 144)
        Me.txtLFECCut_onesideValue.Name = "txtLFECCut_onesideValue"
        Me.txtLFECCut_onesideValue.Size = New System.Drawing.Size(80, 26)
        Me.txtLFECCut_onesideValue.TabIndex = 74
        Me.txtLFECCut_onesideValue.Text = "N/A"
        Me.txtLFECCut_onesideValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLFECCut_onesideHz
        '
        Me.txtLFECCut_onesideHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLFECCut_onesideHz.Location = New System.Drawing.Point(293, 144)
        Me.txtLFECCut_onesideHz.Name = "txtLFECCut_onesideHz"
        Me.txtLFECCut_onesideHz.Size = New System.Drawing.Size(80, 26)
        Me.txtLFECCut_onesideHz.TabIndex = 73
        Me.txtLFECCut_onesideHz.Text = "N/A"
        Me.txtLFECCut_onesideHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdUpdateScreen
        '
        Me.cmdUpdateScreen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateScreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateScreen.Location = New System.Drawing.Point(537, 218)
        Me.cmdUpdateScreen.Name = "cmdUpdateScreen"
        Me.cmdUpdateScreen.Size = New System.Drawing.Size(152, 28)
        Me.cmdUpdateScreen.TabIndex = 71
        Me.cmdUpdateScreen.Text = "Cancel Change"
        Me.cmdUpdateScreen.UseVisualStyleBackColor = True
        Me.cmdUpdateScreen.Visible = False
        '
        'cmdUpdateControllerView
        '
        Me.cmdUpdateControllerView.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateControllerView.BackColor = System.Drawing.Color.Gold
        Me.cmdUpdateControllerView.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateControllerView.Location = New System.Drawing.Point(537, 250)
        Me.cmdUpdateControllerView.Name = "cmdUpdateControllerView"
        Me.cmdUpdateControllerView.Size = New System.Drawing.Size(151, 27)
        Me.cmdUpdateControllerView.TabIndex = 72
        Me.cmdUpdateControllerView.Text = "Update Device"
        Me.cmdUpdateControllerView.UseVisualStyleBackColor = False
        Me.cmdUpdateControllerView.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(397, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 20)
        Me.Label1.TabIndex = 70
        Me.Label1.Text = "Mic 3-4"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(301, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 20)
        Me.Label2.TabIndex = 69
        Me.Label2.Text = "Mic 1-2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(97, 76)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(197, 20)
        Me.Label19.TabIndex = 68
        Me.Label19.Text = "LFEC Minimum Off At <"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSensor3_4LfecOffAt
        '
        Me.txtSensor3_4LfecOffAt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensor3_4LfecOffAt.Location = New System.Drawing.Point(393, 73)
        Me.txtSensor3_4LfecOffAt.Name = "txtSensor3_4LfecOffAt"
        Me.txtSensor3_4LfecOffAt.Size = New System.Drawing.Size(80, 26)
        Me.txtSensor3_4LfecOffAt.TabIndex = 66
        Me.txtSensor3_4LfecOffAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSensor1_2LfecOffAt
        '
        Me.txtSensor1_2LfecOffAt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensor1_2LfecOffAt.Location = New System.Drawing.Point(297, 73)
        Me.txtSensor1_2LfecOffAt.Name = "txtSensor1_2LfecOffAt"
        Me.txtSensor1_2LfecOffAt.Size = New System.Drawing.Size(80, 26)
        Me.txtSensor1_2LfecOffAt.TabIndex = 64
        Me.txtSensor1_2LfecOffAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(101, 40)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(195, 20)
        Me.Label18.TabIndex = 67
        Me.Label18.Text = "LFEC Minimum On At >"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSensor3_4LfecOnAt
        '
        Me.txtSensor3_4LfecOnAt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensor3_4LfecOnAt.Location = New System.Drawing.Point(393, 37)
        Me.txtSensor3_4LfecOnAt.Name = "txtSensor3_4LfecOnAt"
        Me.txtSensor3_4LfecOnAt.Size = New System.Drawing.Size(80, 26)
        Me.txtSensor3_4LfecOnAt.TabIndex = 65
        Me.txtSensor3_4LfecOnAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSensor1_2LfecOnAt
        '
        Me.txtSensor1_2LfecOnAt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensor1_2LfecOnAt.Location = New System.Drawing.Point(297, 37)
        Me.txtSensor1_2LfecOnAt.Name = "txtSensor1_2LfecOnAt"
        Me.txtSensor1_2LfecOnAt.Size = New System.Drawing.Size(80, 26)
        Me.txtSensor1_2LfecOnAt.TabIndex = 63
        Me.txtSensor1_2LfecOnAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frmLFECLowThresholdConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.OldLace
        Me.ClientSize = New System.Drawing.Size(707, 292)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtLFECCut_onesideValue)
        Me.Controls.Add(Me.txtLFECCut_onesideHz)
        Me.Controls.Add(Me.cmdUpdateScreen)
        Me.Controls.Add(Me.cmdUpdateControllerView)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtSensor3_4LfecOffAt)
        Me.Controls.Add(Me.txtSensor1_2LfecOffAt)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtSensor3_4LfecOnAt)
        Me.Controls.Add(Me.txtSensor1_2LfecOnAt)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLFECLowThresholdConfig"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "GARVIDEX3000 LFEC Low Cutoff Threshold "
        Me.cmsReadWrite.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RefreshScreen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateController As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmsReadWrite As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents txtLFECCut_onesideValue As System.Windows.Forms.TextBox
    Friend WithEvents txtLFECCut_onesideHz As System.Windows.Forms.TextBox
    Friend WithEvents cmdUpdateScreen As System.Windows.Forms.Button
    Friend WithEvents cmdUpdateControllerView As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtSensor3_4LfecOffAt As System.Windows.Forms.TextBox
    Friend WithEvents txtSensor1_2LfecOffAt As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtSensor3_4LfecOnAt As System.Windows.Forms.TextBox
    Friend WithEvents txtSensor1_2LfecOnAt As System.Windows.Forms.TextBox
End Class
