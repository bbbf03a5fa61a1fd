' Event handlers for the converter form: restoring and saving user settings, mirroring tab
' selection between the two parallel tab sets, saving the configuration file, menu navigation and
' printing. Settings are written to My.Settings as soon as a checkbox changes, and every tab-sync
' handler reads SyncPages at the moment of the click. All four print handlers follow the same
' sequence: show PrintDialog1 and copy its settings into PrintForm1 with zeroed margins. They then
' open an owned frmGARVIDEXPrint, call SelectPage with a tab name, print it and dispose it.
' Navigation menu items set the AnotherFile or MainMenu flag before calling Close, so the flag is
' already set when FormClosing runs.
Partial Public Class frmGARVIDEXConverter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every activation, including the explicit Activate() calls at the end of each print
    ''' handler, so activateCheckOptions is applied again whenever focus returns to the form.
    ''' </summary>
    Private Sub frmGARVIDEXConverter_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        activateCheckOptions(Me)
    End Sub

    Private Sub frmGARVIDEXConverter_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' restartOnClose receives the closing event args only while progRestart is False;
        ' otherwise the close goes ahead without that call.
        If progRestart = False Then
            restartOnClose(e)
        End If
    End Sub

    Private Sub frmGARVIDEXConverter_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' firstLoad is set before enableBoxes runs, so anything enableBoxes checks already sees
        ' True.
        Me.firstLoad = True

        enableBoxes(Me)

        ' Keeps the window on screen by shrinking only its height to the primary working area,
        ' e.g. a 1100-pixel form on a 1040-pixel working area becomes 1040 high with the same
        ' width.
        If Screen.PrimaryScreen.WorkingArea.Height < Height Then
            Me.Size = New Point(Me.Width, Screen.PrimaryScreen.WorkingArea.Height)
        End If

        ' Setting CheckState here can raise CheckedChanged, which writes the same value straight
        ' back to My.Settings.
        cbSyncPages.CheckState = My.Settings.SyncPages
        cbEncryptOutputFile.CheckState = My.Settings.EncryptOutputFile

    End Sub

    Friend Sub btnCreateOutputFile_Click(sender As Object, e As EventArgs) Handles btnCreateOutputFile.Click
        SaveFileDialog1.InitialDirectory = Application.StartupPath & "\Custom Configuration Files"
        SaveFileDialog1.Filter = "(*.garvidex6)|*.garvidex6"
        SaveFileDialog1.FileName = UserFilePath.Substring(0, UserFilePath.Length - ".garvidex".Length)
        ' Cancelling the dialog leaves the file untouched and shows no message.
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        ' Any exception from GARVIDEXCreateConfigFile shows one generic error and returns before
        ' the success message.
        Try
            GARVIDEXCreateConfigFile()
        Catch ex As Exception
            MsgBox("An error occurred while saving the file. Please try again.", MsgBoxStyle.Critical, "ERROR")
            Exit Sub
        End Try

        MsgBox("Configuration file updated successfully.")
    End Sub

    Private Sub tcGARVIDEX3_Click(sender As Object, e As EventArgs) Handles tcGARVIDEX3.Click
        ' With sync on, the other tab set jumps to the same index, so both sets must keep their
        ' pages in the same order and count. Index 1 and index 3 host nested tab controls, so
        ' their inner selection is copied as well.
        If My.Settings.SyncPages = CheckState.Checked Then
            tcGARVIDEX6.SelectedTab = tcGARVIDEX6.TabPages(tcGARVIDEX3.SelectedIndex)
            Select Case tcGARVIDEX3.SelectedIndex
                Case 1
                    tcGARVIDEX6_AnalogOut.SelectedTab = tcGARVIDEX6_AnalogOut.TabPages(tcGARVIDEX3_AnalogOut.SelectedIndex)
                Case 3
                    tcGARVIDEX6_CFM.SelectedTab = tcGARVIDEX6_CFM.TabPages(tcGARVIDEX3_CFM.SelectedIndex)
            End Select
        End If
    End Sub

    Private Sub tcGARVIDEX6_Click(sender As Object, e As EventArgs) Handles tcGARVIDEX6.Click
        ' Mirror of the tcGARVIDEX3 handler in the opposite direction; the same index alignment
        ' between the two sets is required.
        If My.Settings.SyncPages = CheckState.Checked Then
            tcGARVIDEX3.SelectedTab = tcGARVIDEX3.TabPages(tcGARVIDEX6.SelectedIndex)
            Select Case tcGARVIDEX6.SelectedIndex
                Case 1
                    tcGARVIDEX3_AnalogOut.SelectedTab = tcGARVIDEX3_AnalogOut.TabPages(tcGARVIDEX6_AnalogOut.SelectedIndex)
                Case 3
                    tcGARVIDEX3_CFM.SelectedTab = tcGARVIDEX3_CFM.TabPages(tcGARVIDEX6_CFM.SelectedIndex)
            End Select
        End If
    End Sub

    Private Sub cbSyncPages_CheckedChanged(sender As Object, e As EventArgs) Handles cbSyncPages.CheckedChanged
        ' Persisted immediately, so the sync handlers pick up the new value on the very next
        ' click.
        My.Settings.SyncPages = cbSyncPages.CheckState
    End Sub

    Private Sub tcGARVIDEX3_AnalogOut_Click(sender As Object, e As EventArgs) Handles tcGARVIDEX3_AnalogOut.Click
        ' Inner analog-out tabs are synced by index alone, so both inner controls need matching
        ' page order.
        If My.Settings.SyncPages = CheckState.Checked Then
            tcGARVIDEX6_AnalogOut.SelectedTab = tcGARVIDEX6_AnalogOut.TabPages(tcGARVIDEX3_AnalogOut.SelectedIndex)
        End If
    End Sub

    Private Sub tcGARVIDEX3_CFM_Click(sender As Object, e As EventArgs) Handles tcGARVIDEX3_CFM.Click
        If My.Settings.SyncPages = CheckState.Checked Then
            tcGARVIDEX6_CFM.SelectedTab = tcGARVIDEX6_CFM.TabPages(tcGARVIDEX3_CFM.SelectedIndex)
        End If
    End Sub

    Private Sub tcGARVIDEX6_AnalogOut_Click(sender As Object, e As EventArgs) Handles tcGARVIDEX6_AnalogOut.Click
        If My.Settings.SyncPages = CheckState.Checked Then
            tcGARVIDEX3_AnalogOut.SelectedTab = tcGARVIDEX3_AnalogOut.TabPages(tcGARVIDEX6_AnalogOut.SelectedIndex)
        End If
    End Sub

    Private Sub tcGARVIDEX6_CFM_Click(sender As Object, e As EventArgs) Handles tcGARVIDEX6_CFM.Click
        If My.Settings.SyncPages = CheckState.Checked Then
            tcGARVIDEX3_CFM.SelectedTab = tcGARVIDEX3_CFM.TabPages(tcGARVIDEX6_CFM.SelectedIndex)
        End If
    End Sub

    Private Sub cbEncryptOutputFile_CheckedChanged(sender As Object, e As EventArgs) Handles cbEncryptOutputFile.CheckedChanged
        My.Settings.EncryptOutputFile = cbEncryptOutputFile.CheckState
    End Sub

    Private Sub ConvertNewFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConvertNewFileToolStripMenuItem.Click
        ' The flag is set before Close so that the FormClosing handler already sees it.
        AnotherFile = True
        Me.Close()
    End Sub

    Private Sub MainMenuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MainMenuToolStripMenuItem.Click
        MainMenu = True
        Me.Close()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        createAboutScreen(Me)
    End Sub

    Private Sub HelpToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HelpToolStripMenuItem.Click

    End Sub

    Private Sub CurrentPageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CurrentPageToolStripMenuItem.Click

        ' The form stays disabled while the print dialog and the print run, and is re-enabled at
        ' the end whether or not printing happened.
        Me.Enabled = False
        DialogResult = PrintDialog1.ShowDialog()

        If DialogResult = DialogResult.OK Then
            ' The menu strip is hidden for the duration of the print and shown again once
            ' printForm has been disposed.
            MenuStrip1.Visible = False

            PrintDialog1.PrintToFile = False
            ' Only the top, right and left margins are set to zero; the bottom margin keeps the
            ' printer's value.
            PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0
            Dim printForm As frmGARVIDEXPrint = New frmGARVIDEXPrint
            AddOwnedForm(printForm)
            printForm.Show()

            'If the window is one of the tab splitter control windows
            Select Case tcGARVIDEX6.SelectedTab.Name
                Case "tpGARVIDEX6_AO"
                    printForm.SelectPage(tcGARVIDEX6_AnalogOut.SelectedTab.Name)
                    PrintForm1.DocumentName = tcGARVIDEX6_AnalogOut.SelectedTab.Text
                Case "tpGARVIDEX6_CFM"
                    printForm.SelectPage(tcGARVIDEX6_CFM.SelectedTab.Name)
                    PrintForm1.DocumentName = tcGARVIDEX6_CFM.SelectedTab.Text
                Case Else
                    printForm.SelectPage(tcGARVIDEX6.SelectedTab.Name)
                    PrintForm1.DocumentName = tcGARVIDEX6.SelectedTab.Text
            End Select


            ' Current-page and summary printing go to preview. The all-pages and selected-pages
            ' handlers set PrintToPrinter themselves.
            PrintForm1.PrintAction = Printing.PrintAction.PrintToPreview

            PrintForm1.Print(printForm, 4)

            printForm.Dispose()

            MenuStrip1.Visible = True
        End If

        Me.Enabled = True
        Activate()
    End Sub

    Private Sub AllPagesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AllPagesToolStripMenuItem.Click

        ' Same setup as the current-page handler, but output goes straight to the printer instead
        ' of to preview.
        Me.Enabled = False
        DialogResult = PrintDialog1.ShowDialog()

        If DialogResult = DialogResult.OK Then
            PrintDialog1.PrintToFile = False
            PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0
            Dim printForm As frmGARVIDEXPrint = New frmGARVIDEXPrint
            AddOwnedForm(printForm)
            printForm.Show()
            PrintForm1.PrintAction = Printing.PrintAction.PrintToPrinter

            ' Container pages that hold a nested tab control are not printed themselves; each of
            ' their inner pages is printed instead, e.g. a container with four inner tabs yields
            ' four print jobs.
            For Each page As TabPage In tcGARVIDEX6.TabPages
                If page.Controls.Contains(tcGARVIDEX6_AnalogOut) Then
                    For Each subPage As TabPage In tcGARVIDEX6_AnalogOut.TabPages
                        printForm.SelectPage(subPage.Name)
                        PrintForm1.DocumentName = subPage.Text
                        PrintForm1.Print(printForm, 4)
                        printForm.resetVisibility()
                    Next
                ElseIf page.Controls.Contains(tcGARVIDEX6_CFM) Then
                    For Each subPage As TabPage In tcGARVIDEX6_CFM.TabPages
                        printForm.SelectPage(subPage.Name)
                        PrintForm1.DocumentName = subPage.Text
                        PrintForm1.Print(printForm, 4)
                        printForm.resetVisibility()
                    Next
                Else
                    printForm.SelectPage(page.Name)
                    PrintForm1.DocumentName = page.Text
                    PrintForm1.Print(printForm, 4)
                    printForm.resetVisibility()
                End If
                ' Visibility on printForm is reset once more after each top-level page, on top of
                ' the reset after every single print.
                printForm.resetVisibility()
            Next
            printForm.Dispose()

        End If

        Me.Enabled = True
        Activate()
    End Sub

    Private Sub SelectPagesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SelectPagesToolStripMenuItem.Click
        Dim frmSelectForms As frmSelectGARVIDEXFormsToPrint = New frmSelectGARVIDEXFormsToPrint
        AddOwnedForm(frmSelectForms)
        frmSelectForms.ShowDialog()

        ' Printing goes ahead only if printSelectedPages is True once the selection dialog closes;
        ' the flag is cleared at once, so the next use of this menu starts from False.
        If printSelectedPages = True Then
            printSelectedPages = False

            DialogResult = PrintDialog1.ShowDialog()


            If DialogResult = DialogResult.OK Then
                Me.Enabled = False

                PrintDialog1.PrintToFile = False
                PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
                PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
                PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
                PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0
                Dim printForm As frmGARVIDEXPrint = New frmGARVIDEXPrint
                AddOwnedForm(printForm)
                printForm.Show()
                PrintForm1.PrintAction = Printing.PrintAction.PrintToPrinter


                ' Pages print in pageList order, each named after its page.
                For Each page As TabPage In pageList
                    printForm.SelectPage(page.Name)
                    PrintForm1.DocumentName = page.Text
                    PrintForm1.Print(printForm, 4)
                    printForm.resetVisibility()
                Next

                ' pageList is emptied only after a successful print run, so the next selection
                ' starts from an empty list.
                pageList.Clear()

                printForm.Dispose()

                Me.Enabled = True
            End If
        End If
        ' The selection form is disposed on every path, whether or not anything was printed.
        frmSelectForms.Dispose()
        Activate()
    End Sub

    Private Sub cbAVC6_actuatorType_MouseEnter(sender As Object, e As EventArgs) Handles cbGARVIDEX6_actuatorType.MouseEnter
        ' Static keeps one ToolTip instance for the life of the form, created on the first hover,
        ' and SetToolTip replaces its text instead of stacking new tooltips.
        Static tt As ToolTip = New ToolTip

        tt.SetToolTip(cbGARVIDEX6_actuatorType, "Actuator Types are: " & vbNewLine &
                      "02: FLP, 0-10V, 2s" & vbNewLine &
                      "03: FLP, 2-10V, 2s" & vbNewLine &
                      "04: FSP, 0-10V, 2s" & vbNewLine &
                      "05: FSP, 2-10V, 2s" & vbNewLine &
                      "07: FLP, 2-10V, 21s")
    End Sub

    Private Sub tbAVC6_ModelOptions_MouseEnter(sender As Object, e As EventArgs) Handles tbGARVIDEX6_ModelOptions.MouseEnter
        ' Same single reused ToolTip pattern as the actuator-type box, but with its own static
        ' instance.
        Static tt As ToolTip = New ToolTip

        tt.SetToolTip(tbGARVIDEX6_ModelOptions, "Options are:" & vbNewLine &
                      "BLANK: No Options" & vbNewLine &
                      "A: AccuNet" & vbNewLine &
                      "B: BACnet MS/TP" & vbNewLine &
                      "F: Flanges" & vbNewLine &
                      "I: Insulation" & vbNewLine &
                      "S: Tight Shut-Off" & vbNewLine &
                      "W: Wireless Bluetooth")
    End Sub

    Private Sub ConfigurationSummaryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConfigurationSummaryToolStripMenuItem.Click

        Me.Enabled = False
        DialogResult = PrintDialog1.ShowDialog()

        If DialogResult = DialogResult.OK Then
            PrintDialog1.PrintToFile = False
            PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0
            Dim printForm As frmGARVIDEXPrint = New frmGARVIDEXPrint
            AddOwnedForm(printForm)
            printForm.Show()

            ' The summary is chosen by a fixed page name rather than by a tab selection, and it is
            ' sent to preview like the current page.
            printForm.SelectPage("Configuration Summary")

            PrintForm1.PrintAction = Printing.PrintAction.PrintToPreview
            PrintForm1.Print(printForm, 4)
            printForm.resetVisibility()
            printForm.Dispose()
        End If

        Me.Enabled = True
        Activate()
    End Sub

    Private Sub ViewHelpInformationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewHelpInformationToolStripMenuItem.Click
        createHelpScreen(Me)
    End Sub

End Class
