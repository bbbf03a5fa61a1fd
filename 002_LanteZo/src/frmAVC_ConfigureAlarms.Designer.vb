<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAVC_ConfigureAlarms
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
        Me.chkAlarmRelayInverted = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'pnlHost
        '
        Me.pnlHost.Location = New System.Drawing.Point(0, 0)
        Me.pnlHost.Name = "pnlHost"
        Me.pnlHost.Size = New System.Drawing.Size(820, 236)
        '
        'pnl5000000046
        '
        Me.pnl5000000046.Controls.Add(Me.chkAlarmRelayInverted)
        Me.pnl5000000046.Location = New System.Drawing.Point(4, 236)
        Me.pnl5000000046.Name = "pnl5000000046"
        Me.pnl5000000046.Size = New System.Drawing.Size(812, 28)
        '
        'chkAlarmRelayInverted
        '
        Me.chkAlarmRelayInverted.Location = New System.Drawing.Point(8, 4)
        Me.chkAlarmRelayInverted.Name = "chkAlarmRelayInverted"
        Me.chkAlarmRelayInverted.Size = New System.Drawing.Size(240, 20)
        Me.chkAlarmRelayInverted.Text = "Alarm Relay Inverted"
        '
        'frmAVC_ConfigureAlarms
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 334)
        Me.Controls.Add(Me.pnlHost)
        Me.Controls.Add(Me.pnl5000000046)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAVC_ConfigureAlarms"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Configure Alarms"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlHost As System.Windows.Forms.Panel
    Friend WithEvents pnl5000000046 As System.Windows.Forms.Panel
    Friend WithEvents chkAlarmRelayInverted As System.Windows.Forms.CheckBox
End Class
