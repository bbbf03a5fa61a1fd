<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbout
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
        Me.lblProductName = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblOwner = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtDisplaySoftwareKey = New System.Windows.Forms.TextBox()
        Me.cmdProductKeyInfo = New System.Windows.Forms.Button()
        Me.cmdRevisions = New System.Windows.Forms.Button()
        Me.cmdUserLevels = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblProductName
        '
        Me.lblProductName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProductName.Location = New System.Drawing.Point(12, 12)
        Me.lblProductName.Name = "lblProductName"
        Me.lblProductName.Size = New System.Drawing.Size(376, 24)
        '
        'lblVersion
        '
        Me.lblVersion.Location = New System.Drawing.Point(12, 40)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(376, 20)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 20)
        Me.Label1.Text = "Registered To:"
        '
        'lblOwner
        '
        Me.lblOwner.Location = New System.Drawing.Point(108, 72)
        Me.lblOwner.Name = "lblOwner"
        Me.lblOwner.Size = New System.Drawing.Size(280, 20)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 20)
        Me.Label2.Text = "Product Key:"
        '
        'txtDisplaySoftwareKey
        '
        Me.txtDisplaySoftwareKey.Location = New System.Drawing.Point(108, 97)
        Me.txtDisplaySoftwareKey.Name = "txtDisplaySoftwareKey"
        Me.txtDisplaySoftwareKey.ReadOnly = True
        Me.txtDisplaySoftwareKey.Size = New System.Drawing.Size(280, 20)
        '
        'cmdProductKeyInfo
        '
        Me.cmdProductKeyInfo.Location = New System.Drawing.Point(12, 136)
        Me.cmdProductKeyInfo.Name = "cmdProductKeyInfo"
        Me.cmdProductKeyInfo.Size = New System.Drawing.Size(120, 28)
        Me.cmdProductKeyInfo.Text = "Product Key Info"
        '
        'cmdRevisions
        '
        Me.cmdRevisions.Location = New System.Drawing.Point(140, 136)
        Me.cmdRevisions.Name = "cmdRevisions"
        Me.cmdRevisions.Size = New System.Drawing.Size(120, 28)
        Me.cmdRevisions.Text = "Revisions"
        '
        'cmdUserLevels
        '
        Me.cmdUserLevels.Location = New System.Drawing.Point(268, 136)
        Me.cmdUserLevels.Name = "cmdUserLevels"
        Me.cmdUserLevels.Size = New System.Drawing.Size(120, 28)
        Me.cmdUserLevels.Text = "User Levels"
        '
        'cmdOK
        '
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdOK.Location = New System.Drawing.Point(308, 176)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(80, 28)
        Me.cmdOK.Text = "OK"
        '
        'frmAbout
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 216)
        Me.Controls.Add(Me.lblProductName)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblOwner)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtDisplaySoftwareKey)
        Me.Controls.Add(Me.cmdProductKeyInfo)
        Me.Controls.Add(Me.cmdRevisions)
        Me.Controls.Add(Me.cmdUserLevels)
        Me.Controls.Add(Me.cmdOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAbout"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblProductName As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblOwner As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDisplaySoftwareKey As System.Windows.Forms.TextBox
    Friend WithEvents cmdProductKeyInfo As System.Windows.Forms.Button
    Friend WithEvents cmdRevisions As System.Windows.Forms.Button
    Friend WithEvents cmdUserLevels As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
End Class
