<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAVC_DecBin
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cb7 = New System.Windows.Forms.CheckBox()
        Me.cb0 = New System.Windows.Forms.CheckBox()
        Me.cb1 = New System.Windows.Forms.CheckBox()
        Me.cb2 = New System.Windows.Forms.CheckBox()
        Me.cb3 = New System.Windows.Forms.CheckBox()
        Me.cb4 = New System.Windows.Forms.CheckBox()
        Me.cb5 = New System.Windows.Forms.CheckBox()
        Me.cb6 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtHex = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtDec = New System.Windows.Forms.TextBox()
        Me.cmdClear = New System.Windows.Forms.Button()
        Me.chkZeroBase = New System.Windows.Forms.CheckBox()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cb7)
        Me.GroupBox1.Controls.Add(Me.cb0)
        Me.GroupBox1.Controls.Add(Me.cb1)
        Me.GroupBox1.Controls.Add(Me.cb2)
        Me.GroupBox1.Controls.Add(Me.cb3)
        Me.GroupBox1.Controls.Add(Me.cb4)
        Me.GroupBox1.Controls.Add(Me.cb5)
        Me.GroupBox1.Controls.Add(Me.cb6)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(36, 88)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(240, 68)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "MAC Address Switch Settings"
        '
        'cb7
        '
        Me.cb7.AutoSize = True
        Me.cb7.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cb7.Location = New System.Drawing.Point(36, 24)
        Me.cb7.Name = "cb7"
        Me.cb7.Size = New System.Drawing.Size(22, 38)
        Me.cb7.TabIndex = 8
        Me.cb7.Text = "8"
        Me.cb7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cb7.UseVisualStyleBackColor = True
        '
        'cb0
        '
        Me.cb0.AutoSize = True
        Me.cb0.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cb0.Location = New System.Drawing.Point(176, 24)
        Me.cb0.Name = "cb0"
        Me.cb0.Size = New System.Drawing.Size(22, 38)
        Me.cb0.TabIndex = 1
        Me.cb0.Text = "1"
        Me.cb0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cb0.UseVisualStyleBackColor = True
        '
        'cb1
        '
        Me.cb1.AutoSize = True
        Me.cb1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cb1.Location = New System.Drawing.Point(156, 24)
        Me.cb1.Name = "cb1"
        Me.cb1.Size = New System.Drawing.Size(22, 38)
        Me.cb1.TabIndex = 2
        Me.cb1.Text = "2"
        Me.cb1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cb1.UseVisualStyleBackColor = True
        '
        'cb2
        '
        Me.cb2.AutoSize = True
        Me.cb2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cb2.Location = New System.Drawing.Point(136, 24)
        Me.cb2.Name = "cb2"
        Me.cb2.Size = New System.Drawing.Size(22, 38)
        Me.cb2.TabIndex = 3
        Me.cb2.Text = "3"
        Me.cb2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cb2.UseVisualStyleBackColor = True
        '
        'cb3
        '
        Me.cb3.AutoSize = True
        Me.cb3.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cb3.Location = New System.Drawing.Point(116, 24)
        Me.cb3.Name = "cb3"
        Me.cb3.Size = New System.Drawing.Size(22, 38)
        Me.cb3.TabIndex = 4
        Me.cb3.Text = "4"
        Me.cb3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cb3.UseVisualStyleBackColor = True
        '
        'cb4
        '
        Me.cb4.AutoSize = True
        Me.cb4.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cb4.Location = New System.Drawing.Point(96, 24)
        Me.cb4.Name = "cb4"
        Me.cb4.Size = New System.Drawing.Size(22, 38)
        Me.cb4.TabIndex = 5
        Me.cb4.Text = "5"
        Me.cb4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cb4.UseVisualStyleBackColor = True
        '
        'cb5
        '
        Me.cb5.AutoSize = True
        Me.cb5.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cb5.Location = New System.Drawing.Point(76, 24)
        Me.cb5.Name = "cb5"
        Me.cb5.Size = New System.Drawing.Size(22, 38)
        Me.cb5.TabIndex = 6
        Me.cb5.Text = "6"
        Me.cb5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cb5.UseVisualStyleBackColor = True
        '
        'cb6
        '
        Me.cb6.AutoSize = True
        Me.cb6.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cb6.Location = New System.Drawing.Point(56, 24)
        Me.cb6.Name = "cb6"
        Me.cb6.Size = New System.Drawing.Size(22, 38)
        Me.cb6.TabIndex = 7
        Me.cb6.Text = "7"
        Me.cb6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cb6.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(48, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 20)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Hex Value ="
        '
        'txtHex
        '
        Me.txtHex.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtHex.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHex.Location = New System.Drawing.Point(156, 44)
        Me.txtHex.Name = "txtHex"
        Me.txtHex.Size = New System.Drawing.Size(76, 26)
        Me.txtHex.TabIndex = 17
        Me.txtHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(139, 20)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Decimal Value ="
        '
        'txtDec
        '
        Me.txtDec.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDec.Location = New System.Drawing.Point(156, 12)
        Me.txtDec.Name = "txtDec"
        Me.txtDec.Size = New System.Drawing.Size(76, 26)
        Me.txtDec.TabIndex = 15
        Me.txtDec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdClear
        '
        Me.cmdClear.Location = New System.Drawing.Point(284, 96)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(52, 36)
        Me.cmdClear.TabIndex = 20
        Me.cmdClear.Text = "Clear" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "All"
        Me.cmdClear.UseVisualStyleBackColor = True
        '
        'chkZeroBase
        '
        Me.chkZeroBase.AutoSize = True
        Me.chkZeroBase.Location = New System.Drawing.Point(284, 140)
        Me.chkZeroBase.Name = "chkZeroBase"
        Me.chkZeroBase.Size = New System.Drawing.Size(58, 17)
        Me.chkZeroBase.TabIndex = 21
        Me.chkZeroBase.Text = "0-base"
        Me.chkZeroBase.UseVisualStyleBackColor = True
        '
        'frmDecBin1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(356, 166)
        Me.Controls.Add(Me.chkZeroBase)
        Me.Controls.Add(Me.cmdClear)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtHex)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtDec)
        Me.MaximizeBox = False
        Me.Name = "frmDecBin1"
        Me.Text = "Dec - Bin"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cb7 As System.Windows.Forms.CheckBox
    Friend WithEvents cb0 As System.Windows.Forms.CheckBox
    Friend WithEvents cb1 As System.Windows.Forms.CheckBox
    Friend WithEvents cb2 As System.Windows.Forms.CheckBox
    Friend WithEvents cb3 As System.Windows.Forms.CheckBox
    Friend WithEvents cb4 As System.Windows.Forms.CheckBox
    Friend WithEvents cb5 As System.Windows.Forms.CheckBox
    Friend WithEvents cb6 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtHex As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDec As System.Windows.Forms.TextBox
    Friend WithEvents cmdClear As System.Windows.Forms.Button
    Friend WithEvents chkZeroBase As System.Windows.Forms.CheckBox
End Class
