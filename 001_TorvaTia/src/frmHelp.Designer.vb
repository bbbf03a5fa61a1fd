<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHelp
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
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.llGARVIDEXFactoryConfig = New System.Windows.Forms.LinkLabel()
        Me.llAVCFactoryConfig = New System.Windows.Forms.LinkLabel()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(960, 341)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(259, 187)
        Me.TextBox1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(210, 194)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(273, 182)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Label1"
        '
        'llGARVIDEXFactoryConfig
        '
        Me.llGARVIDEXFactoryConfig.AutoSize = True
        Me.llGARVIDEXFactoryConfig.Location = New System.Drawing.Point(12, 199)
        Me.llGARVIDEXFactoryConfig.Name = "llGARVIDEXFactoryConfig"
        Me.llGARVIDEXFactoryConfig.Size = New System.Drawing.Size(123, 13)
        Me.llGARVIDEXFactoryConfig.TabIndex = 3
        Me.llGARVIDEXFactoryConfig.TabStop = True
        Me.llGARVIDEXFactoryConfig.Text = "GARVIDEX6000 Factory Config"
        Me.llGARVIDEXFactoryConfig.Visible = False
        '
        'llAVCFactoryConfig
        '
        Me.llAVCFactoryConfig.AutoSize = True
        Me.llAVCFactoryConfig.Location = New System.Drawing.Point(12, 219)
        Me.llAVCFactoryConfig.Name = "llAVCFactoryConfig"
        Me.llAVCFactoryConfig.Size = New System.Drawing.Size(123, 13)
        Me.llAVCFactoryConfig.TabIndex = 4
        Me.llAVCFactoryConfig.TabStop = True
        Me.llAVCFactoryConfig.Text = "AVC6000 Factory Config"
        Me.llAVCFactoryConfig.Visible = False
        '
        'frmHelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(304, 241)
        Me.Controls.Add(Me.llAVCFactoryConfig)
        Me.Controls.Add(Me.llGARVIDEXFactoryConfig)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHelp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Help"
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents llGARVIDEXFactoryConfig As System.Windows.Forms.LinkLabel
    Friend WithEvents llAVCFactoryConfig As System.Windows.Forms.LinkLabel
End Class
