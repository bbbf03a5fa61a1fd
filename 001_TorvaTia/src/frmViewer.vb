''' <summary>
''' Lets the user pick one configuration file, through a browse dialog or by dropping it on the list
''' box, and then opens the viewer or cloner form that matches its extension. The full path goes
''' into the shared UserFilePath, while the list box shows only the file name. The view button is
''' enabled only while the list holds an item, which CheckForUpdateReady re-checks after selection
''' and on mouse moves. Before closing itself after showing another form, the code sets OpenNewForm
''' to True so that FormClosing can pass it to viewerClosing. At access levels of zero or below, the
''' viewer's editable controls are locked and the info viewer is shown instead.
''' </summary>
Public Class frmViewer

    ''' <summary>
    ''' Set to True just before Me.Close when another form has been shown, and set to False by Main
    ''' Menu and Exit; FormClosing hands it to viewerClosing.
    ''' </summary>
    Dim OpenNewForm As Boolean = False

    '*************************************************************
    '* This browses a Config file so that it chan be loaded
    '*************************************************************
    Private Sub lboUserFile_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lboUserFile.DoubleClick, btnBrowseUser.Click

        ' The dialog opens in the "Custom Configuration Files" folder beneath the folder the
        ' application started from.
        OpenFileDialog1.InitialDirectory = Application.StartupPath + "\Custom Configuration Files"
        ' A single filter entry covers all four accepted extensions at once.
        OpenFileDialog1.Filter = "(*.avr6, *.avc6, *.garvidex6, *.vts)|*.avr6; *.avc6;*.garvidex6;*.vts"
        ' Clearing the name first means a cancelled dialog leaves FileName empty, so the If below
        ' skips instead of reusing the previous pick.
        OpenFileDialog1.FileName = ""

        ' The dialog result is ignored, and a cancel is detected only through the empty FileName.
        OpenFileDialog1.ShowDialog()

        If OpenFileDialog1.FileName <> "" Then

            Dim user As String

            lboUserFile.Items.Clear()

            ' The full path is kept for the loaders, while the list box gets only the part after
            ' the last backslash.
            UserFilePath = OpenFileDialog1.FileName

            ' For "C:\Cfg\a.avc6" the last backslash is at index 6, so the substring starting at 7
            ' gives "a.avc6".
            user = OpenFileDialog1.FileName.Substring(OpenFileDialog1.FileName.LastIndexOf("\") + 1)
            lboUserFile.Items.Add(user)

            ' Called directly so the view button enables at once, without waiting for a mouse
            ' move.
            Call CheckForUpdateReady()

        End If
    End Sub

    '*************************************************************
    '* This handles when a user file is dragged into the box
    '*************************************************************
    Private Sub lboUserFile_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lboUserFile.DragDrop

        ' GetData returns Object, and it is assigned to a String array through late binding.
        Dim MyFiles() As String

        ' Assign the files to an array.
        MyFiles = e.Data.GetData(DataFormats.FileDrop)

        ' Only a single dropped file is accepted, and a multi-file drop changes nothing.
        If MyFiles.Length > 1 Then
            MsgBox("Please only include one file", MsgBoxStyle.Information)
        Else
            ' EndsWith here is case-sensitive, unlike the lowercased comparisons in
            ' btnViewFile_Click.
            If MyFiles(0).EndsWith(".garvidex6") Or MyFiles(0).EndsWith(".avc6") Or MyFiles(0).EndsWith(".vts") Or MyFiles(0).EndsWith(".avr6") Then
                lboUserFile.Items.Clear()
                UserFilePath = MyFiles(0)
                ' The view button is not refreshed here; it enables on the next mouse move over
                ' the form or list.
                lboUserFile.Items.Add(UserFilePath.Substring(UserFilePath.LastIndexOf("\") + 1))
            Else
                MsgBox("Files being converted can only have a .avc6 or .garvidex6 extension.", MsgBoxStyle.Exclamation, "File Format Error")
            End If

        End If

    End Sub


    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem1.Click

    End Sub

    Private Sub frmViewer_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' The close event args and the flag go to viewerClosing, which decides what happens after
        ' this form closes.
        Call viewerClosing(e, OpenNewForm)

    End Sub

    Private Sub frmViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Ensures the user select menu can be seen when someone opens it the second time
        If My.Settings.UserAccessLevel = 1 Then
            ' The user-level menu item is made visible only at access level 1.
            UserLevelToolStripMenuItem.Visible = True
        End If

        ' Centres the button horizontally: with a form width of 400 and a button width of 100, X
        ' becomes 200 − 50 = 150.
        btnViewFile.Location = New Point((Me.Width / 2) - (btnViewFile.Width / 2), btnViewFile.Location.Y)

        ' The shared CloneFile is only ever set to True here, never cleared, so a True left by
        ' earlier code stays in force.
        If My.Settings.CloneFile = True Then
            CloneFile = True
        End If

        If CloneFile Then
            btnViewFile.Text = "Clone Configuration"
        End If

    End Sub

    Private Sub lboUserFile_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lboUserFile.DragEnter

        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            ' A Copy effect is set only for file drops; any other data keeps the default None
            ' effect, so DragDrop is not raised.
            e.Effect = DragDropEffects.Copy
        End If

    End Sub

    '*************************************************************
    '* This  will let the user be able to use the configuration file if they load one in
    '*************************************************************
    Private Sub CheckForUpdateReady() Handles Me.MouseMove, lboUserFile.ControlAdded, lboUserFile.MouseMove

        ' Wired to mouse moves and ControlAdded, so the button state keeps following the item
        ' count.
        If lboUserFile.Items.Count > 0 Then
            btnViewFile.Enabled = True
        Else
            btnViewFile.Enabled = False
        End If

    End Sub

    '*************************************************************
    '* This will clear the current configuration file selected
    '*************************************************************
    Private Sub btnClearUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearUser.Click
        ' Only the list is cleared, and UserFilePath keeps the last chosen path.
        lboUserFile.Items.Clear()

        Call CheckForUpdateReady()

    End Sub

    '*************************************************************
    '* About Box
    '*************************************************************
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click

        Call createAboutScreen(Me)  'See Public_Functions.vb

    End Sub

    '*************************************************************
    '* The following procedures adjust and display the user access level.
    '*************************************************************
    Private Sub UserLevelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserLevelToolStripMenuItem.Click

        ' After the level changes, the menu item stays visible only at level 1.
        Call changeUserLevel()

        If My.Settings.UserAccessLevel <> 1 Then
            UserLevelToolStripMenuItem.Visible = False
        End If

    End Sub

    '*************************************************************
    '* This can open either the normal viewer or the cloner
    '*************************************************************
    Private Sub btnViewFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewFile.Click

        ' Clone mode is checked first, so it runs whatever the file extension; the AVC data is
        ' loaded before the cloner form is shown.
        If CloneFile Then

            AVCLoadViewer()

            Dim clone As New frmAVCCloner

            clone.Show()
            OpenNewForm = True
            Me.Close()

        ElseIf lboUserFile.Items(0).ToString.ToLower.EndsWith(".garvidex6") Or lboUserFile.Items(0).ToString.ToLower.EndsWith(".vts") Then

            ' A wait cursor is shown while the loader runs.
            Me.Cursor = Cursors.WaitCursor

            GARVIDEXLoadViewer()

            ' For .vts only the group box caption changes. For .garvidex6 the form title changes.
            If lboUserFile.Items(0).ToString.ToLower.EndsWith(".vts") Then
                frmGARVIDEXViewer.gbGARVIDEX6Config.Text = "BelreVel Configuration"
            Else
                frmGARVIDEXViewer.Text = "GARVIDEX6000 Configuration"
            End If

            ' Levels above zero get the full editable viewer, and anything else gets a locked copy
            ' together with the info viewer.
            If My.Settings.UserAccessLevel > 0 Then

                frmGARVIDEXViewer.Show()

            Else

                ' Combo boxes are disabled and text boxes made read-only, both directly on each
                ' tab page and one level down inside group boxes. GetType Is matches exact types
                ' only, so subclasses and deeper nesting stay untouched.
                For Each page As TabPage In frmGARVIDEXViewer.tcGARVIDEX6.TabPages
                    For Each Parent_Ctrl As Object In page.Controls
                        If Parent_Ctrl.GetType() Is GetType(ComboBox) Then
                            Parent_Ctrl.Enabled = False
                        ElseIf Parent_Ctrl.GetType() Is GetType(TextBox) Then
                            Parent_Ctrl.ReadOnly = True
                        ElseIf Parent_Ctrl.GetType() Is GetType(GroupBox) Then

                            For Each Child_Ctrl As Object In Parent_Ctrl.Controls
                                If Child_Ctrl.GetType() Is GetType(ComboBox) Then
                                    Child_Ctrl.Enabled = False
                                ElseIf Child_Ctrl.GetType() Is GetType(TextBox) Then
                                    Child_Ctrl.ReadOnly = True
                                End If
                            Next Child_Ctrl

                        End If
                    Next
                Next

                ' Disposing the page removes it from the tab control. It is skipped when the page
                ' is already gone; TabPages returns Nothing for an unknown key.
                If Not frmGARVIDEXViewer.tcGARVIDEX6.TabPages("tpGARVIDEX6_LFEC") Is Nothing Then
                    frmGARVIDEXViewer.tcGARVIDEX6.TabPages("tpGARVIDEX6_LFEC").Dispose()
                End If

                ' In restricted mode the encryption setting is forced to Checked, and its checkbox
                ' is disabled so it cannot be turned off.
                My.Settings.EncryptOutputFile = CheckState.Checked
                frmGARVIDEXViewer.cbEncryptOutputFile.Enabled = False

                ' At level −1 the info viewer keeps its designed state, while other non-positive
                ' levels get its combo boxes enabled and its create-output button shown.
                If My.Settings.UserAccessLevel <> -1 Then

                    For Each par_Ctrl As Control In frmGARVIDEXInfoViewer.GroupBox1.Controls
                        If par_Ctrl.GetType() Is GetType(ComboBox) Then
                            par_Ctrl.Enabled = True
                        End If
                    Next

                    frmGARVIDEXInfoViewer.btnCreateOutputFile.Visible = True
                End If

                frmGARVIDEXInfoViewer.Show()

            End If

            ' The flag must be set before Close, because FormClosing reads it while Close runs.
            OpenNewForm = True
            Me.Close()


        ElseIf lboUserFile.Items(0).ToString.ToLower.EndsWith(".avc6") Then

            ' Same sequence as the GARVIDEX branch, applied to the AVC forms.
            Me.Cursor = Cursors.WaitCursor

            AVCLoadViewer()

            If My.Settings.UserAccessLevel > 0 Then

                frmAVCViewer.Show()

            Else

                ' Same locking pass over the AVC viewer's tab pages and their group boxes.
                For Each page As TabPage In frmAVCViewer.tcAVC6.TabPages
                    For Each Parent_Ctrl As Object In page.Controls
                        If Parent_Ctrl.GetType() Is GetType(ComboBox) Then
                            Parent_Ctrl.Enabled = False
                        ElseIf Parent_Ctrl.GetType() Is GetType(TextBox) Then
                            Parent_Ctrl.ReadOnly = True
                        ElseIf Parent_Ctrl.GetType() Is GetType(GroupBox) Then

                            For Each Child_Ctrl As Object In Parent_Ctrl.Controls
                                If Child_Ctrl.GetType() Is GetType(ComboBox) Then
                                    Child_Ctrl.Enabled = False
                                ElseIf Child_Ctrl.GetType() Is GetType(TextBox) Then
                                    Child_Ctrl.ReadOnly = True
                                End If
                            Next Child_Ctrl

                        End If
                    Next
                Next

                ' Guarded the same way, because TabPages returns Nothing when no page has that
                ' key.
                If Not frmAVCViewer.tcAVC6.TabPages("tpAVC6_LFEC") Is Nothing Then
                    frmAVCViewer.tcAVC6.TabPages("tpAVC6_LFEC").Dispose()
                End If

                My.Settings.EncryptOutputFile = CheckState.Checked
                frmAVCViewer.cbEncryptOutputFile.Enabled = False

                If My.Settings.UserAccessLevel <> -1 Then

                    For Each par_Ctrl As Control In frmAVCInfoViewer.GroupBox1.Controls
                        If par_Ctrl.GetType() Is GetType(ComboBox) Then
                            par_Ctrl.Enabled = True
                        End If
                    Next

                    frmAVCInfoViewer.btnCreateOutputFile.Visible = True
                End If

                frmAVCInfoViewer.Show()

            End If

            ' If no extension branch matches, nothing is opened and this form stays open.
            OpenNewForm = True
            Me.Close()

        ElseIf lboUserFile.Items(0).ToString.ToLower.EndsWith(".avr6") Then

            ' The AVR6 path repeats the same steps with the AVR6 forms.
            Me.Cursor = Cursors.WaitCursor

            AVRLoadViewer()

            If My.Settings.UserAccessLevel > 0 Then

                frmAVR6Viewer.Show()

            Else

                ' The AVR6 viewer's tab control and LFEC page are named with AVC6 names, and those
                ' names are used here as they stand.
                For Each page As TabPage In frmAVR6Viewer.tcAVC6.TabPages
                    For Each Parent_Ctrl As Object In page.Controls
                        If Parent_Ctrl.GetType() Is GetType(ComboBox) Then
                            Parent_Ctrl.Enabled = False
                        ElseIf Parent_Ctrl.GetType() Is GetType(TextBox) Then
                            Parent_Ctrl.ReadOnly = True
                        ElseIf Parent_Ctrl.GetType() Is GetType(GroupBox) Then

                            For Each Child_Ctrl As Object In Parent_Ctrl.Controls
                                If Child_Ctrl.GetType() Is GetType(ComboBox) Then
                                    Child_Ctrl.Enabled = False
                                ElseIf Child_Ctrl.GetType() Is GetType(TextBox) Then
                                    Child_Ctrl.ReadOnly = True
                                End If
                            Next Child_Ctrl

                        End If
                    Next
                Next

                If Not frmAVR6Viewer.tcAVC6.TabPages("tpAVC6_LFEC") Is Nothing Then
                    frmAVR6Viewer.tcAVC6.TabPages("tpAVC6_LFEC").Dispose()
                End If

                My.Settings.EncryptOutputFile = CheckState.Checked
                frmAVR6Viewer.cbEncryptOutputFile.Enabled = False

                If My.Settings.UserAccessLevel <> -1 Then

                    For Each par_Ctrl As Control In frmAVR6InfoViewer.GroupBox1.Controls
                        If par_Ctrl.GetType() Is GetType(ComboBox) Then
                            par_Ctrl.Enabled = True
                        End If
                    Next

                    frmAVR6InfoViewer.btnCreateOutputFile.Visible = True
                End If

                frmAVR6InfoViewer.Show()

            End If

            OpenNewForm = True
            Me.Close()

        End If
    End Sub


    '*************************************************************
    '* Closes the current (hopefully empty pane)
    '*************************************************************
    Private Sub MainMenuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainMenuToolStripMenuItem.Click

        ' The shared MainMenu flag is raised, and OpenNewForm is cleared so viewerClosing does not
        ' treat this close as a hand-off to another form.
        MainMenu = True
        OpenNewForm = False

        Me.Close()

    End Sub

    '*************************************************************
    '* Closes the program
    '*************************************************************
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click

        ' Unlike Main Menu, Exit leaves MainMenu unchanged and only clears OpenNewForm before
        ' closing.
        OpenNewForm = False

        Me.Close()

    End Sub

    '*************************************************************
    '* Created to be able to see help information
    '*************************************************************
    Private Sub ViewHelpInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewHelpInformationToolStripMenuItem.Click

        ' The help screen is built with this form passed as its owner argument.
        Call createHelpScreen(Me)  'See Public_Functions.vb


    End Sub
End Class
