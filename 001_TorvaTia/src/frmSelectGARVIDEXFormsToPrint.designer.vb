<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectGARVIDEXFormsToPrint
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
        Me.gbPages = New System.Windows.Forms.GroupBox()
        Me.cbConfigSummary = New System.Windows.Forms.CheckBox()
        Me.cbIdentification = New System.Windows.Forms.CheckBox()
        Me.cbControl = New System.Windows.Forms.CheckBox()
        Me.cbAoScale1 = New System.Windows.Forms.CheckBox()
        Me.cbBacNet = New System.Windows.Forms.CheckBox()
        Me.cbFlow = New System.Windows.Forms.CheckBox()
        Me.cbCfmCh2 = New System.Windows.Forms.CheckBox()
        Me.cbCfmCh1 = New System.Windows.Forms.CheckBox()
        Me.cbAoCfg1 = New System.Windows.Forms.CheckBox()
        Me.cbLFEC = New System.Windows.Forms.CheckBox()
        Me.btnClearAll = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.gbPages.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbPages
        '
        Me.gbPages.Controls.Add(Me.cbConfigSummary)
        Me.gbPages.Controls.Add(Me.cbIdentification)
        Me.gbPages.Controls.Add(Me.cbControl)
        Me.gbPages.Controls.Add(Me.cbAoScale1)
        Me.gbPages.Controls.Add(Me.cbBacNet)
        Me.gbPages.Controls.Add(Me.cbFlow)
        Me.gbPages.Controls.Add(Me.cbCfmCh2)
        Me.gbPages.Controls.Add(Me.cbCfmCh1)
        Me.gbPages.Controls.Add(Me.cbAoCfg1)
        Me.gbPages.Controls.Add(Me.cbLFEC)
        Me.gbPages.Location = New System.Drawing.Point(12, 12)
        Me.gbPages.Name = "gbPages"
        Me.gbPages.Size = New System.Drawing.Size(345, 113)
        Me.gbPages.TabIndex = 40
        Me.gbPages.TabStop = False
        Me.gbPages.Text = "Select Pages to Print"
        '
        'cbConfigSummary
        '
        Me.cbConfigSummary.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbConfigSummary.AutoSize = True
        Me.cbConfigSummary.Location = New System.Drawing.Point(203, 42)
        Me.cbConfigSummary.Name = "cbConfigSummary"
        Me.cbConfigSummary.Size = New System.Drawing.Size(134, 17)
        Me.cbConfigSummary.TabIndex = 31
        Me.cbConfigSummary.Tag = "29"
        Me.cbConfigSummary.Text = "Configuration Summary"
        Me.cbConfigSummary.UseVisualStyleBackColor = True
        '
        'cbIdentification
        '
        Me.cbIdentification.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbIdentification.AutoSize = True
        Me.cbIdentification.Location = New System.Drawing.Point(6, 19)
        Me.cbIdentification.Name = "cbIdentification"
        Me.cbIdentification.Size = New System.Drawing.Size(86, 17)
        Me.cbIdentification.TabIndex = 0
        Me.cbIdentification.Tag = "1"
        Me.cbIdentification.Text = "Identification"
        Me.cbIdentification.UseVisualStyleBackColor = True
        '
        'cbControl
        '
        Me.cbControl.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbControl.AutoSize = True
        Me.cbControl.Location = New System.Drawing.Point(97, 88)
        Me.cbControl.Name = "cbControl"
        Me.cbControl.Size = New System.Drawing.Size(100, 17)
        Me.cbControl.TabIndex = 30
        Me.cbControl.Tag = "31"
        Me.cbControl.Text = "Control Settings"
        Me.cbControl.UseVisualStyleBackColor = True
        '
        'cbAoScale1
        '
        Me.cbAoScale1.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbAoScale1.AutoSize = True
        Me.cbAoScale1.Location = New System.Drawing.Point(6, 42)
        Me.cbAoScale1.Name = "cbAoScale1"
        Me.cbAoScale1.Size = New System.Drawing.Size(77, 17)
        Me.cbAoScale1.TabIndex = 5
        Me.cbAoScale1.Tag = "6"
        Me.cbAoScale1.Text = "aoScale=1"
        Me.cbAoScale1.UseVisualStyleBackColor = True
        '
        'cbBacNet
        '
        Me.cbBacNet.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbBacNet.AutoSize = True
        Me.cbBacNet.Location = New System.Drawing.Point(203, 19)
        Me.cbBacNet.Name = "cbBacNet"
        Me.cbBacNet.Size = New System.Drawing.Size(62, 17)
        Me.cbBacNet.TabIndex = 28
        Me.cbBacNet.Tag = "29"
        Me.cbBacNet.Text = "BACnet"
        Me.cbBacNet.UseVisualStyleBackColor = True
        '
        'cbFlow
        '
        Me.cbFlow.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbFlow.AutoSize = True
        Me.cbFlow.Location = New System.Drawing.Point(98, 65)
        Me.cbFlow.Name = "cbFlow"
        Me.cbFlow.Size = New System.Drawing.Size(48, 17)
        Me.cbFlow.TabIndex = 27
        Me.cbFlow.Tag = "28"
        Me.cbFlow.Text = "Flow"
        Me.cbFlow.UseVisualStyleBackColor = True
        '
        'cbCfmCh2
        '
        Me.cbCfmCh2.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbCfmCh2.AutoSize = True
        Me.cbCfmCh2.Location = New System.Drawing.Point(98, 42)
        Me.cbCfmCh2.Name = "cbCfmCh2"
        Me.cbCfmCh2.Size = New System.Drawing.Size(99, 17)
        Me.cbCfmCh2.TabIndex = 26
        Me.cbCfmCh2.Tag = "27"
        Me.cbCfmCh2.Text = "CFM Channel 2"
        Me.cbCfmCh2.UseVisualStyleBackColor = True
        '
        'cbCfmCh1
        '
        Me.cbCfmCh1.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbCfmCh1.AutoSize = True
        Me.cbCfmCh1.Location = New System.Drawing.Point(98, 19)
        Me.cbCfmCh1.Name = "cbCfmCh1"
        Me.cbCfmCh1.Size = New System.Drawing.Size(99, 17)
        Me.cbCfmCh1.TabIndex = 25
        Me.cbCfmCh1.Tag = "26"
        Me.cbCfmCh1.Text = "CFM Channel 1"
        Me.cbCfmCh1.UseVisualStyleBackColor = True
        '
        'cbAoCfg1
        '
        Me.cbAoCfg1.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbAoCfg1.AutoSize = True
        Me.cbAoCfg1.Location = New System.Drawing.Point(6, 65)
        Me.cbAoCfg1.Name = "cbAoCfg1"
        Me.cbAoCfg1.Size = New System.Drawing.Size(66, 17)
        Me.cbAoCfg1.TabIndex = 9
        Me.cbAoCfg1.Tag = "10"
        Me.cbAoCfg1.Text = "aoCfg=1"
        Me.cbAoCfg1.UseVisualStyleBackColor = True
        '
        'cbLFEC
        '
        Me.cbLFEC.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.cbLFEC.AutoSize = True
        Me.cbLFEC.Location = New System.Drawing.Point(6, 88)
        Me.cbLFEC.Name = "cbLFEC"
        Me.cbLFEC.Size = New System.Drawing.Size(52, 17)
        Me.cbLFEC.TabIndex = 23
        Me.cbLFEC.Tag = "24"
        Me.cbLFEC.Text = "LFEC"
        Me.cbLFEC.UseVisualStyleBackColor = True
        '
        'btnClearAll
        '
        Me.btnClearAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClearAll.Enabled = False
        Me.btnClearAll.Location = New System.Drawing.Point(118, 133)
        Me.btnClearAll.Name = "btnClearAll"
        Me.btnClearAll.Size = New System.Drawing.Size(75, 23)
        Me.btnClearAll.TabIndex = 37
        Me.btnClearAll.Text = "Clear All"
        Me.btnClearAll.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(282, 133)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 39
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Enabled = False
        Me.btnPrint.Location = New System.Drawing.Point(201, 133)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 38
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'frmSelectGARVIDEXFormsToPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(369, 168)
        Me.Controls.Add(Me.gbPages)
        Me.Controls.Add(Me.btnClearAll)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnPrint)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelectGARVIDEXFormsToPrint"
        Me.ShowIcon = False
        Me.Text = "Page Selection"
        Me.gbPages.ResumeLayout(False)
        Me.gbPages.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbPages As System.Windows.Forms.GroupBox
    Friend WithEvents cbIdentification As System.Windows.Forms.CheckBox
    Friend WithEvents cbControl As System.Windows.Forms.CheckBox
    Friend WithEvents cbAoScale1 As System.Windows.Forms.CheckBox
    Friend WithEvents cbBacNet As System.Windows.Forms.CheckBox
    Friend WithEvents cbFlow As System.Windows.Forms.CheckBox
    Friend WithEvents cbCfmCh2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbCfmCh1 As System.Windows.Forms.CheckBox
    Friend WithEvents cbAoCfg1 As System.Windows.Forms.CheckBox
    Friend WithEvents cbLFEC As System.Windows.Forms.CheckBox
    Friend WithEvents btnClearAll As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents cbConfigSummary As System.Windows.Forms.CheckBox
End Class
