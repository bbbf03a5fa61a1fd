' Handles the viewer's menu commands, its load, activation and closing events, saving of the
' configuration file, and printing. The Convert and Main Menu commands set a flag and then close
' the form, and the closing handler decides what happens next unless progRestart is set. All three
' print commands follow the same steps: they take settings from PrintDialog1, clear three margins,
' open an owned frmAVCPrint, select one page at a time on it, and print it with PrintForm1. Tabs
' removed at load for users whose access level is not 1 are never printed, because the all-pages
' loop only walks the tabs still present.
Partial Public Class frmAVCViewer
    Inherits System.Windows.Forms.Form

    Private Sub ConvertNewFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConvertNewFileToolStripMenuItem.Click
        ' The flag is set before Close so that the closing path can read it.
        AnotherFile = True 'This file is being converted to a new file
        Close()
    End Sub

    Private Sub MainMenuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainMenuToolStripMenuItem.Click
        ' Like the handler above, the flag must be set before Close runs the FormClosing handler.
        MainMenu = True 'Return to the Main Menu
        Close()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        createAboutScreen(Me)
    End Sub

    Private Sub HelpToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HelpToolStripMenuItem.Click

    End Sub

    Private Sub frmAVCViewer_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        activateCheckOptions(Me)
    End Sub

    Private Sub frmAVCViewer_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Skipped when progRestart is already set, so a restart in progress does not prompt the
        ' user again.
        If Not progRestart Then restartOnClose(e) 'Asks user if they want to return to the Main Menu when exiting program.
    End Sub

    Friend Sub btnCreateOutputFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateOutputFile.Click

        SaveFileDialog1.InitialDirectory = Application.StartupPath() & "\Custom Configuration Files" 'Sets the default directory for the File Save Dialog box.
        SaveFileDialog1.Filter = "(*.avc6)|*.avc6" 'Restricts the output file to be a .avc6 file.
        ' Strips the last four characters of UserFilePath, so "Site1.avc" becomes "Site1".
        ' UserFilePath needs at least four characters, or Substring throws before the dialog
        ' opens.
        SaveFileDialog1.FileName = UserFilePath.Substring(0, (UserFilePath.Length - 4)) 'Set the default file name to the last config file used.

        ' Cancelling the dialog leaves without saving and without any message.
        If SaveFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub

        Try
            ' Any exception from the save shows the error box and returns, so the success message
            ' appears only after a save that completes.
            AVCCreateViewerConfigFile()
        Catch ex As Exception
            MsgBox("An error occurred while saving the file. Please try again.", MsgBoxStyle.Critical, "ERROR")
            Exit Sub
        End Try

        MsgBox("Configuration file updated successfully.")

    End Sub

    Private Sub cbEncryptOutputFile_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbEncryptOutputFile.CheckedChanged
        ' Writing and saving on every change keeps the setting in step with the checkbox, which is
        ' loaded from the same setting at form load.
        My.Settings.EncryptOutputFile = cbEncryptOutputFile.CheckState 'Update settings file - Did the user check the "Encrypt All Files" box on the Main Menu?
        My.Settings.Save() 'Save updated settings file.
    End Sub

    Private Sub frmAVCViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs first so that the access-level rules apply before the tab pages are trimmed below.
        enableBoxes(Me) 'Enables/disables text boxes on forms based on User Access Level.

        ' Only shrinks the form. A form shorter than the working area keeps its height, and the
        ' width never changes.
        If Screen.PrimaryScreen.WorkingArea.Height < Me.Height Then 'Set form height to height of screen.
            Me.Size = New Point(Me.Width, Screen.PrimaryScreen.WorkingArea.Height)
        End If

        cbEncryptOutputFile.CheckState = My.Settings.EncryptOutputFile 'Did the user check the "Encrypt All Files" box on the Main Menu?

        ' Only access level 1 keeps the EPI and LFEC tabs. Once removed, they are skipped by every
        ' print path that walks tcAVC6.
        If Not My.Settings.UserAccessLevel = 1 Then
            tcAVC6.TabPages.Remove(tpAVC6_EPI)
            tcAVC6.TabPages.Remove(tpAVC6_LFEC)
        End If

    End Sub

#Region "PRINTING"

#Region "File Menu Printing Sub"
    'Print Submenu
    Private Sub CurrentPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentPageToolStripMenuItem.Click
        ' Disables the viewer while the print dialog and print job run, and re-enables it further
        ' down on both the OK and the cancel paths.
        Me.Enabled = False

        DialogResult = PrintDialog1.ShowDialog()
        If DialogResult = Windows.Forms.DialogResult.OK Then
            'This code block prints the current page only.

            MenuStrip1.Visible = False
            PrintDialog1.PrintToFile = False
            ' The margin edits below change the settings object now held by PrintForm1. The bottom
            ' margin is left as the dialog set it.
            PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0

            ' An owned frmAVCPrint is shown because PrintForm prints a visible form, and
            ' SelectPage chooses which page it displays.
            Dim tp = New frmAVCPrint
            AddOwnedForm(tp)
            tp.Show()

            ' Tabs that hold a nested tab control print the subtab selected inside them. For
            ' example, with the AI tab open and an aiScale subtab selected, tp shows that subtab
            ' and the document is named after its text.
            Select Case tcAVC6.SelectedTab.Name
                Case "tpAVC6_AI"
                    tp.SelectPage(tcAVC6_aiScale.SelectedTab.Name)
                    PrintForm1.DocumentName = tcAVC6_aiScale.SelectedTab.Text
                Case "tpAVC6_AO"
                    tp.SelectPage(tcAVC6_AnalogOut.SelectedTab.Name)
                    PrintForm1.DocumentName = tcAVC6_AnalogOut.SelectedTab.Text
                Case "tpAVC6_Alarms"
                    tp.SelectPage(tcAVC6_Alarms.SelectedTab.Name)
                    PrintForm1.DocumentName = tcAVC6_Alarms.SelectedTab.Text
                Case "tpAVC6_CFM"
                    tp.SelectPage(tcAVC6_CFM.SelectedTab.Name)
                    PrintForm1.DocumentName = tcAVC6_CFM.SelectedTab.Text
                Case "tpAVC6_HoodStateTable"
                    tp.SelectPage(tcAVC6_HoodStateTable.SelectedTab.Name)
                    PrintForm1.DocumentName = tcAVC6_HoodStateTable.SelectedTab.Text
                ' Tabs without a nested tab control print themselves by name.
                Case Else
                    tp.SelectPage(tcAVC6.SelectedTab.Name)
                    PrintForm1.DocumentName = tcAVC6.SelectedTab.Text
            End Select


            ' Current-page and summary printing go to preview. The all-pages and selected-pages
            ' handlers set PrintToPrinter themselves.
            PrintForm1.PrintAction = Printing.PrintAction.PrintToPreview
            ' FullWindow prints the whole frmAVCPrint window as it stands after SelectPage.
            PrintForm1.Print(tp, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.FullWindow)

            tp.Dispose()
            MenuStrip1.Visible = True
        End If
        ' Reached whether or not the dialog returned OK, so the viewer is never left disabled.
        Me.Enabled = True
        Activate()
    End Sub

    Private Sub AllPagesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllPagesToolStripMenuItem.Click
        Me.Enabled = False
        DialogResult = PrintDialog1.ShowDialog()

        'This code prints every page of the viewer, including the pages of the child tab controls.

        If DialogResult = Windows.Forms.DialogResult.OK Then

            PrintDialog1.PrintToFile = False
            PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0

            Dim tp = New frmAVCPrint
            AddOwnedForm(tp)
            tp.Show()

            PrintForm1.PrintAction = Printing.PrintAction.PrintToPrinter
            ' Walks only the tabs still in tcAVC6, so the tabs removed at load are skipped.
            For Each page As TabPage In tcAVC6.TabPages
                ' Check if parent page of the tab control has child tab controls
                If page.Controls.Contains(tcAVC6_aiScale) Then
                    For Each pg As TabPage In tcAVC6_aiScale.TabPages
                        tp.SelectPage(pg.Name)
                        PrintForm1.DocumentName = pg.Text
                        PrintForm1.Print(tp, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
                        ' Resets tp after each print so that the next SelectPage starts from a
                        ' clean state.
                        tp.resetVisibility()
                    Next
                ElseIf page.Controls.Contains(tcAVC6_Alarms) Then
                    For Each pg As TabPage In tcAVC6_Alarms.TabPages
                        tp.SelectPage(pg.Name)
                        PrintForm1.DocumentName = pg.Text
                        PrintForm1.Print(tp, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
                        tp.resetVisibility()
                    Next
                ElseIf page.Controls.Contains(tcAVC6_AnalogOut) Then
                    For Each pg As TabPage In tcAVC6_AnalogOut.TabPages
                        tp.SelectPage(pg.Name)
                        PrintForm1.DocumentName = pg.Text
                        PrintForm1.Print(tp, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
                        tp.resetVisibility()
                    Next
                ElseIf page.Controls.Contains(tcAVC6_CFM) Then
                    For Each pg As TabPage In tcAVC6_CFM.TabPages
                        tp.SelectPage(pg.Name)
                        PrintForm1.DocumentName = pg.Text
                        PrintForm1.Print(tp, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
                        tp.resetVisibility()
                    Next
                ElseIf page.Controls.Contains(tcAVC6_HoodStateTable) Then
                    For Each pg As TabPage In tcAVC6_HoodStateTable.TabPages
                        tp.SelectPage(pg.Name)
                        PrintForm1.DocumentName = pg.Text
                        PrintForm1.Print(tp, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
                        tp.resetVisibility()
                    Next
                Else
                    tp.SelectPage(page.Name)
                    PrintForm1.DocumentName = page.Text
                    PrintForm1.Print(tp, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
                    tp.resetVisibility()
                End If
                ' A second reset after each top-level page, whichever branch printed it.
                tp.resetVisibility()
            Next

            tp.Dispose()
        End If
        Me.Enabled = True
        Activate()
    End Sub

    Private Sub SelectPagesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectPagesToolStripMenuItem.Click

        ' The selection form is modal, so printSelectedPages and pageList are read only after the
        ' user closes it.
        Dim scp = New frmSelectAVCFormsToPrint
        AddOwnedForm(scp)
        scp.ShowDialog()

        If printSelectedPages = True Then
            ' Resetting the flag before printing means a later run prints nothing unless the
            ' selection form sets it again.
            printSelectedPages = False 'Reset variable to initial state.
            DialogResult = PrintDialog1.ShowDialog()

            'This code prints the pages that were chosen on the page selection form.

            If DialogResult = Windows.Forms.DialogResult.OK Then

                ' Unlike the other print handlers, the viewer is disabled only after the print
                ' dialog returns OK.
                Me.Enabled = False
                PrintDialog1.PrintToFile = False
                PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
                PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
                PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
                PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0

                Dim tp = New frmAVCPrint
                AddOwnedForm(tp)
                tp.Show()

                PrintForm1.PrintAction = Printing.PrintAction.PrintToPrinter
                ' Prints the pages in the order they were added to pageList, each as its own
                ' document, with no expansion of nested tab controls.
                For Each page In pageList
                    tp.SelectPage(page.Name)
                    PrintForm1.DocumentName = page.Text
                    PrintForm1.Print(tp, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
                    tp.resetVisibility()
                Next

                ' The list is cleared only after a confirmed print.
                pageList.Clear() 'Clear the page list so that it can be populated again by the page selection form.
                tp.Dispose()
                Me.Enabled = True
            End If
        End If
        ' Disposed on every path, whether or not anything was printed.
        scp.Dispose()
        Activate()
    End Sub
#End Region
#End Region

End Class
