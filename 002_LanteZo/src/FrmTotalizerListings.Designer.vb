<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTotalizerListings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTotalizerListings))
        Me.rtbTotalizerListing = New System.Windows.Forms.RichTextBox()
        Me.btnAimTotalizerListRefresh = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'rtbTotalizerListing
        '
        Me.rtbTotalizerListing.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtbTotalizerListing.Location = New System.Drawing.Point(12, 12)
        Me.rtbTotalizerListing.Name = "rtbTotalizerListing"
        Me.rtbTotalizerListing.ReadOnly = True
        Me.rtbTotalizerListing.Size = New System.Drawing.Size(837, 304)
        Me.rtbTotalizerListing.TabIndex = 0
        Me.rtbTotalizerListing.Text = ""
        Me.rtbTotalizerListing.WordWrap = False
        '
        'btnAimTotalizerListRefresh
        '
        Me.btnAimTotalizerListRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAimTotalizerListRefresh.Location = New System.Drawing.Point(721, 330)
        Me.btnAimTotalizerListRefresh.Name = "btnAimTotalizerListRefresh"
        Me.btnAimTotalizerListRefresh.Size = New System.Drawing.Size(116, 23)
        Me.btnAimTotalizerListRefresh.TabIndex = 1
        Me.btnAimTotalizerListRefresh.Text = "Refresh Listing"
        Me.btnAimTotalizerListRefresh.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(88, 334)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Label1"
        '
        'FrmTotalizerListings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.OldLace
        Me.ClientSize = New System.Drawing.Size(861, 362)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnAimTotalizerListRefresh)
        Me.Controls.Add(Me.rtbTotalizerListing)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmTotalizerListings"
        Me.Text = "Totalizer Listing"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rtbTotalizerListing As System.Windows.Forms.RichTextBox
    Friend WithEvents btnAimTotalizerListRefresh As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
