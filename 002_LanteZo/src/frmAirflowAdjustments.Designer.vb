<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAirflowAdjustments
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAirflowAdjustments))
        Me.gbOffsets = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnResetToZero = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblCurrentActiveOffset = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtVelociytEqualPercentAdjust = New System.Windows.Forms.TextBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblBalError = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblCalculatedBalancerError = New System.Windows.Forms.Label()
        Me.lblAirflowDisplayed = New System.Windows.Forms.Label()
        Me.txtDisplayedAirflow = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.gbAirflowAdjustments = New System.Windows.Forms.GroupBox()
        Me.lblAirflowMeasured = New System.Windows.Forms.Label()
        Me.txtMeasuredAirflow = New System.Windows.Forms.TextBox()
        Me.btnSend = New System.Windows.Forms.Button()
        Me.gbOffsets.SuspendLayout()
        Me.gbAirflowAdjustments.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbOffsets
        '
        Me.gbOffsets.Controls.Add(Me.Label2)
        Me.gbOffsets.Controls.Add(Me.btnResetToZero)
        Me.gbOffsets.Controls.Add(Me.Label4)
        Me.gbOffsets.Controls.Add(Me.Label3)
        Me.gbOffsets.Controls.Add(Me.lblCurrentActiveOffset)
        Me.gbOffsets.Controls.Add(Me.Label1)
        Me.gbOffsets.Controls.Add(Me.txtVelociytEqualPercentAdjust)
        Me.gbOffsets.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbOffsets.Location = New System.Drawing.Point(15, 146)
        Me.gbOffsets.Name = "gbOffsets"
        Me.gbOffsets.Size = New System.Drawing.Size(444, 94)
        Me.gbOffsets.TabIndex = 52
        Me.gbOffsets.TabStop = False
        Me.gbOffsets.Text = "Offset"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(54, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 17)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "Current Offset:"
        '
        'btnResetToZero
        '
        Me.btnResetToZero.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnResetToZero.Location = New System.Drawing.Point(305, 34)
        Me.btnResetToZero.Name = "btnResetToZero"
        Me.btnResetToZero.Size = New System.Drawing.Size(86, 20)
        Me.btnResetToZero.TabIndex = 3
        Me.btnResetToZero.Text = "Reset Offset"
        Me.ToolTip1.SetToolTip(Me.btnResetToZero, "Reset The Active Offset Value to 0% ")
        Me.btnResetToZero.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(4, 66)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(151, 17)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Equal % Cal. Adj. (+/-):"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(282, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 17)
        Me.Label3.TabIndex = 42
        Me.Label3.Text = "%"
        '
        'lblCurrentActiveOffset
        '
        Me.lblCurrentActiveOffset.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCurrentActiveOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentActiveOffset.Location = New System.Drawing.Point(157, 32)
        Me.lblCurrentActiveOffset.Name = "lblCurrentActiveOffset"
        Me.lblCurrentActiveOffset.Size = New System.Drawing.Size(123, 23)
        Me.lblCurrentActiveOffset.TabIndex = 39
        Me.lblCurrentActiveOffset.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(282, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 17)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "%"
        '
        'txtVelociytEqualPercentAdjust
        '
        Me.txtVelociytEqualPercentAdjust.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVelociytEqualPercentAdjust.Location = New System.Drawing.Point(157, 63)
        Me.txtVelociytEqualPercentAdjust.Name = "txtVelociytEqualPercentAdjust"
        Me.txtVelociytEqualPercentAdjust.Size = New System.Drawing.Size(123, 23)
        Me.txtVelociytEqualPercentAdjust.TabIndex = 4
        Me.txtVelociytEqualPercentAdjust.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(326, 258)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(170, 27)
        Me.btnCancel.TabIndex = 49
        Me.btnCancel.Text = "Cancel Change"
        Me.btnCancel.UseVisualStyleBackColor = True
        Me.btnCancel.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(35, 93)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 17)
        Me.Label7.TabIndex = 46
        Me.Label7.Text = "Calculated Offset:"
        '
        'lblBalError
        '
        Me.lblBalError.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBalError.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBalError.Location = New System.Drawing.Point(157, 90)
        Me.lblBalError.Name = "lblBalError"
        Me.lblBalError.Size = New System.Drawing.Size(123, 23)
        Me.lblBalError.TabIndex = 49
        Me.lblBalError.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(282, 93)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 17)
        Me.Label8.TabIndex = 47
        Me.Label8.Text = "%"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(286, 67)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 17)
        Me.Label6.TabIndex = 44
        Me.Label6.Text = "(VOL)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(286, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 17)
        Me.Label5.TabIndex = 43
        Me.Label5.Text = "(VOL)"
        '
        'lblCalculatedBalancerError
        '
        Me.lblCalculatedBalancerError.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalculatedBalancerError.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalculatedBalancerError.Location = New System.Drawing.Point(72, 261)
        Me.lblCalculatedBalancerError.Name = "lblCalculatedBalancerError"
        Me.lblCalculatedBalancerError.Size = New System.Drawing.Size(123, 23)
        Me.lblCalculatedBalancerError.TabIndex = 53
        Me.lblCalculatedBalancerError.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCalculatedBalancerError.Visible = False
        '
        'lblAirflowDisplayed
        '
        Me.lblAirflowDisplayed.AutoSize = True
        Me.lblAirflowDisplayed.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAirflowDisplayed.Location = New System.Drawing.Point(26, 67)
        Me.lblAirflowDisplayed.Name = "lblAirflowDisplayed"
        Me.lblAirflowDisplayed.Size = New System.Drawing.Size(129, 17)
        Me.lblAirflowDisplayed.TabIndex = 30
        Me.lblAirflowDisplayed.Text = "Transmitter Airflow:"
        '
        'txtDisplayedAirflow
        '
        Me.txtDisplayedAirflow.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDisplayedAirflow.Location = New System.Drawing.Point(157, 64)
        Me.txtDisplayedAirflow.Name = "txtDisplayedAirflow"
        Me.txtDisplayedAirflow.Size = New System.Drawing.Size(123, 23)
        Me.txtDisplayedAirflow.TabIndex = 2
        Me.txtDisplayedAirflow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gbAirflowAdjustments
        '
        Me.gbAirflowAdjustments.Controls.Add(Me.Label7)
        Me.gbAirflowAdjustments.Controls.Add(Me.lblBalError)
        Me.gbAirflowAdjustments.Controls.Add(Me.Label8)
        Me.gbAirflowAdjustments.Controls.Add(Me.Label6)
        Me.gbAirflowAdjustments.Controls.Add(Me.Label5)
        Me.gbAirflowAdjustments.Controls.Add(Me.lblAirflowDisplayed)
        Me.gbAirflowAdjustments.Controls.Add(Me.txtDisplayedAirflow)
        Me.gbAirflowAdjustments.Controls.Add(Me.lblAirflowMeasured)
        Me.gbAirflowAdjustments.Controls.Add(Me.txtMeasuredAirflow)
        Me.gbAirflowAdjustments.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAirflowAdjustments.Location = New System.Drawing.Point(15, 12)
        Me.gbAirflowAdjustments.Name = "gbAirflowAdjustments"
        Me.gbAirflowAdjustments.Size = New System.Drawing.Size(444, 125)
        Me.gbAirflowAdjustments.TabIndex = 51
        Me.gbAirflowAdjustments.TabStop = False
        Me.gbAirflowAdjustments.Text = "Airflow Readings"
        '
        'lblAirflowMeasured
        '
        Me.lblAirflowMeasured.AutoSize = True
        Me.lblAirflowMeasured.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAirflowMeasured.Location = New System.Drawing.Point(23, 41)
        Me.lblAirflowMeasured.Name = "lblAirflowMeasured"
        Me.lblAirflowMeasured.Size = New System.Drawing.Size(132, 17)
        Me.lblAirflowMeasured.TabIndex = 28
        Me.lblAirflowMeasured.Text = "Field Measurement:"
        '
        'txtMeasuredAirflow
        '
        Me.txtMeasuredAirflow.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMeasuredAirflow.Location = New System.Drawing.Point(157, 38)
        Me.txtMeasuredAirflow.Name = "txtMeasuredAirflow"
        Me.txtMeasuredAirflow.Size = New System.Drawing.Size(123, 23)
        Me.txtMeasuredAirflow.TabIndex = 1
        Me.txtMeasuredAirflow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnSend
        '
        Me.btnSend.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSend.BackColor = System.Drawing.Color.Gold
        Me.btnSend.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSend.Location = New System.Drawing.Point(326, 291)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(170, 27)
        Me.btnSend.TabIndex = 50
        Me.btnSend.Text = "Update Device"
        Me.btnSend.UseVisualStyleBackColor = False
        Me.btnSend.Visible = False
        '
        'frmAirflowAdjustments
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.OldLace
        Me.ClientSize = New System.Drawing.Size(510, 330)
        Me.Controls.Add(Me.gbOffsets)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.lblCalculatedBalancerError)
        Me.Controls.Add(Me.gbAirflowAdjustments)
        Me.Controls.Add(Me.btnSend)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAirflowAdjustments"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "GARVIDEX3000 Transmitter Balancer Volume Offset"
        Me.gbOffsets.ResumeLayout(False)
        Me.gbOffsets.PerformLayout()
        Me.gbAirflowAdjustments.ResumeLayout(False)
        Me.gbAirflowAdjustments.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbOffsets As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnResetToZero As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblCurrentActiveOffset As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtVelociytEqualPercentAdjust As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblBalError As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblCalculatedBalancerError As System.Windows.Forms.Label
    Friend WithEvents lblAirflowDisplayed As System.Windows.Forms.Label
    Friend WithEvents txtDisplayedAirflow As System.Windows.Forms.TextBox
    Friend WithEvents gbAirflowAdjustments As System.Windows.Forms.GroupBox
    Friend WithEvents lblAirflowMeasured As System.Windows.Forms.Label
    Friend WithEvents txtMeasuredAirflow As System.Windows.Forms.TextBox
    Friend WithEvents btnSend As System.Windows.Forms.Button
End Class
