<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBacNetConfiguration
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtBACnetMACAddress = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmboBacBaud = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtbacDevId = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmboBacNetUnits = New System.Windows.Forms.ComboBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.cmdUpdateController = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(17, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(327, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "BACnet Communications MAC Address:"
        '
        'txtBACnetMACAddress
        '
        Me.txtBACnetMACAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBACnetMACAddress.Location = New System.Drawing.Point(346, 21)
        Me.txtBACnetMACAddress.Name = "txtBACnetMACAddress"
        Me.txtBACnetMACAddress.Size = New System.Drawing.Size(84, 26)
        Me.txtBACnetMACAddress.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(40, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(304, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "BACnet Communications Baud Rate:"
        '
        'cmboBacBaud
        '
        Me.cmboBacBaud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmboBacBaud.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboBacBaud.FormattingEnabled = True
        Me.cmboBacBaud.Items.AddRange(New Object() {"9600", "19200", "38400", "76800", "115200", "Disable"})
        Me.cmboBacBaud.Location = New System.Drawing.Point(346, 56)
        Me.cmboBacBaud.Name = "cmboBacBaud"
        Me.cmboBacBaud.Size = New System.Drawing.Size(100, 28)
        Me.cmboBacBaud.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(334, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "BACnet Device Object Instance Number:"
        '
        'txtbacDevId
        '
        Me.txtbacDevId.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbacDevId.Location = New System.Drawing.Point(346, 93)
        Me.txtbacDevId.Name = "txtbacDevId"
        Me.txtbacDevId.Size = New System.Drawing.Size(84, 26)
        Me.txtbacDevId.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(156, 132)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(188, 20)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "BACnet Volume Units:"
        '
        'cmboBacNetUnits
        '
        Me.cmboBacNetUnits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmboBacNetUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboBacNetUnits.FormattingEnabled = True
        Me.cmboBacNetUnits.Items.AddRange(New Object() {"CFM", "CMS", "CMM", "CMH", "LPS", "LPM"})
        Me.cmboBacNetUnits.Location = New System.Drawing.Point(346, 128)
        Me.cmboBacNetUnits.Name = "cmboBacNetUnits"
        Me.cmboBacNetUnits.Size = New System.Drawing.Size(100, 28)
        Me.cmboBacNetUnits.TabIndex = 7
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(100, 176)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(170, 27)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "Cancel Change"
        Me.btnCancel.UseVisualStyleBackColor = True
        Me.btnCancel.Visible = False
        '
        'cmdUpdateController
        '
        Me.cmdUpdateController.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateController.BackColor = System.Drawing.Color.Gold
        Me.cmdUpdateController.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateController.Location = New System.Drawing.Point(276, 176)
        Me.cmdUpdateController.Name = "cmdUpdateController"
        Me.cmdUpdateController.Size = New System.Drawing.Size(170, 27)
        Me.cmdUpdateController.TabIndex = 9
        Me.cmdUpdateController.Text = "Update Device"
        Me.cmdUpdateController.UseVisualStyleBackColor = False
        Me.cmdUpdateController.Visible = False
        '
        'frmBacNetConfiguration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(458, 215)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtBACnetMACAddress)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmboBacBaud)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtbacDevId)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cmboBacNetUnits)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.cmdUpdateController)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBacNetConfiguration"
        Me.Text = "BACnet Configuration"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtBACnetMACAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmboBacBaud As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtbacDevId As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmboBacNetUnits As System.Windows.Forms.ComboBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents cmdUpdateController As System.Windows.Forms.Button
End Class
