' Runs the viewer window for an AVR6 configuration. It loads the encryption choice from saved
' settings, removes the LFEC tab for users whose access level is not 1, and saves an .avr6
' configuration file on request. Navigation menu items set shared flags such as AnotherFile or
' MainMenu before closing, and the closing handler calls restartOnClose unless progRestart is set.
' The print handlers disable this form, show PrintDialog1, copy its settings with the top, left
' and right margins at zero, and show an owned frmAVCPrint. Each page is chosen with SelectPage
' and printed as the client area. Selected-pages printing reads the shared printSelectedPages flag
' and pageList after the frmSelectAVCFormsToPrint dialog closes.
Partial Public Class frmAVR6Viewer
    Inherits System.Windows.Forms.Form

#Region "Main Menu Handlers"

    'Handles changing back to the Configuration screen.
    Private Sub ConvertNewFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConvertNewFileToolStripMenuItem.Click
        ' AnotherFile is set before Close, so it is already True when the FormClosing handler
        ' below runs.
        AnotherFile = True
        Me.Close()
    End Sub

    'Returns the user to the Main screen.
    Private Sub MainMenuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainMenuToolStripMenuItem.Click
        ' As with AnotherFile, the flag is set before Close so it is in place while this form is
        ' closing.
        MainMenu = True
        Me.Close()
    End Sub

    'The following are used to handle closing the program in general ways, rather than using the system exit.
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        createAboutScreen(Me)
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click


    End Sub

#End Region

#Region "Form Event Handlers"
    Private Sub frmAVCViewer_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Runs on every activation, including the Me.Activate calls at the end of each print
        ' handler, so activateCheckOptions is applied again after printing.
        activateCheckOptions(Me)

    End Sub

    Private Sub frmAVCViewer_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' When progRestart is True the close goes ahead without restartOnClose; otherwise
        ' restartOnClose receives the FormClosing arguments, so it can affect how this close
        ' completes.
        If progRestart = False Then
            restartOnClose(e)
        End If
    End Sub

    Friend Sub btnCreateOutputFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateOutputFile.Click
        ' The dialog opens in the Custom Configuration Files folder beside the executable.
        SaveFileDialog1.InitialDirectory = Application.StartupPath & "\Custom Configuration Files"
        SaveFileDialog1.Filter = "(*.avr6)|*.avr6"
        ' The proposed name is the user's file path minus its last four characters, which drops a
        ' four-character extension: "C:\Jobs\hood.avc" (16 characters) becomes "C:\Jobs\hood"
        ' (12).
        SaveFileDialog1.FileName = UserFilePath.Substring(0, UserFilePath.Length - 4)
        ' Cancelling the dialog leaves without writing anything and without a message.
        If SaveFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        Try
            ' Any exception from the write is reported with one generic message and the success
            ' message is skipped; the exception's details are not shown.
            AVRCreateViewerConfigFile()
        Catch ex As Exception
            MsgBox("An error occurred while saving the file. Please try again.", MsgBoxStyle.Critical, "ERROR")
            Exit Sub
        End Try
        MsgBox("Configuration file updated successfully.")
    End Sub

    Private Sub cbEncryptOutputFile_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbEncryptOutputFile.CheckedChanged
        ' The setting is saved on each change, so it persists without a later save. The CheckState
        ' assignment during Load can also raise this handler, which then writes back the value
        ' just read.
        My.Settings.EncryptOutputFile = cbEncryptOutputFile.CheckState
        My.Settings.Save()

    End Sub

    Private Sub frmAVCViewer_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        enableBoxes(Me)

        ' set the form height to the working area of the screen.
        Dim temp As Rectangle = Screen.PrimaryScreen.WorkingArea
        ' The form is only ever shrunk: one 1200 pixels tall on a working area 1040 tall becomes
        ' 1040 tall with its width unchanged, and a shorter form keeps its size.
        If temp.Height < Me.Height Then
            Me.Size = New Point(Me.Width, Screen.PrimaryScreen.WorkingArea.Height)
        End If

        cbEncryptOutputFile.CheckState = My.Settings.EncryptOutputFile

        If My.Settings.UserAccessLevel <> 1 Then
            ' The page is removed from the collection, not hidden, so it is gone for the life of
            ' this form for any level other than 1.
            tcAVC6.TabPages.Remove(tpAVC6_LFEC)
        End If
    End Sub

#End Region

#Region "Print Form Handlers"
    '--------------------------------------------------------------------------------------------------------------------- Screen Printing Code
    Private Sub CurrentPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentPageToolStripMenuItem.Click

        Dim PrintFormAVCForm As frmAVCPrint
        Dim currenttab As String

        ' The form stays disabled while the printer dialog and preview are up, and it is
        ' re-enabled at the end whether or not the user pressed OK.
        Me.Enabled = False
        ' The dialog's result is kept in this form's DialogResult and compared below.
        Me.DialogResult = PrintDialog1.ShowDialog

        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            ' Only this handler hides the menu strip during printing; it is shown again after the
            ' preview returns.
            MenuStrip1.Visible = False
            PrintDialog1.PrintToFile = False
            PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
            ' Only the top, right and left margins are zeroed; the bottom margin keeps the
            ' printer's default.
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0

            ' A new owned print form is created for this job and disposed once it has printed.
            PrintFormAVCForm = New frmAVCPrint
            MyBase.AddOwnedForm(PrintFormAVCForm)
            PrintFormAVCForm.Show()

            currenttab = tcAVC6.SelectedTab.Name
            ' An outer tab that holds a nested tab control prints that control's selected inner
            ' tab. For example, with the AI tab selected and one of its scale tabs open, that
            ' scale tab's Name goes to SelectPage. Any other outer tab prints itself.
            Select Case currenttab
                Case "tpAVC6_AI" : PrintFormAVCForm.SelectPage(tcAVC6_aiScale.SelectedTab.Name) : PrintForm1.DocumentName = tcAVC6_aiScale.SelectedTab.Text
                Case "tpAVC6_AO" : PrintFormAVCForm.SelectPage(tcAVC6_AnalogOut.SelectedTab.Name) : PrintForm1.DocumentName = tcAVC6_AnalogOut.SelectedTab.Text
                Case "tpAVC6_Alarms" : PrintFormAVCForm.SelectPage(tcAVC6_Alarms.SelectedTab.Name) : PrintForm1.DocumentName = tcAVC6_Alarms.SelectedTab.Text
                Case "tpAVC6_CFM" : PrintFormAVCForm.SelectPage(tcAVC6_CFM.SelectedTab.Name) : PrintForm1.DocumentName = tcAVC6_CFM.SelectedTab.Text
                ' Like the other cases, this one uses the inner page's Text for the document title.
                Case "tpAVC6_HoodStateTable" : PrintFormAVCForm.SelectPage(tcAVC6_HoodStateTable.SelectedTab.Name) : PrintForm1.DocumentName = tcAVC6_HoodStateTable.SelectedTab.Text
                Case Else : PrintFormAVCForm.SelectPage(tcAVC6.SelectedTab.Name) : PrintForm1.DocumentName = tcAVC6.SelectedTab.Text
            End Select

            ' Current-page and summary printing go to preview. The all-pages and selected-pages
            ' handlers set PrintToPrinter themselves.
            PrintForm1.PrintAction = Drawing.Printing.PrintAction.PrintToPreview
            ' Only the print form's client area is printed, leaving out its title bar and borders.
            PrintForm1.Print(PrintFormAVCForm, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
            PrintFormAVCForm.Dispose()

            MenuStrip1.Visible = True
        End If

        Me.Enabled = True
        Me.Activate()

    End Sub


    Private Sub AllPagesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllPagesToolStripMenuItem.Click
        Dim PrintFormAVCForm As frmAVCPrint


        ' Print is called once per page, so each page becomes its own print job.
        Me.Enabled = False
        Me.DialogResult = PrintDialog1.ShowDialog

        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            PrintDialog1.PrintToFile = False
            PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0

            PrintFormAVCForm = New frmAVCPrint
            MyBase.AddOwnedForm(PrintFormAVCForm)
            PrintFormAVCForm.Show()

            ' PrintAction is set to print to the printer before the loop. A
            ' tab removed at load is not in TabPages and is not printed.
            PrintForm1.PrintAction = Drawing.Printing.PrintAction.PrintToPrinter
            ' Contains checks only the tab page's direct children, and the first matching nested
            ' control wins. A page whose nested control is not a direct child falls through to the
            ' Else branch and prints as a single page.
            For Each p As TabPage In tcAVC6.TabPages
                'if the current page is the AI Scale page
                If p.Controls.Contains(tcAVC6_aiScale) Then
                    For Each page As TabPage In tcAVC6_aiScale.TabPages
                        PrintFormAVCForm.SelectPage(page.Name)
                        PrintForm1.DocumentName = page.Text
                        PrintForm1.Print(PrintFormAVCForm, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
                        PrintFormAVCForm.resetVisibility()
                    Next
                ElseIf p.Controls.Contains(tcAVC6_Alarms) Then
                    For Each page As TabPage In tcAVC6_Alarms.TabPages
                        PrintFormAVCForm.SelectPage(page.Name)
                        PrintForm1.DocumentName = page.Text
                        PrintForm1.Print(PrintFormAVCForm, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
                        PrintFormAVCForm.resetVisibility()
                    Next
                ElseIf p.Controls.Contains(tcAVC6_AnalogOut) Then
                    For Each page As TabPage In tcAVC6_AnalogOut.TabPages
                        PrintFormAVCForm.SelectPage(page.Name)
                        PrintForm1.DocumentName = page.Text
                        PrintForm1.Print(PrintFormAVCForm, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
                        PrintFormAVCForm.resetVisibility()
                    Next
                ElseIf p.Controls.Contains(tcAVC6_CFM) Then
                    For Each page As TabPage In tcAVC6_CFM.TabPages
                        PrintFormAVCForm.SelectPage(page.Name)
                        PrintForm1.DocumentName = page.Text
                        PrintForm1.Print(PrintFormAVCForm, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
                        PrintFormAVCForm.resetVisibility()
                    Next
                ElseIf p.Controls.Contains(tcAVC6_HoodStateTable) Then
                    For Each page As TabPage In tcAVC6_HoodStateTable.TabPages
                        PrintFormAVCForm.SelectPage(page.Name)
                        PrintForm1.DocumentName = page.Text
                        PrintForm1.Print(PrintFormAVCForm, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
                        PrintFormAVCForm.resetVisibility()
                    Next
                Else
                    PrintFormAVCForm.SelectPage(p.Name)
                    PrintForm1.DocumentName = p.Text
                    PrintForm1.Print(PrintFormAVCForm, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
                    PrintFormAVCForm.resetVisibility()
                End If
                ' A further resetVisibility runs after each outer page, so the last page of a
                ' nested group, or a single page, gets a second call.
                PrintFormAVCForm.resetVisibility()
            Next

            PrintFormAVCForm.Dispose()

        End If

        Me.Enabled = True
        Me.Activate()

    End Sub


    Private Sub SelectPagesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectPagesToolStripMenuItem.Click

        Dim select_pages As frmSelectAVCFormsToPrint
        Dim PrintFormAVCForm As frmAVCPrint


        select_pages = New frmSelectAVCFormsToPrint
        MyBase.AddOwnedForm(select_pages)
        ' ShowDialog blocks until the selection form closes; the shared printSelectedPages flag
        ' and pageList are read only afterwards.
        select_pages.ShowDialog()

        If printSelectedPages Then
            ' The flag is cleared at once, so a later use of the selector prints only if the flag
            ' is set again.
            printSelectedPages = False

            Me.DialogResult = PrintDialog1.ShowDialog

            If Me.DialogResult = Windows.Forms.DialogResult.OK Then
                ' Unlike the other print handlers, this one disables the form only after the
                ' printer dialog returns OK, and it re-enables the form inside that branch.
                Me.Enabled = False
                PrintDialog1.PrintToFile = False
                PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
                PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
                PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
                PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0

                PrintFormAVCForm = New frmAVCPrint
                MyBase.AddOwnedForm(PrintFormAVCForm)
                PrintFormAVCForm.Show()

                ' Each job prints to the printer and is titled by its page's Text.
                PrintForm1.PrintAction = Drawing.Printing.PrintAction.PrintToPrinter
                For Each p As TabPage In pageList
                    PrintFormAVCForm.SelectPage(p.Name)
                    PrintForm1.DocumentName = p.Text
                    PrintForm1.Print(PrintFormAVCForm, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
                    PrintFormAVCForm.resetVisibility()
                Next

                ' pageList is emptied after printing, so the pages picked this time are not
                ' printed again by the next selection.
                pageList.Clear()
                PrintFormAVCForm.Dispose()
                Me.Enabled = True
            End If
        End If

        ' The selector form is disposed whether or not anything was printed.
        select_pages.Dispose()
        Me.Activate()

    End Sub


    Private Sub ConfigurationSummaryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigurationSummaryToolStripMenuItem.Click

        Dim PrintFormAVCForm As frmAVCPrint


        Me.Enabled = False
        Me.DialogResult = PrintDialog1.ShowDialog
        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            PrintDialog1.PrintToFile = False
            PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0

            PrintFormAVCForm = New frmAVCPrint
            MyBase.AddOwnedForm(PrintFormAVCForm)
            PrintFormAVCForm.Show()

            ' SelectPage gets a fixed name here rather than the Name of a tab page.
            PrintFormAVCForm.SelectPage("Configuration Summary")                    'Adds the Configuration Summary
            PrintForm1.PrintAction = Drawing.Printing.PrintAction.PrintToPreview
            PrintForm1.Print(PrintFormAVCForm, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
            PrintFormAVCForm.resetVisibility()
            PrintFormAVCForm.Dispose()
        End If

        Me.Enabled = True
        Me.Activate()
    End Sub

#End Region

    Private Sub ViewHelpInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewHelpInformationToolStripMenuItem.Click
        createHelpScreen(Me)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim clone As frmAVCCloner

        clone = New frmAVCCloner
        MyBase.AddOwnedForm(clone)
        ' The cloner is shown modally; once closed, it is removed from this form's owned forms and
        ' disposed.
        clone.ShowDialog()
        MyBase.RemoveOwnedForm(clone)
        clone.Dispose()
    End Sub



End Class
