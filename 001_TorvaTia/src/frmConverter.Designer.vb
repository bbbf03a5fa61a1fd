<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConverter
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConverter))
        Me.lboUserFile = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lboFactoryFile = New System.Windows.Forms.ListBox()
        Me.btnBrowseUser = New System.Windows.Forms.Button()
        Me.btnBrowseFactory = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.btnUpdateFile = New System.Windows.Forms.Button()
        Me.btnClearFactory = New System.Windows.Forms.Button()
        Me.btnClearUser = New System.Windows.Forms.Button()
        Me.tmrFileNotMatchFlasher = New System.Windows.Forms.Timer(Me.components)
        Me.lblFileNotMatch = New System.Windows.Forms.Label()
        Me.pbFileLoad = New System.Windows.Forms.ProgressBar()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewHelpInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserLevelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainMenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lboUserFile
        '
        Me.lboUserFile.AllowDrop = True
        Me.lboUserFile.FormattingEnabled = True
        Me.lboUserFile.Location = New System.Drawing.Point(172, 40)
        Me.lboUserFile.Name = "lboUserFile"
        Me.lboUserFile.Size = New System.Drawing.Size(233, 17)
        Me.lboUserFile.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(157, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Original Configuration File:"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 330)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(210, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Factory Provided Configuration File:"
        '
        'lboFactoryFile
        '
        Me.lboFactoryFile.AllowDrop = True
        Me.lboFactoryFile.FormattingEnabled = True
        Me.lboFactoryFile.Location = New System.Drawing.Point(228, 330)
        Me.lboFactoryFile.Name = "lboFactoryFile"
        Me.lboFactoryFile.Size = New System.Drawing.Size(233, 17)
        Me.lboFactoryFile.TabIndex = 7
        '
        'btnBrowseUser
        '
        Me.btnBrowseUser.Location = New System.Drawing.Point(172, 63)
        Me.btnBrowseUser.Name = "btnBrowseUser"
        Me.btnBrowseUser.Size = New System.Drawing.Size(75, 23)
        Me.btnBrowseUser.TabIndex = 9
        Me.btnBrowseUser.Text = "Browse"
        Me.btnBrowseUser.UseVisualStyleBackColor = True
        '
        'btnBrowseFactory
        '
        Me.btnBrowseFactory.Location = New System.Drawing.Point(228, 353)
        Me.btnBrowseFactory.Name = "btnBrowseFactory"
        Me.btnBrowseFactory.Size = New System.Drawing.Size(75, 23)
        Me.btnBrowseFactory.TabIndex = 10
        Me.btnBrowseFactory.Text = "Browse"
        Me.btnBrowseFactory.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'btnUpdateFile
        '
        Me.btnUpdateFile.Enabled = False
        Me.btnUpdateFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateFile.Location = New System.Drawing.Point(104, 103)
        Me.btnUpdateFile.Name = "btnUpdateFile"
        Me.btnUpdateFile.Size = New System.Drawing.Size(143, 43)
        Me.btnUpdateFile.TabIndex = 11
        Me.btnUpdateFile.Text = "Update Configuration File"
        Me.btnUpdateFile.UseVisualStyleBackColor = True
        '
        'btnClearFactory
        '
        Me.btnClearFactory.Location = New System.Drawing.Point(310, 353)
        Me.btnClearFactory.Name = "btnClearFactory"
        Me.btnClearFactory.Size = New System.Drawing.Size(75, 23)
        Me.btnClearFactory.TabIndex = 12
        Me.btnClearFactory.Text = "Clear"
        Me.btnClearFactory.UseVisualStyleBackColor = True
        '
        'btnClearUser
        '
        Me.btnClearUser.Location = New System.Drawing.Point(254, 63)
        Me.btnClearUser.Name = "btnClearUser"
        Me.btnClearUser.Size = New System.Drawing.Size(75, 23)
        Me.btnClearUser.TabIndex = 13
        Me.btnClearUser.Text = "Clear"
        Me.btnClearUser.UseVisualStyleBackColor = True
        '
        'tmrFileNotMatchFlasher
        '
        Me.tmrFileNotMatchFlasher.Interval = 500
        '
        'lblFileNotMatch
        '
        Me.lblFileNotMatch.AutoSize = True
        Me.lblFileNotMatch.ForeColor = System.Drawing.Color.Red
        Me.lblFileNotMatch.Location = New System.Drawing.Point(108, 407)
        Me.lblFileNotMatch.Name = "lblFileNotMatch"
        Me.lblFileNotMatch.Size = New System.Drawing.Size(265, 13)
        Me.lblFileNotMatch.TabIndex = 14
        Me.lblFileNotMatch.Text = "Files must both be for either the GARVIDEX or the AVC series!"
        Me.lblFileNotMatch.Visible = False
        '
        'pbFileLoad
        '
        Me.pbFileLoad.Location = New System.Drawing.Point(111, 379)
        Me.pbFileLoad.Name = "pbFileLoad"
        Me.pbFileLoad.Size = New System.Drawing.Size(262, 23)
        Me.pbFileLoad.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.pbFileLoad.TabIndex = 15
        Me.pbFileLoad.Visible = False
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem1, Me.ViewHelpInformationToolStripMenuItem})
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.AboutToolStripMenuItem1.Text = "About"
        '
        'ViewHelpInformationToolStripMenuItem
        '
        Me.ViewHelpInformationToolStripMenuItem.Name = "ViewHelpInformationToolStripMenuItem"
        Me.ViewHelpInformationToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.ViewHelpInformationToolStripMenuItem.Text = "View Help Information"
        '
        'UserLevelToolStripMenuItem
        '
        Me.UserLevelToolStripMenuItem.Name = "UserLevelToolStripMenuItem"
        Me.UserLevelToolStripMenuItem.Size = New System.Drawing.Size(72, 20)
        Me.UserLevelToolStripMenuItem.Text = "User Level"
        Me.UserLevelToolStripMenuItem.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem1, Me.UserLevelToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(418, 24)
        Me.MenuStrip1.TabIndex = 6
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MainMenuToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'MainMenuToolStripMenuItem
        '
        Me.MainMenuToolStripMenuItem.Name = "MainMenuToolStripMenuItem"
        Me.MainMenuToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.MainMenuToolStripMenuItem.Text = "Main Menu"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'frmConverter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(418, 179)
        Me.Controls.Add(Me.pbFileLoad)
        Me.Controls.Add(Me.lblFileNotMatch)
        Me.Controls.Add(Me.btnClearUser)
        Me.Controls.Add(Me.btnClearFactory)
        Me.Controls.Add(Me.btnUpdateFile)
        Me.Controls.Add(Me.btnBrowseFactory)
        Me.Controls.Add(Me.btnBrowseUser)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lboFactoryFile)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lboUserFile)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmConverter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CaldeRix Configuration File Update Utility"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lboUserFile As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lboFactoryFile As System.Windows.Forms.ListBox
    Friend WithEvents btnBrowseUser As System.Windows.Forms.Button
    Friend WithEvents btnBrowseFactory As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnUpdateFile As System.Windows.Forms.Button
    Friend WithEvents btnClearFactory As System.Windows.Forms.Button
    Friend WithEvents btnClearUser As System.Windows.Forms.Button
    Friend WithEvents tmrFileNotMatchFlasher As System.Windows.Forms.Timer
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblFileNotMatch As System.Windows.Forms.Label
    Friend WithEvents pbFileLoad As System.Windows.Forms.ProgressBar
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserLevelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainMenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewHelpInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
