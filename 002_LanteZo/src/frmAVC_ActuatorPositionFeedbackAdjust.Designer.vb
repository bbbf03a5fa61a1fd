<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAVC_ActuatorPositionFeedbackAdjust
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
        Me.btnCalibrateOpenPosition = New System.Windows.Forms.Button()
        Me.btnCalibrateClosedPosition = New System.Windows.Forms.Button()
        Me.lblAdjustPosition = New System.Windows.Forms.Label()
        Me.lblValvePosition = New System.Windows.Forms.Label()
        Me.tmrUpdateData = New System.Windows.Forms.Timer(Me.components)
        Me.txtMinVoltageSetting = New System.Windows.Forms.TextBox()
        Me.btnLowerMinimumVoltageSetting = New System.Windows.Forms.Button()
        Me.btnRaiseMinimumVoltageSetting = New System.Windows.Forms.Button()
        Me.btnRaiseMaximumVoltageSetting = New System.Windows.Forms.Button()
        Me.btnLowerMaximumVoltageSetting = New System.Windows.Forms.Button()
        Me.txtMaxVoltageSetting = New System.Windows.Forms.TextBox()
        Me.btnEndActuatorAdjustment = New System.Windows.Forms.Button()
        Me.pnlAdjustActuatorClosedPosition = New System.Windows.Forms.Panel()
        Me.pnlAdjustActuatorOpenPosition = New System.Windows.Forms.Panel()
        Me.gbLiveReading = New System.Windows.Forms.GroupBox()
        Me.pnlAdjustActuatorClosedPosition.SuspendLayout()
        Me.pnlAdjustActuatorOpenPosition.SuspendLayout()
        Me.gbLiveReading.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCalibrateOpenPosition
        '
        Me.btnCalibrateOpenPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibrateOpenPosition.Location = New System.Drawing.Point(16, 140)
        Me.btnCalibrateOpenPosition.Name = "btnCalibrateOpenPosition"
        Me.btnCalibrateOpenPosition.Size = New System.Drawing.Size(420, 27)
        Me.btnCalibrateOpenPosition.TabIndex = 0
        Me.btnCalibrateOpenPosition.Text = "Calibrate 100 %"
        Me.btnCalibrateOpenPosition.UseVisualStyleBackColor = True
        '
        'btnCalibrateClosedPosition
        '
        Me.btnCalibrateClosedPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibrateClosedPosition.Location = New System.Drawing.Point(16, 176)
        Me.btnCalibrateClosedPosition.Name = "btnCalibrateClosedPosition"
        Me.btnCalibrateClosedPosition.Size = New System.Drawing.Size(420, 28)
        Me.btnCalibrateClosedPosition.TabIndex = 1
        Me.btnCalibrateClosedPosition.Text = "Calibrate 0 %"
        Me.btnCalibrateClosedPosition.UseVisualStyleBackColor = True
        '
        'lblAdjustPosition
        '
        Me.lblAdjustPosition.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAdjustPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdjustPosition.Location = New System.Drawing.Point(0, 80)
        Me.lblAdjustPosition.Name = "lblAdjustPosition"
        Me.lblAdjustPosition.Size = New System.Drawing.Size(144, 23)
        Me.lblAdjustPosition.TabIndex = 2
        Me.lblAdjustPosition.Text = "Actuator Position"
        Me.lblAdjustPosition.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblValvePosition
        '
        Me.lblValvePosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValvePosition.Location = New System.Drawing.Point(4, 40)
        Me.lblValvePosition.Name = "lblValvePosition"
        Me.lblValvePosition.Size = New System.Drawing.Size(144, 20)
        Me.lblValvePosition.TabIndex = 5
        Me.lblValvePosition.Text = "56 %"
        Me.lblValvePosition.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tmrUpdateData
        '
        Me.tmrUpdateData.Interval = 1000
        '
        'txtMinVoltageSetting
        '
        Me.txtMinVoltageSetting.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMinVoltageSetting.Location = New System.Drawing.Point(196, 16)
        Me.txtMinVoltageSetting.Name = "txtMinVoltageSetting"
        Me.txtMinVoltageSetting.Size = New System.Drawing.Size(64, 23)
        Me.txtMinVoltageSetting.TabIndex = 10
        Me.txtMinVoltageSetting.Text = "0"
        '
        'btnLowerMinimumVoltageSetting
        '
        Me.btnLowerMinimumVoltageSetting.Enabled = False
        Me.btnLowerMinimumVoltageSetting.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLowerMinimumVoltageSetting.Location = New System.Drawing.Point(0, 0)
        Me.btnLowerMinimumVoltageSetting.Name = "btnLowerMinimumVoltageSetting"
        Me.btnLowerMinimumVoltageSetting.Size = New System.Drawing.Size(192, 28)
        Me.btnLowerMinimumVoltageSetting.TabIndex = 11
        Me.btnLowerMinimumVoltageSetting.Text = "Increase %"
        Me.btnLowerMinimumVoltageSetting.UseVisualStyleBackColor = True
        '
        'btnRaiseMinimumVoltageSetting
        '
        Me.btnRaiseMinimumVoltageSetting.Enabled = False
        Me.btnRaiseMinimumVoltageSetting.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRaiseMinimumVoltageSetting.Location = New System.Drawing.Point(0, 32)
        Me.btnRaiseMinimumVoltageSetting.Name = "btnRaiseMinimumVoltageSetting"
        Me.btnRaiseMinimumVoltageSetting.Size = New System.Drawing.Size(192, 28)
        Me.btnRaiseMinimumVoltageSetting.TabIndex = 12
        Me.btnRaiseMinimumVoltageSetting.Text = "Decrease %"
        Me.btnRaiseMinimumVoltageSetting.UseVisualStyleBackColor = True
        '
        'btnRaiseMaximumVoltageSetting
        '
        Me.btnRaiseMaximumVoltageSetting.Enabled = False
        Me.btnRaiseMaximumVoltageSetting.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRaiseMaximumVoltageSetting.Location = New System.Drawing.Point(0, 32)
        Me.btnRaiseMaximumVoltageSetting.Name = "btnRaiseMaximumVoltageSetting"
        Me.btnRaiseMaximumVoltageSetting.Size = New System.Drawing.Size(192, 28)
        Me.btnRaiseMaximumVoltageSetting.TabIndex = 15
        Me.btnRaiseMaximumVoltageSetting.Text = "Decrease %"
        Me.btnRaiseMaximumVoltageSetting.UseVisualStyleBackColor = True
        '
        'btnLowerMaximumVoltageSetting
        '
        Me.btnLowerMaximumVoltageSetting.Enabled = False
        Me.btnLowerMaximumVoltageSetting.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLowerMaximumVoltageSetting.Location = New System.Drawing.Point(0, 0)
        Me.btnLowerMaximumVoltageSetting.Name = "btnLowerMaximumVoltageSetting"
        Me.btnLowerMaximumVoltageSetting.Size = New System.Drawing.Size(192, 28)
        Me.btnLowerMaximumVoltageSetting.TabIndex = 14
        Me.btnLowerMaximumVoltageSetting.Text = "Increase %"
        Me.btnLowerMaximumVoltageSetting.UseVisualStyleBackColor = True
        '
        'txtMaxVoltageSetting
        '
        Me.txtMaxVoltageSetting.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMaxVoltageSetting.Location = New System.Drawing.Point(196, 16)
        Me.txtMaxVoltageSetting.Name = "txtMaxVoltageSetting"
        Me.txtMaxVoltageSetting.Size = New System.Drawing.Size(64, 23)
        Me.txtMaxVoltageSetting.TabIndex = 13
        Me.txtMaxVoltageSetting.Text = "0"
        '
        'btnEndActuatorAdjustment
        '
        Me.btnEndActuatorAdjustment.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEndActuatorAdjustment.Location = New System.Drawing.Point(372, 216)
        Me.btnEndActuatorAdjustment.Name = "btnEndActuatorAdjustment"
        Me.btnEndActuatorAdjustment.Size = New System.Drawing.Size(179, 28)
        Me.btnEndActuatorAdjustment.TabIndex = 16
        Me.btnEndActuatorAdjustment.Text = "End Actuator Calibration"
        Me.btnEndActuatorAdjustment.UseVisualStyleBackColor = True
        '
        'pnlAdjustActuatorClosedPosition
        '
        Me.pnlAdjustActuatorClosedPosition.Controls.Add(Me.txtMinVoltageSetting)
        Me.pnlAdjustActuatorClosedPosition.Controls.Add(Me.btnLowerMinimumVoltageSetting)
        Me.pnlAdjustActuatorClosedPosition.Controls.Add(Me.btnRaiseMinimumVoltageSetting)
        Me.pnlAdjustActuatorClosedPosition.Location = New System.Drawing.Point(152, 20)
        Me.pnlAdjustActuatorClosedPosition.Name = "pnlAdjustActuatorClosedPosition"
        Me.pnlAdjustActuatorClosedPosition.Size = New System.Drawing.Size(264, 60)
        Me.pnlAdjustActuatorClosedPosition.TabIndex = 17
        Me.pnlAdjustActuatorClosedPosition.Visible = False
        '
        'pnlAdjustActuatorOpenPosition
        '
        Me.pnlAdjustActuatorOpenPosition.Controls.Add(Me.btnLowerMaximumVoltageSetting)
        Me.pnlAdjustActuatorOpenPosition.Controls.Add(Me.txtMaxVoltageSetting)
        Me.pnlAdjustActuatorOpenPosition.Controls.Add(Me.btnRaiseMaximumVoltageSetting)
        Me.pnlAdjustActuatorOpenPosition.Location = New System.Drawing.Point(152, 20)
        Me.pnlAdjustActuatorOpenPosition.Name = "pnlAdjustActuatorOpenPosition"
        Me.pnlAdjustActuatorOpenPosition.Size = New System.Drawing.Size(264, 60)
        Me.pnlAdjustActuatorOpenPosition.TabIndex = 18
        Me.pnlAdjustActuatorOpenPosition.Visible = False
        '
        'gbLiveReading
        '
        Me.gbLiveReading.Controls.Add(Me.lblValvePosition)
        Me.gbLiveReading.Controls.Add(Me.pnlAdjustActuatorClosedPosition)
        Me.gbLiveReading.Controls.Add(Me.lblAdjustPosition)
        Me.gbLiveReading.Controls.Add(Me.pnlAdjustActuatorOpenPosition)
        Me.gbLiveReading.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbLiveReading.Location = New System.Drawing.Point(16, 20)
        Me.gbLiveReading.Name = "gbLiveReading"
        Me.gbLiveReading.Size = New System.Drawing.Size(420, 104)
        Me.gbLiveReading.TabIndex = 19
        Me.gbLiveReading.TabStop = False
        Me.gbLiveReading.Text = "Live Reading"
        '
        'frmAVC_ActuatorPositionFeedbackAdjust
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(564, 256)
        Me.Controls.Add(Me.gbLiveReading)
        Me.Controls.Add(Me.btnEndActuatorAdjustment)
        Me.Controls.Add(Me.btnCalibrateClosedPosition)
        Me.Controls.Add(Me.btnCalibrateOpenPosition)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmAVC_ActuatorPositionFeedbackAdjust"
        Me.Text = "Actuator Feedback Calibration"
        Me.pnlAdjustActuatorClosedPosition.ResumeLayout(False)
        Me.pnlAdjustActuatorClosedPosition.PerformLayout()
        Me.pnlAdjustActuatorOpenPosition.ResumeLayout(False)
        Me.pnlAdjustActuatorOpenPosition.PerformLayout()
        Me.gbLiveReading.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCalibrateOpenPosition As System.Windows.Forms.Button
    Friend WithEvents btnCalibrateClosedPosition As System.Windows.Forms.Button
    Friend WithEvents lblAdjustPosition As System.Windows.Forms.Label
    Friend WithEvents lblValvePosition As System.Windows.Forms.Label
    Friend WithEvents tmrUpdateData As System.Windows.Forms.Timer
    Friend WithEvents txtMinVoltageSetting As System.Windows.Forms.TextBox
    Friend WithEvents btnLowerMinimumVoltageSetting As System.Windows.Forms.Button
    Friend WithEvents btnRaiseMinimumVoltageSetting As System.Windows.Forms.Button
    Friend WithEvents btnRaiseMaximumVoltageSetting As System.Windows.Forms.Button
    Friend WithEvents btnLowerMaximumVoltageSetting As System.Windows.Forms.Button
    Friend WithEvents txtMaxVoltageSetting As System.Windows.Forms.TextBox
    Friend WithEvents btnEndActuatorAdjustment As System.Windows.Forms.Button
    Friend WithEvents pnlAdjustActuatorClosedPosition As System.Windows.Forms.Panel
    Friend WithEvents pnlAdjustActuatorOpenPosition As System.Windows.Forms.Panel
    Friend WithEvents gbLiveReading As System.Windows.Forms.GroupBox
End Class
