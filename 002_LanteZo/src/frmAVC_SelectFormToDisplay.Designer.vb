<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAVC_SelectFormToDisplay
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAVC_SelectFormToDisplay))
        Me.cmdDisplayFrmActuator = New System.Windows.Forms.Button()
        Me.cmdDisplayfrmAlarms = New System.Windows.Forms.Button()
        Me.cmdDisplayfrmControls = New System.Windows.Forms.Button()
        Me.cmdDisplayfrmSystem = New System.Windows.Forms.Button()
        Me.cmdDisplayfrmAoConfig = New System.Windows.Forms.Button()
        Me.cmdDisplayfrmIdentification = New System.Windows.Forms.Button()
        Me.cmdDisplayfrmAirflow = New System.Windows.Forms.Button()
        Me.cmdDisplayfrmAiConfig = New System.Windows.Forms.Button()
        Me.cmdSetpointConfiguration = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'cmdDisplayFrmActuator
        '
        Me.cmdDisplayFrmActuator.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDisplayFrmActuator.Location = New System.Drawing.Point(36, 268)
        Me.cmdDisplayFrmActuator.Name = "cmdDisplayFrmActuator"
        Me.cmdDisplayFrmActuator.Size = New System.Drawing.Size(268, 28)
        Me.cmdDisplayFrmActuator.TabIndex = 0
        Me.cmdDisplayFrmActuator.Text = "Actuator"
        Me.cmdDisplayFrmActuator.UseVisualStyleBackColor = True
        '
        'cmdDisplayfrmAlarms
        '
        Me.cmdDisplayfrmAlarms.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDisplayfrmAlarms.Location = New System.Drawing.Point(36, 296)
        Me.cmdDisplayfrmAlarms.Name = "cmdDisplayfrmAlarms"
        Me.cmdDisplayfrmAlarms.Size = New System.Drawing.Size(268, 28)
        Me.cmdDisplayfrmAlarms.TabIndex = 1
        Me.cmdDisplayfrmAlarms.Text = "Alarms"
        Me.cmdDisplayfrmAlarms.UseVisualStyleBackColor = True
        '
        'cmdDisplayfrmControls
        '
        Me.cmdDisplayfrmControls.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDisplayfrmControls.Location = New System.Drawing.Point(36, 104)
        Me.cmdDisplayfrmControls.Name = "cmdDisplayfrmControls"
        Me.cmdDisplayfrmControls.Size = New System.Drawing.Size(268, 28)
        Me.cmdDisplayfrmControls.TabIndex = 2
        Me.cmdDisplayfrmControls.Text = "Volume Control"
        Me.cmdDisplayfrmControls.UseVisualStyleBackColor = True
        '
        'cmdDisplayfrmSystem
        '
        Me.cmdDisplayfrmSystem.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDisplayfrmSystem.Location = New System.Drawing.Point(36, 380)
        Me.cmdDisplayfrmSystem.Name = "cmdDisplayfrmSystem"
        Me.cmdDisplayfrmSystem.Size = New System.Drawing.Size(268, 28)
        Me.cmdDisplayfrmSystem.TabIndex = 3
        Me.cmdDisplayfrmSystem.Text = "Controller System Utilities"
        Me.cmdDisplayfrmSystem.UseVisualStyleBackColor = True
        '
        'cmdDisplayfrmAoConfig
        '
        Me.cmdDisplayfrmAoConfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDisplayfrmAoConfig.Location = New System.Drawing.Point(36, 76)
        Me.cmdDisplayfrmAoConfig.Name = "cmdDisplayfrmAoConfig"
        Me.cmdDisplayfrmAoConfig.Size = New System.Drawing.Size(268, 28)
        Me.cmdDisplayfrmAoConfig.TabIndex = 4
        Me.cmdDisplayfrmAoConfig.Text = "Analog Output"
        Me.cmdDisplayfrmAoConfig.UseVisualStyleBackColor = True
        '
        'cmdDisplayfrmIdentification
        '
        Me.cmdDisplayfrmIdentification.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDisplayfrmIdentification.Location = New System.Drawing.Point(36, 352)
        Me.cmdDisplayfrmIdentification.Name = "cmdDisplayfrmIdentification"
        Me.cmdDisplayfrmIdentification.Size = New System.Drawing.Size(268, 28)
        Me.cmdDisplayfrmIdentification.TabIndex = 5
        Me.cmdDisplayfrmIdentification.Text = "Controller Identification"
        Me.cmdDisplayfrmIdentification.UseVisualStyleBackColor = True
        '
        'cmdDisplayfrmAirflow
        '
        Me.cmdDisplayfrmAirflow.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDisplayfrmAirflow.Location = New System.Drawing.Point(36, 20)
        Me.cmdDisplayfrmAirflow.Name = "cmdDisplayfrmAirflow"
        Me.cmdDisplayfrmAirflow.Size = New System.Drawing.Size(268, 28)
        Me.cmdDisplayfrmAirflow.TabIndex = 6
        Me.cmdDisplayfrmAirflow.Text = "Airflow"
        Me.cmdDisplayfrmAirflow.UseVisualStyleBackColor = True
        '
        'cmdDisplayfrmAiConfig
        '
        Me.cmdDisplayfrmAiConfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDisplayfrmAiConfig.Location = New System.Drawing.Point(36, 48)
        Me.cmdDisplayfrmAiConfig.Name = "cmdDisplayfrmAiConfig"
        Me.cmdDisplayfrmAiConfig.Size = New System.Drawing.Size(268, 28)
        Me.cmdDisplayfrmAiConfig.TabIndex = 7
        Me.cmdDisplayfrmAiConfig.Text = "Analog Input"
        Me.cmdDisplayfrmAiConfig.UseVisualStyleBackColor = True
        '
        'cmdSetpointConfiguration
        '
        Me.cmdSetpointConfiguration.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetpointConfiguration.Location = New System.Drawing.Point(36, 324)
        Me.cmdSetpointConfiguration.Name = "cmdSetpointConfiguration"
        Me.cmdSetpointConfiguration.Size = New System.Drawing.Size(268, 28)
        Me.cmdSetpointConfiguration.TabIndex = 8
        Me.cmdSetpointConfiguration.Text = "Set Point Configuration"
        Me.cmdSetpointConfiguration.UseVisualStyleBackColor = True
        '
        'frmAVC_SelectFormToDisplay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(332, 149)
        Me.Controls.Add(Me.cmdSetpointConfiguration)
        Me.Controls.Add(Me.cmdDisplayfrmAiConfig)
        Me.Controls.Add(Me.cmdDisplayfrmAirflow)
        Me.Controls.Add(Me.cmdDisplayfrmIdentification)
        Me.Controls.Add(Me.cmdDisplayfrmAoConfig)
        Me.Controls.Add(Me.cmdDisplayfrmSystem)
        Me.Controls.Add(Me.cmdDisplayfrmControls)
        Me.Controls.Add(Me.cmdDisplayfrmAlarms)
        Me.Controls.Add(Me.cmdDisplayFrmActuator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(352, 451)
        Me.Name = "frmAVC_SelectFormToDisplay"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select Data to Display"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdDisplayFrmActuator As System.Windows.Forms.Button
    Friend WithEvents cmdDisplayfrmAlarms As System.Windows.Forms.Button
    Friend WithEvents cmdDisplayfrmControls As System.Windows.Forms.Button
    Friend WithEvents cmdDisplayfrmSystem As System.Windows.Forms.Button
    Friend WithEvents cmdDisplayfrmAoConfig As System.Windows.Forms.Button
    Friend WithEvents cmdDisplayfrmIdentification As System.Windows.Forms.Button
    Friend WithEvents cmdDisplayfrmAirflow As System.Windows.Forms.Button
    Friend WithEvents cmdDisplayfrmAiConfig As System.Windows.Forms.Button
    Friend WithEvents cmdSetpointConfiguration As System.Windows.Forms.Button
End Class
