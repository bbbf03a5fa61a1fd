<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAVC_CfmAdjust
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAVC_CfmAdjust))
        Me.cmdUpdateScreen = New System.Windows.Forms.Button()
        Me.cmdUpdateController = New System.Windows.Forms.Button()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtSensorPair1FullScaleCfm = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtSensorPair1CfmAdjust = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtSensorPair2CfmAdjust = New System.Windows.Forms.TextBox()
        Me.txtSensorPair2FullScaleCfm = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtCfmAdjust = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pnlVlvFsCalAdj = New System.Windows.Forms.Panel()
        Me.lblFullScaleCfm = New System.Windows.Forms.Label()
        Me.pnlVlvFsCalAdj.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdUpdateScreen
        '
        Me.cmdUpdateScreen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateScreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateScreen.Location = New System.Drawing.Point(267, 62)
        Me.cmdUpdateScreen.Name = "cmdUpdateScreen"
        Me.cmdUpdateScreen.Size = New System.Drawing.Size(151, 28)
        Me.cmdUpdateScreen.TabIndex = 40
        Me.cmdUpdateScreen.Text = "Cancel Change"
        Me.cmdUpdateScreen.UseVisualStyleBackColor = True
        Me.cmdUpdateScreen.Visible = False
        '
        'cmdUpdateController
        '
        Me.cmdUpdateController.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateController.BackColor = System.Drawing.Color.Gold
        Me.cmdUpdateController.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateController.Location = New System.Drawing.Point(267, 94)
        Me.cmdUpdateController.Name = "cmdUpdateController"
        Me.cmdUpdateController.Size = New System.Drawing.Size(152, 28)
        Me.cmdUpdateController.TabIndex = 39
        Me.cmdUpdateController.Text = "Update Controller"
        Me.cmdUpdateController.UseVisualStyleBackColor = False
        Me.cmdUpdateController.Visible = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(372, 176)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(36, 17)
        Me.Label29.TabIndex = 75
        Me.Label29.Text = "CFM"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label29.Visible = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(372, 29)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(20, 17)
        Me.Label27.TabIndex = 74
        Me.Label27.Text = "%"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(196, 172)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(90, 20)
        Me.Label23.TabIndex = 73
        Me.Label23.Text = "Full scale:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label23.Visible = False
        '
        'txtSensorPair1FullScaleCfm
        '
        Me.txtSensorPair1FullScaleCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensorPair1FullScaleCfm.Location = New System.Drawing.Point(76, 50)
        Me.txtSensorPair1FullScaleCfm.Name = "txtSensorPair1FullScaleCfm"
        Me.txtSensorPair1FullScaleCfm.Size = New System.Drawing.Size(60, 23)
        Me.txtSensorPair1FullScaleCfm.TabIndex = 70
        Me.txtSensorPair1FullScaleCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(96, 24)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(190, 20)
        Me.Label22.TabIndex = 72
        Me.Label22.Text = "Equal % Cal. Adj. (+/-):"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSensorPair1CfmAdjust
        '
        Me.txtSensorPair1CfmAdjust.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensorPair1CfmAdjust.Location = New System.Drawing.Point(76, 24)
        Me.txtSensorPair1CfmAdjust.Name = "txtSensorPair1CfmAdjust"
        Me.txtSensorPair1CfmAdjust.Size = New System.Drawing.Size(60, 23)
        Me.txtSensorPair1CfmAdjust.TabIndex = 71
        Me.txtSensorPair1CfmAdjust.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(200, 52)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(36, 17)
        Me.Label30.TabIndex = 79
        Me.Label30.Text = "CFM"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtSensorPair2CfmAdjust
        '
        Me.txtSensorPair2CfmAdjust.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensorPair2CfmAdjust.Location = New System.Drawing.Point(140, 24)
        Me.txtSensorPair2CfmAdjust.Name = "txtSensorPair2CfmAdjust"
        Me.txtSensorPair2CfmAdjust.Size = New System.Drawing.Size(60, 23)
        Me.txtSensorPair2CfmAdjust.TabIndex = 76
        Me.txtSensorPair2CfmAdjust.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSensorPair2FullScaleCfm
        '
        Me.txtSensorPair2FullScaleCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSensorPair2FullScaleCfm.Location = New System.Drawing.Point(140, 50)
        Me.txtSensorPair2FullScaleCfm.Name = "txtSensorPair2FullScaleCfm"
        Me.txtSensorPair2FullScaleCfm.Size = New System.Drawing.Size(60, 23)
        Me.txtSensorPair2FullScaleCfm.TabIndex = 77
        Me.txtSensorPair2FullScaleCfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(200, 28)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(20, 17)
        Me.Label28.TabIndex = 78
        Me.Label28.Text = "%"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtCfmAdjust
        '
        Me.txtCfmAdjust.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCfmAdjust.Location = New System.Drawing.Point(292, 21)
        Me.txtCfmAdjust.Name = "txtCfmAdjust"
        Me.txtCfmAdjust.Size = New System.Drawing.Size(80, 26)
        Me.txtCfmAdjust.TabIndex = 81
        Me.txtCfmAdjust.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 17)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "Full scale:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 17)
        Me.Label2.TabIndex = 82
        Me.Label2.Text = "Cal. Adj.:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(148, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 17)
        Me.Label3.TabIndex = 85
        Me.Label3.Text = "Ch - 2"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(84, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 17)
        Me.Label4.TabIndex = 84
        Me.Label4.Text = "Ch - 1"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlVlvFsCalAdj
        '
        Me.pnlVlvFsCalAdj.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlVlvFsCalAdj.Controls.Add(Me.Label4)
        Me.pnlVlvFsCalAdj.Controls.Add(Me.Label3)
        Me.pnlVlvFsCalAdj.Controls.Add(Me.txtSensorPair1CfmAdjust)
        Me.pnlVlvFsCalAdj.Controls.Add(Me.txtSensorPair1FullScaleCfm)
        Me.pnlVlvFsCalAdj.Controls.Add(Me.Label1)
        Me.pnlVlvFsCalAdj.Controls.Add(Me.Label28)
        Me.pnlVlvFsCalAdj.Controls.Add(Me.Label2)
        Me.pnlVlvFsCalAdj.Controls.Add(Me.txtSensorPair2FullScaleCfm)
        Me.pnlVlvFsCalAdj.Controls.Add(Me.txtSensorPair2CfmAdjust)
        Me.pnlVlvFsCalAdj.Controls.Add(Me.Label30)
        Me.pnlVlvFsCalAdj.Location = New System.Drawing.Point(8, 52)
        Me.pnlVlvFsCalAdj.Name = "pnlVlvFsCalAdj"
        Me.pnlVlvFsCalAdj.Size = New System.Drawing.Size(240, 80)
        Me.pnlVlvFsCalAdj.TabIndex = 86
        Me.pnlVlvFsCalAdj.Visible = False
        '
        'lblFullScaleCfm
        '
        Me.lblFullScaleCfm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFullScaleCfm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFullScaleCfm.Location = New System.Drawing.Point(292, 172)
        Me.lblFullScaleCfm.Name = "lblFullScaleCfm"
        Me.lblFullScaleCfm.Size = New System.Drawing.Size(80, 23)
        Me.lblFullScaleCfm.TabIndex = 87
        Me.lblFullScaleCfm.Visible = False
        '
        'frmAVC_CfmAdjust
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(428, 128)
        Me.Controls.Add(Me.lblFullScaleCfm)
        Me.Controls.Add(Me.pnlVlvFsCalAdj)
        Me.Controls.Add(Me.txtCfmAdjust)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.cmdUpdateScreen)
        Me.Controls.Add(Me.cmdUpdateController)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(444, 167)
        Me.Name = "frmAVC_CfmAdjust"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Airflow Adjust"
        Me.pnlVlvFsCalAdj.ResumeLayout(False)
        Me.pnlVlvFsCalAdj.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdUpdateScreen As System.Windows.Forms.Button
    Friend WithEvents cmdUpdateController As System.Windows.Forms.Button
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtSensorPair1FullScaleCfm As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtSensorPair1CfmAdjust As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtSensorPair2CfmAdjust As System.Windows.Forms.TextBox
    Friend WithEvents txtSensorPair2FullScaleCfm As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtCfmAdjust As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pnlVlvFsCalAdj As System.Windows.Forms.Panel
    Friend WithEvents lblFullScaleCfm As System.Windows.Forms.Label
End Class
