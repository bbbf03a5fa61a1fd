<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAVC_DiConfig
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
        Me.cmdUpdateScreen = New System.Windows.Forms.Button()
        Me.cmdUpdateController = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtdi0CfgActiveInactiveDelay = New System.Windows.Forms.TextBox()
        Me.txtdi1CfgActiveInactiveDelay = New System.Windows.Forms.TextBox()
        Me.txtdi0CfgLcdMessage = New System.Windows.Forms.TextBox()
        Me.txtdi1CfgLcdMessage = New System.Windows.Forms.TextBox()
        Me.txtdi1CfgInactiveActiveDelay = New System.Windows.Forms.TextBox()
        Me.txtdi0CfgInactiveActiveDelay = New System.Windows.Forms.TextBox()
        Me.cmbodi0CfgEnable = New System.Windows.Forms.ComboBox()
        Me.cmbodi1CfgEnable = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'cmdUpdateScreen
        '
        Me.cmdUpdateScreen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateScreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateScreen.Location = New System.Drawing.Point(346, 167)
        Me.cmdUpdateScreen.Name = "cmdUpdateScreen"
        Me.cmdUpdateScreen.Size = New System.Drawing.Size(151, 28)
        Me.cmdUpdateScreen.TabIndex = 40
        Me.cmdUpdateScreen.Text = "Cancel Change"
        Me.cmdUpdateScreen.UseVisualStyleBackColor = True
        Me.cmdUpdateScreen.Visible = False
        '
        'cmdUpdateController
        '
        Me.cmdUpdateController.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateController.BackColor = System.Drawing.Color.Gold
        Me.cmdUpdateController.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateController.Location = New System.Drawing.Point(346, 203)
        Me.cmdUpdateController.Name = "cmdUpdateController"
        Me.cmdUpdateController.Size = New System.Drawing.Size(152, 28)
        Me.cmdUpdateController.TabIndex = 39
        Me.cmdUpdateController.Text = "Update Controller"
        Me.cmdUpdateController.UseVisualStyleBackColor = False
        Me.cmdUpdateController.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(284, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 17)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "DI-1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(400, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 17)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "DI-2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(44, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(199, 17)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "OPEN to CLOSED Delay (sec)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(44, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(199, 17)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "CLOSED to OPEN Delay (sec)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 124)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(234, 17)
        Me.Label6.TabIndex = 46
        Me.Label6.Text = "LCD Display Message When Closed"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtdi0CfgActiveInactiveDelay
        '
        Me.txtdi0CfgActiveInactiveDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdi0CfgActiveInactiveDelay.Location = New System.Drawing.Point(248, 64)
        Me.txtdi0CfgActiveInactiveDelay.Name = "txtdi0CfgActiveInactiveDelay"
        Me.txtdi0CfgActiveInactiveDelay.Size = New System.Drawing.Size(116, 23)
        Me.txtdi0CfgActiveInactiveDelay.TabIndex = 47
        '
        'txtdi1CfgActiveInactiveDelay
        '
        Me.txtdi1CfgActiveInactiveDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdi1CfgActiveInactiveDelay.Location = New System.Drawing.Point(368, 64)
        Me.txtdi1CfgActiveInactiveDelay.Name = "txtdi1CfgActiveInactiveDelay"
        Me.txtdi1CfgActiveInactiveDelay.Size = New System.Drawing.Size(116, 23)
        Me.txtdi1CfgActiveInactiveDelay.TabIndex = 48
        '
        'txtdi0CfgLcdMessage
        '
        Me.txtdi0CfgLcdMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdi0CfgLcdMessage.Location = New System.Drawing.Point(248, 120)
        Me.txtdi0CfgLcdMessage.Name = "txtdi0CfgLcdMessage"
        Me.txtdi0CfgLcdMessage.Size = New System.Drawing.Size(116, 23)
        Me.txtdi0CfgLcdMessage.TabIndex = 50
        Me.txtdi0CfgLcdMessage.Text = "WWWWWWWW"
        '
        'txtdi1CfgLcdMessage
        '
        Me.txtdi1CfgLcdMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdi1CfgLcdMessage.Location = New System.Drawing.Point(368, 120)
        Me.txtdi1CfgLcdMessage.Name = "txtdi1CfgLcdMessage"
        Me.txtdi1CfgLcdMessage.Size = New System.Drawing.Size(116, 23)
        Me.txtdi1CfgLcdMessage.TabIndex = 54
        Me.txtdi1CfgLcdMessage.Text = "WWWWWWWW"
        '
        'txtdi1CfgInactiveActiveDelay
        '
        Me.txtdi1CfgInactiveActiveDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdi1CfgInactiveActiveDelay.Location = New System.Drawing.Point(368, 92)
        Me.txtdi1CfgInactiveActiveDelay.Name = "txtdi1CfgInactiveActiveDelay"
        Me.txtdi1CfgInactiveActiveDelay.Size = New System.Drawing.Size(116, 23)
        Me.txtdi1CfgInactiveActiveDelay.TabIndex = 52
        '
        'txtdi0CfgInactiveActiveDelay
        '
        Me.txtdi0CfgInactiveActiveDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdi0CfgInactiveActiveDelay.Location = New System.Drawing.Point(248, 92)
        Me.txtdi0CfgInactiveActiveDelay.Name = "txtdi0CfgInactiveActiveDelay"
        Me.txtdi0CfgInactiveActiveDelay.Size = New System.Drawing.Size(116, 23)
        Me.txtdi0CfgInactiveActiveDelay.TabIndex = 51
        '
        'cmbodi0CfgEnable
        '
        Me.cmbodi0CfgEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbodi0CfgEnable.FormattingEnabled = True
        Me.cmbodi0CfgEnable.Items.AddRange(New Object() {"Disable", "Enable"})
        Me.cmbodi0CfgEnable.Location = New System.Drawing.Point(248, 36)
        Me.cmbodi0CfgEnable.Name = "cmbodi0CfgEnable"
        Me.cmbodi0CfgEnable.Size = New System.Drawing.Size(116, 24)
        Me.cmbodi0CfgEnable.TabIndex = 55
        Me.cmbodi0CfgEnable.Text = "Disable"
        '
        'cmbodi1CfgEnable
        '
        Me.cmbodi1CfgEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbodi1CfgEnable.FormattingEnabled = True
        Me.cmbodi1CfgEnable.Items.AddRange(New Object() {"Disable", "Enable"})
        Me.cmbodi1CfgEnable.Location = New System.Drawing.Point(368, 36)
        Me.cmbodi1CfgEnable.Name = "cmbodi1CfgEnable"
        Me.cmbodi1CfgEnable.Size = New System.Drawing.Size(116, 24)
        Me.cmbodi1CfgEnable.TabIndex = 56
        Me.cmbodi1CfgEnable.Text = "Disable"
        '
        'frmAVC_DiConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(512, 243)
        Me.Controls.Add(Me.cmbodi1CfgEnable)
        Me.Controls.Add(Me.cmbodi0CfgEnable)
        Me.Controls.Add(Me.txtdi1CfgLcdMessage)
        Me.Controls.Add(Me.txtdi1CfgInactiveActiveDelay)
        Me.Controls.Add(Me.txtdi0CfgInactiveActiveDelay)
        Me.Controls.Add(Me.txtdi0CfgLcdMessage)
        Me.Controls.Add(Me.txtdi1CfgActiveInactiveDelay)
        Me.Controls.Add(Me.txtdi0CfgActiveInactiveDelay)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdUpdateScreen)
        Me.Controls.Add(Me.cmdUpdateController)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmAVC_DiConfig"
        Me.Text = "Configure Digital Inputs"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdUpdateScreen As System.Windows.Forms.Button
    Friend WithEvents cmdUpdateController As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtdi0CfgActiveInactiveDelay As System.Windows.Forms.TextBox
    Friend WithEvents txtdi1CfgActiveInactiveDelay As System.Windows.Forms.TextBox
    Friend WithEvents txtdi0CfgLcdMessage As System.Windows.Forms.TextBox
    Friend WithEvents txtdi1CfgLcdMessage As System.Windows.Forms.TextBox
    Friend WithEvents txtdi1CfgInactiveActiveDelay As System.Windows.Forms.TextBox
    Friend WithEvents txtdi0CfgInactiveActiveDelay As System.Windows.Forms.TextBox
    Friend WithEvents cmbodi0CfgEnable As System.Windows.Forms.ComboBox
    Friend WithEvents cmbodi1CfgEnable As System.Windows.Forms.ComboBox
End Class
