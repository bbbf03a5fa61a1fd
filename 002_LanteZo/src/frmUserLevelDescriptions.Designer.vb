<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUserLevelDescriptions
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
        Me.txtUserLevelDescriptions = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'txtUserLevelDescriptions
        '
        Me.txtUserLevelDescriptions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtUserLevelDescriptions.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtUserLevelDescriptions.Multiline = True
        Me.txtUserLevelDescriptions.Name = "txtUserLevelDescriptions"
        Me.txtUserLevelDescriptions.ReadOnly = True
        Me.txtUserLevelDescriptions.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtUserLevelDescriptions.Text = "User Level Code Bits (add the values to combine):" & vbCrLf & vbCrLf & _
            "0x200   512    All Parameters menu" & vbCrLf & _
            "0x400   1024   Poll timer interval" & vbCrLf & _
            "0x800   2048   Transmitter firmware download menu" & vbCrLf & _
            "0x1000  4096   Log options (Tx requests, Rx, Rx errors)" & vbCrLf & _
            "0x2000  8192   Remove file encryption option" & vbCrLf & _
            "0x4000  16384  Factory mode and calibration mode" & vbCrLf & _
            "0x8000  32768  Debug modes" & vbCrLf & _
            "0x10000 65536  Show all communications, Set User Level," & vbCrLf & _
            "               analog input menu, RSSI, Bluetooth scan tools," & vbCrLf & _
            "               waveform counters"
        '
        'frmUserLevelDescriptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 200)
        Me.Controls.Add(Me.txtUserLevelDescriptions)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUserLevelDescriptions"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "User Level Descriptions"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtUserLevelDescriptions As System.Windows.Forms.TextBox
End Class
