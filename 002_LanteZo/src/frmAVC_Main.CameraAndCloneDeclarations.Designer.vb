Partial Class frmAVC_Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblAO1ActiveOutput As System.Windows.Forms.Label
    Friend WithEvents lblAO2ActiveOutput As System.Windows.Forms.Label
    Friend WithEvents TestPrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FromCloneFileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FromExistingConfigFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToCloneFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pbCam1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbCam2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbCam1ContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Hide1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hide2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Locksize As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pbCam2ContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Cam2Hide1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Cam2Hide2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Cam2LockSize As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ViewCamerasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectCamerasToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetCameraSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
