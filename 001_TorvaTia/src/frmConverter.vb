Public Class frmConverter
    Private matchedFiles As Boolean = True

    Dim OpenNewForm As Boolean = False

    Friend interruptLoad As Boolean = False

    Private Sub frmConverter_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        converterClosing(e, OpenNewForm)
    End Sub

    Private Sub frmConverter_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        'Sets the user level for the frmStartup form (if the programs previous user level was 1)
        If (My.Settings.UserAccessLevel = 1) Then
            ' Only level 1 sees the User Level menu.
            UserLevelToolStripMenuItem.Visible = True
        End If

        'Sets the Update button and the file not match label in the center
        btnUpdateFile.Location = New System.Drawing.Point((Me.Width / 2) - (btnUpdateFile.Width / 2), btnUpdateFile.Location.Y)
        lblFileNotMatch.Location = New System.Drawing.Point((Me.Width / 2) - (lblFileNotMatch.Width / 2), lblFileNotMatch.Location.Y)
    End Sub

#Region "List Box Drag and Drop / Browse Buttons "
    'This subroutine allows the user to drop a file from their system into the list box and load it into the program
    Private Sub lboUserFile_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles lboUserFile.DragDrop
        ' One file is taken from a drop of exactly one. The extension test is case-sensitive, so
        ' names ending in .GARVIDEX are rejected.
        Dim files() As String = e.Data.GetData(DataFormats.FileDrop)

        'Doesn't allow the user to drop more than one file
        If (files.Length > 1) Then
            MsgBox("Please only include one file", MsgBoxStyle.Information)
        ElseIf (files(0).EndsWith(".garvidex") = True Or files(0).EndsWith(".avc") = True) Then

            'Clears the list box and sets the user file
            lboUserFile.Items.Clear()
            UserFilePath = files(0)
            ' The full path is kept in UserFilePath, and the list shows only the part after the
            ' last backslash. A path with no backslash is shown whole.
            lboUserFile.Items.Add(UserFilePath.Substring(UserFilePath.LastIndexOf("\") + 1))
        Else
            'Tells the user that only the *.garvidex or *.avc file extensions are allowed
            MsgBox("Files being converted can only have a .avc or .garvidex extension.", vbExclamation + vbOKOnly, "File Format Error")
        End If
    End Sub

    'This handles the DragEnter event on the lboUserFile ListBox
    Private Sub lboUserFile_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles lboUserFile.DragEnter
        'All this function does is to allow a file to be dragged onto the list box
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub HelpToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        createHelpScreen(Me)
    End Sub

    'This subroutine allows the user to drop a file from their system into the list box and load it into the program
    Private Sub lboFactoryFile_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles lboFactoryFile.DragDrop
        Dim files() As String = e.Data.GetData(DataFormats.FileDrop)

        'Doesn't allow the user to drop more than one file
        If (files.Length > 1) Then
            MsgBox("Please only include one file", MsgBoxStyle.Information)
        ElseIf (files(0).EndsWith(".garvidex6") = True Or files(0).EndsWith(".avc6") = True) Then

            'Clears the list box and sets the factory file
            lboFactoryFile.Items.Clear()
            FactoryFilePath = files(0)
            ' As with the user file, the full path is kept in FactoryFilePath while the list shows
            ' only the name.
            lboFactoryFile.Items.Add(FactoryFilePath.Substring(FactoryFilePath.LastIndexOf("\") + 1))
        Else
            'Tells the user that only the *.avc6 or *.garvidex6 file extensions are allowed
            MsgBox("Factory Configuration files can only have a .avc6 or .garvidex6 extension.", vbExclamation + vbOKOnly, "File Format Error")
        End If
    End Sub

    'This Subroutine opens a file browser for the user. What the user selects gets loaded into the list boxes
    Private Sub btnBrowseUser_Click(sender As System.Object, e As System.EventArgs) Handles btnBrowseUser.Click, lboUserFile.DoubleClick
        Dim userPath As String

        ' Both browse buttons share one dialog, so the folder, filter and name are all reset here.
        OpenFileDialog1.InitialDirectory = Application.StartupPath & "\Custom Configuration Files"
        OpenFileDialog1.Filter = "(*.avc, *.garvidex)|*.avc;*.garvidex"
        ' Clearing the name first means a cancelled dialog leaves it empty, which the check below
        ' treats as no selection.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.ShowDialog()

        'Loads the selected file into the list box
        If OpenFileDialog1.FileName <> "" Then
            lboUserFile.Items.Clear()
            UserFilePath = OpenFileDialog1.FileName
            'Sets the user path to the selected file's name
            userPath = OpenFileDialog1.FileName.Substring(OpenFileDialog1.FileName.LastIndexOf("\") + 1)
            'Loads the user file into the user list box
            lboUserFile.Items.Add(userPath)
            CheckForUpdateReady()
        End If
    End Sub

    Private Sub btnBrowseFactory_Click(sender As System.Object, e As System.EventArgs) Handles btnBrowseFactory.Click, lboFactoryFile.DoubleClick
        Dim factoryPath As String

        'This Subroutine opens a file browser for the user. What the user selects gets loaded into the list boxes
        OpenFileDialog1.InitialDirectory = Application.StartupPath & "\Factory Configuration Files"
        OpenFileDialog1.Filter = "(*.avc6, *.garvidex6)|*.avc6;*.garvidex6"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.ShowDialog()

        'Loads the selected file into the list box
        If OpenFileDialog1.FileName <> "" Then
            lboFactoryFile.Items.Clear()
            FactoryFilePath = OpenFileDialog1.FileName
            'Sets the factory path to the selected file's name
            factoryPath = OpenFileDialog1.FileName.Substring(OpenFileDialog1.FileName.LastIndexOf("\") + 1)
            'Loads the factory file into the factory list box
            lboFactoryFile.Items.Add(factoryPath)
            CheckForUpdateReady()
        End If
    End Sub

    'This handles the DragEnter event on the lboFactoryFile ListBox
    Private Sub lboFactoryFile_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles lboFactoryFile.DragEnter
        'All this function does is to allow a file to be dragged onto the list box
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.Copy
    End Sub

#End Region

    'Checks to see if the user has a file loaded so that it can turn the Update button on or off
    Private Sub CheckForUpdateReady() Handles Me.MouseMove, lboUserFile.MouseMove, lboFactoryFile.MouseMove
        ' Only the original file is required, and the factory file is optional. Removing the
        ' original file also stops the mismatch warning.
        If (lboUserFile.Items.Count > 0) Then
            btnUpdateFile.Enabled = True
            If lboFactoryFile.Items.Count > 0 Then
                compareFileNames()
            Else
                matchedFiles = True
                tmrFileNotMatchFlasher.Stop()
                lblFileNotMatch.Visible = False
            End If
        Else
            btnUpdateFile.Enabled = False
            lblFileNotMatch.Visible = False
            tmrFileNotMatchFlasher.Stop()
        End If
    End Sub

    Private Sub btnClearUser_Click(sender As System.Object, e As System.EventArgs) Handles btnClearUser.Click
        'Clears the list box
        lboUserFile.Items.Clear()
        ' This disables Update once the original file is cleared.
        CheckForUpdateReady()
    End Sub

    Private Sub btnClearFactory_Click(sender As System.Object, e As System.EventArgs) Handles btnClearFactory.Click
        'Clears the list box
        lboFactoryFile.Items.Clear()
        ' Clearing the factory file leaves Update's state unchanged, because only the original
        ' file counts.
        CheckForUpdateReady()
    End Sub

    Private Sub btnUpdateFile_Click(sender As System.Object, e As System.EventArgs) Handles btnUpdateFile.Click
        'Loads the selected configuration file and opens the matching converter form
        Application.DoEvents()
        interruptLoad = False

        ' Items(0) exists here because Update is only enabled while the user list holds an item.
        ' The list shows only the file name, so testing its ending is the same as testing the
        ' path's extension.
        If (lboUserFile.Items(0).ToString.ToLower.EndsWith(".garvidex")) And matchedFiles Then
            Me.Cursor = Cursors.WaitCursor
            GARVIDEXLoadFile()
            ' If the load flagged an interruption, this form stays open and no converter screen is
            ' shown.
            If interruptLoad = True Then Me.Cursor = Cursors.Default : Exit Sub
            ' Levels above 0 get the full editor. Any other level gets the same form locked down
            ' before it is shown.
            If (My.Settings.UserAccessLevel > 0) Then
                frmGARVIDEXConverter.Show()
            Else
                ' Only direct children of each page, and children one group box deep, are locked.
                ' GetType Is matches the exact type, so controls derived from ComboBox or TextBox
                ' are left editable.
                For Each pg As TabPage In frmGARVIDEXConverter.tcGARVIDEX6.TabPages
                    For Each ctrl As Object In pg.Controls
                        If ctrl.GetType Is GetType(ComboBox) Then
                            ctrl.Enabled = False
                        ElseIf ctrl.GetType Is GetType(TextBox) Then
                            ctrl.ReadOnly = True
                        ElseIf ctrl.GetType Is GetType(GroupBox) Then
                            For Each cntrl As Object In ctrl.Controls
                                If cntrl.GetType Is GetType(ComboBox) Then
                                    cntrl.Enabled = False
                                ElseIf cntrl.GetType Is GetType(TextBox) Then
                                    cntrl.ReadOnly = True
                                End If
                            Next
                        Else
                            Continue For
                        End If
                    Next
                Next

                ' TabPages(key) returns Nothing when no page has that name, so the check lets this
                ' run again after the page is gone. Disposing the page also removes it from the
                ' tab control.
                If frmGARVIDEXConverter.tcGARVIDEX3.TabPages("tpGARVIDEX3_LFEC") IsNot Nothing Then
                    frmGARVIDEXConverter.tcGARVIDEX3.TabPages("tpGARVIDEX3_LFEC").Dispose()
                End If

                If frmGARVIDEXConverter.tcGARVIDEX6.TabPages("tpGARVIDEX6_LFEC") IsNot Nothing Then
                    frmGARVIDEXConverter.tcGARVIDEX6.TabPages("tpGARVIDEX6_LFEC").Dispose()
                End If

                ' Lower levels always write encrypted output, and disabling the check box keeps
                ' them from changing that.
                My.Settings.EncryptOutputFile = CheckState.Checked
                frmGARVIDEXConverter.cbEncryptOutputFile.Enabled = False

                ' In this branch the level is 0 or below. Every value except -1 also gets the
                ' group box combo boxes and the create-output button.
                If My.Settings.UserAccessLevel <> -1 Then
                    For Each cntrl As Control In frmGARVIDEXUserInfo.GroupBox1.Controls
                        If cntrl.GetType Is GetType(ComboBox) Then
                            cntrl.Enabled = True
                        End If
                    Next
                    frmGARVIDEXUserInfo.btnCreateOutputFile.Visible = True
                End If
                frmGARVIDEXUserInfo.Show()
            End If
            ' This must be set before Close, since the closing handler passes it to
            ' converterClosing.
            OpenNewForm = True
            Me.Close()
        ElseIf (lboUserFile.Items(0).ToString.ToLower.EndsWith(".avc")) And matchedFiles Then
            Me.Cursor = Cursors.WaitCursor
            AVCLoadFile()
            If interruptLoad = True Then Me.Cursor = Cursors.Default : Exit Sub

            If (My.Settings.UserAccessLevel > 0) Then
                frmAVCConverter.Show()
            Else
                For Each pg As TabPage In frmAVCConverter.tcAVC6.TabPages
                    For Each ctrl As Object In pg.Controls
                        If ctrl.GetType Is GetType(ComboBox) Then
                            ctrl.Enabled = False
                        ElseIf ctrl.GetType Is GetType(TextBox) Then
                            ctrl.ReadOnly = True
                        ElseIf ctrl.GetType Is GetType(GroupBox) Then
                            For Each cntrl As Object In ctrl.Controls
                                If cntrl.GetType Is GetType(ComboBox) Then
                                    cntrl.Enabled = False
                                ElseIf cntrl.GetType Is GetType(TextBox) Then
                                    cntrl.ReadOnly = True
                                End If
                            Next
                        Else
                            Continue For
                        End If
                    Next
                Next

                If frmAVCConverter.tcAVC5.TabPages("tpAVC5_LFEC") IsNot Nothing Then
                    frmAVCConverter.tcAVC5.TabPages("tpAVC5_LFEC").Dispose()
                End If

                If frmAVCConverter.tcAVC6.TabPages("tpAVC6_LFEC") IsNot Nothing Then
                    frmAVCConverter.tcAVC6.TabPages("tpAVC6_LFEC").Dispose()
                End If

                My.Settings.EncryptOutputFile = CheckState.Checked
                frmAVCConverter.cbEncryptOutputFile.Enabled = False

                If My.Settings.UserAccessLevel <> -1 Then
                    For Each cntrl As Control In frmAVCUserInfo.GroupBox1.Controls
                        If cntrl.GetType Is GetType(ComboBox) Then
                            cntrl.Enabled = True
                        End If
                    Next
                    frmAVCUserInfo.btnCreateOutputFile.Visible = True
                End If
                frmAVCUserInfo.Show()
            End If
            OpenNewForm = True
            Me.Close()
        ElseIf (lboFactoryFile.Items(0).ToString.ToLower.EndsWith(".garvidex6") And lboUserFile.Items(0).ToString.ToLower.EndsWith(".avc")) Then
            MsgBox("You must have an AVC6 factory file matched up with an AVC configuration file.", MsgBoxStyle.Information)
            btnUpdateFile.Enabled = False
        ElseIf (lboFactoryFile.Items(0).ToString.ToLower.EndsWith(".avc6") And lboUserFile.Items(0).ToString.ToLower.EndsWith(".garvidex")) Then
            MsgBox("You must have an GARVIDEX6 factory file matched up with an GARVIDEX configuration file.", MsgBoxStyle.Information)
            btnUpdateFile.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Both lists must hold an item, since Items(0) throws on an empty list. The file pair matches
    ''' only when both files belong to the same series.
    ''' </summary>
    Private Function compareFileNames() As Boolean

        If (lboFactoryFile.Items(0).ToString.ToLower.EndsWith(".garvidex6") And lboUserFile.Items(0).ToString.ToLower.EndsWith(".garvidex")) Then
            matchedFiles = True
            tmrFileNotMatchFlasher.Stop()
            lblFileNotMatch.Visible = False
            Return True
        ElseIf (lboFactoryFile.Items(0).ToString.ToLower.EndsWith(".avc6") And lboUserFile.Items(0).ToString.ToLower.EndsWith(".avc")) Then
            matchedFiles = True
            tmrFileNotMatchFlasher.Stop()
            lblFileNotMatch.Visible = False
            Return True
        Else
            ' The timer makes the mismatch label flash until a matching pair stops it.
            tmrFileNotMatchFlasher.Start()
            matchedFiles = False
            Return False
        End If
    End Function

    ''' <summary>
    ''' With the 500 ms interval, the label is toggled twice a second.
    ''' </summary>
    Private Sub tmrFileNotMatchFlasher_Tick(sender As System.Object, e As System.EventArgs) Handles tmrFileNotMatchFlasher.Tick
        'This causes the Error message label to flash on and off while it is displayed
        If (lblFileNotMatch.Visible = True) Then
            lblFileNotMatch.Visible = False
        Else
            lblFileNotMatch.Visible = True
        End If
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        createAboutScreen(Me)
    End Sub

    Private Sub UserLevelToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UserLevelToolStripMenuItem.Click
        changeUserLevel()
        ' Once the level is no longer 1, the menu is hidden for the rest of this form's life.
        If (My.Settings.UserAccessLevel <> 1) Then
            UserLevelToolStripMenuItem.Visible = False
        End If
    End Sub

    Private Sub HelpToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles HelpToolStripMenuItem1.Click

    End Sub

    Private Sub MainMenuToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MainMenuToolStripMenuItem.Click
        ' With OpenNewForm False and MainMenu True, closing this form is treated as a return to
        ' the main menu rather than a hand-off to a converter.
        OpenNewForm = False
        MainMenu = True
        Me.Close()
    End Sub

    Private Sub AboutToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        createAboutScreen(Me)
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        OpenNewForm = False
        Me.Close()
    End Sub

    Private Sub ViewHelpInformationToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ViewHelpInformationToolStripMenuItem.Click
        createHelpScreen(Me)
    End Sub

End Class
