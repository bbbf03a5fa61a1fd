<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSaveLoadConfigurationFile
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
        Me.DiskProgressBar = New System.Windows.Forms.ProgressBar()
        Me.lblDiskAction = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SuspendLayout()
        '
        'DiskProgressBar
        '
        Me.DiskProgressBar.Location = New System.Drawing.Point(5, 31)
        Me.DiskProgressBar.Name = "DiskProgressBar"
        Me.DiskProgressBar.Size = New System.Drawing.Size(389, 13)
        Me.DiskProgressBar.Step = 1
        Me.DiskProgressBar.TabIndex = 3
        '
        'lblDiskAction
        '
        Me.lblDiskAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiskAction.Location = New System.Drawing.Point(5, 51)
        Me.lblDiskAction.Name = "lblDiskAction"
        Me.lblDiskAction.Size = New System.Drawing.Size(388, 23)
        Me.lblDiskAction.TabIndex = 2
        Me.lblDiskAction.Text = "lblDiskAction"
        Me.lblDiskAction.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmSaveLoadConfigurationFile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.OldLace
        Me.ClientSize = New System.Drawing.Size(405, 104)
        Me.ControlBox = False
        Me.Controls.Add(Me.DiskProgressBar)
        Me.Controls.Add(Me.lblDiskAction)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSaveLoadConfigurationFile"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DiskProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents lblDiskAction As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
