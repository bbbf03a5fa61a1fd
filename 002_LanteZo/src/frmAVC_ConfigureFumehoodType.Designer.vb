<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAVC_ConfigureFumehoodType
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlHost = New System.Windows.Forms.Panel()
        Me.pnl5000000046 = New System.Windows.Forms.Panel()
        Me.chkSashSensorFaultEnable = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'pnlHost
        '
        Me.pnlHost.Location = New System.Drawing.Point(0, 0)
        Me.pnlHost.Name = "pnlHost"
        Me.pnlHost.Size = New System.Drawing.Size(820, 132)
        '
        'pnl5000000046
        '
        Me.pnl5000000046.Controls.Add(Me.chkSashSensorFaultEnable)
        Me.pnl5000000046.Location = New System.Drawing.Point(4, 132)
        Me.pnl5000000046.Name = "pnl5000000046"
        Me.pnl5000000046.Size = New System.Drawing.Size(812, 28)
        '
        'chkSashSensorFaultEnable
        '
        Me.chkSashSensorFaultEnable.Location = New System.Drawing.Point(8, 4)
        Me.chkSashSensorFaultEnable.Name = "chkSashSensorFaultEnable"
        Me.chkSashSensorFaultEnable.Size = New System.Drawing.Size(240, 20)
        Me.chkSashSensorFaultEnable.Text = "Sash Sensor Fault Enabled"
        '
        'frmAVC_ConfigureFumehoodType
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 230)
        Me.Controls.Add(Me.pnlHost)
        Me.Controls.Add(Me.pnl5000000046)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAVC_ConfigureFumehoodType"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Configure Fume Hood Type"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlHost As System.Windows.Forms.Panel
    Friend WithEvents pnl5000000046 As System.Windows.Forms.Panel
    Friend WithEvents chkSashSensorFaultEnable As System.Windows.Forms.CheckBox
End Class
