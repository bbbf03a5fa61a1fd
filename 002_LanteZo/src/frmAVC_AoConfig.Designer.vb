Partial Class frmAVC_AoConfig
    Inherits frmAVC_ConfigOutputs

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.RefreshScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlAnalogOutputSelect = New System.Windows.Forms.Panel()
        Me.lblAnalogOutputSelect = New System.Windows.Forms.Label()
        Me.cmboAnalogOutputSelect = New System.Windows.Forms.ComboBox()
        Me.PanelAoConfigConfigParms1 = New System.Windows.Forms.Panel()
        Me.PanelAoConfigConfigParms2 = New System.Windows.Forms.Panel()
        Me.SuspendLayout()
        For Each c As System.Windows.Forms.Control In Me.Controls
            c.Top += 60
        Next
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RefreshScreenToolStripMenuItem, Me.CloseToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.RefreshScreenToolStripMenuItem.Name = "RefreshScreenToolStripMenuItem"
        Me.RefreshScreenToolStripMenuItem.Text = "Refresh Screen"
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'pnlAnalogOutputSelect
        '
        Me.pnlAnalogOutputSelect.Controls.Add(Me.lblAnalogOutputSelect)
        Me.pnlAnalogOutputSelect.Controls.Add(Me.cmboAnalogOutputSelect)
        Me.pnlAnalogOutputSelect.Location = New System.Drawing.Point(28, 30)
        Me.pnlAnalogOutputSelect.Name = "pnlAnalogOutputSelect"
        Me.pnlAnalogOutputSelect.Size = New System.Drawing.Size(324, 30)
        Me.lblAnalogOutputSelect.Location = New System.Drawing.Point(0, 6)
        Me.lblAnalogOutputSelect.Name = "lblAnalogOutputSelect"
        Me.lblAnalogOutputSelect.Size = New System.Drawing.Size(120, 20)
        Me.lblAnalogOutputSelect.Text = "Analog Output:"
        Me.lblAnalogOutputSelect.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmboAnalogOutputSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmboAnalogOutputSelect.Items.AddRange(New Object() {"Analog Output 1", "Analog Output 2"})
        Me.cmboAnalogOutputSelect.Location = New System.Drawing.Point(126, 4)
        Me.cmboAnalogOutputSelect.Name = "cmboAnalogOutputSelect"
        Me.cmboAnalogOutputSelect.Size = New System.Drawing.Size(160, 21)
        '
        'PanelAoConfigConfigParms1
        '
        Me.PanelAoConfigConfigParms1.Location = New System.Drawing.Point(0, 68)
        Me.PanelAoConfigConfigParms1.Name = "PanelAoConfigConfigParms1"
        Me.PanelAoConfigConfigParms1.Size = New System.Drawing.Size(380, 240)
        Me.PanelAoConfigConfigParms1.Controls.Add(Me.gbAnalogOut1)
        Me.PanelAoConfigConfigParms1.Controls.Add(Me.gbAnalogOut2)
        Me.gbAnalogOut1.Top = 0
        Me.gbAnalogOut2.Top = 0
        '
        'PanelAoConfigConfigParms2
        '
        Me.PanelAoConfigConfigParms2.Location = New System.Drawing.Point(0, 312)
        Me.PanelAoConfigConfigParms2.Name = "PanelAoConfigConfigParms2"
        Me.PanelAoConfigConfigParms2.Size = New System.Drawing.Size(380, 90)
        Me.PanelAoConfigConfigParms2.Controls.Add(Me.pnlAnalogOutCFM)
        Me.PanelAoConfigConfigParms2.Controls.Add(Me.pnlAnalogOutFaceVelocity)
        Me.PanelAoConfigConfigParms2.Controls.Add(Me.pnlAnalogOutFaceOpenAreaFilter)
        Me.pnlAnalogOutCFM.Top = 0
        Me.pnlAnalogOutFaceVelocity.Top = 0
        Me.pnlAnalogOutFaceOpenAreaFilter.Top = 0
        '
        'frmAVC_AoConfig
        '
        Me.ClientSize = New System.Drawing.Size(380, 487)
        Me.Controls.Add(Me.PanelAoConfigConfigParms1)
        Me.Controls.Add(Me.PanelAoConfigConfigParms2)
        Me.Controls.Add(Me.pnlAnalogOutputSelect)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmAVC_AoConfig"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents RefreshScreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlAnalogOutputSelect As System.Windows.Forms.Panel
    Friend WithEvents lblAnalogOutputSelect As System.Windows.Forms.Label
    Friend WithEvents cmboAnalogOutputSelect As System.Windows.Forms.ComboBox
    Friend WithEvents PanelAoConfigConfigParms1 As System.Windows.Forms.Panel
    Friend WithEvents PanelAoConfigConfigParms2 As System.Windows.Forms.Panel
End Class
