<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOverrideAnalogOutput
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOverrideAnalogOutput))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmboNormalOverride = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtAnalogOutputManualPercent = New System.Windows.Forms.TextBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSend = New System.Windows.Forms.Button()
        Me.tmrPollForUpdateData = New System.Windows.Forms.Timer(Me.components)
        Me.lblOutputFullScale = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(290, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(17, 17)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "="
        '
        'cmboNormalOverride
        '
        Me.cmboNormalOverride.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmboNormalOverride.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboNormalOverride.FormattingEnabled = True
        Me.cmboNormalOverride.Items.AddRange(New Object() {"Manual Output", "Valve Airflow", "AccuNet Airflow"})
        Me.cmboNormalOverride.Location = New System.Drawing.Point(22, 34)
        Me.cmboNormalOverride.Name = "cmboNormalOverride"
        Me.cmboNormalOverride.Size = New System.Drawing.Size(262, 24)
        Me.cmboNormalOverride.TabIndex = 21
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(168, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(138, 17)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Output Full Scale:"
        '
        'txtAnalogOutputManualPercent
        '
        Me.txtAnalogOutputManualPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnalogOutputManualPercent.Location = New System.Drawing.Point(309, 34)
        Me.txtAnalogOutputManualPercent.Name = "txtAnalogOutputManualPercent"
        Me.txtAnalogOutputManualPercent.Size = New System.Drawing.Size(97, 23)
        Me.txtAnalogOutputManualPercent.TabIndex = 16
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(351, 112)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(170, 27)
        Me.btnCancel.TabIndex = 17
        Me.btnCancel.Text = "Cancel Change"
        Me.btnCancel.UseVisualStyleBackColor = True
        Me.btnCancel.Visible = False
        '
        'btnSend
        '
        Me.btnSend.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSend.BackColor = System.Drawing.Color.Gold
        Me.btnSend.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSend.Location = New System.Drawing.Point(351, 145)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(170, 31)
        Me.btnSend.TabIndex = 18
        Me.btnSend.Text = "Update Device"
        Me.btnSend.UseVisualStyleBackColor = False
        Me.btnSend.Visible = False
        '
        'tmrPollForUpdateData
        '
        Me.tmrPollForUpdateData.Interval = 500
        '
        'lblOutputFullScale
        '
        Me.lblOutputFullScale.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOutputFullScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutputFullScale.Location = New System.Drawing.Point(309, 71)
        Me.lblOutputFullScale.Name = "lblOutputFullScale"
        Me.lblOutputFullScale.Size = New System.Drawing.Size(97, 23)
        Me.lblOutputFullScale.TabIndex = 24
        Me.lblOutputFullScale.Text = "Label3"
        Me.lblOutputFullScale.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmOverrideAnalogOutput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.OldLace
        Me.ClientSize = New System.Drawing.Size(549, 193)
        Me.Controls.Add(Me.lblOutputFullScale)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmboNormalOverride)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtAnalogOutputManualPercent)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSend)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOverrideAnalogOutput"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "GARVIDEX3000 Analog Output Source"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmboNormalOverride As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtAnalogOutputManualPercent As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSend As System.Windows.Forms.Button
    Friend WithEvents tmrPollForUpdateData As System.Windows.Forms.Timer
    Friend WithEvents lblOutputFullScale As System.Windows.Forms.Label
End Class
