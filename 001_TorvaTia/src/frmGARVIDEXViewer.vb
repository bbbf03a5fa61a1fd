Partial Public Class frmGARVIDEXViewer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The flag is set before Close so it is already in place when FormClosing runs restartOnClose.
    ''' Main Menu does the same with MainMenu, while Exit closes with neither flag set.
    ''' </summary>
    Private Sub ConvertNewFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConvertNewFileToolStripMenuItem.Click
        AnotherFile = True
        Close()
    End Sub

    Private Sub MainMenuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainMenuToolStripMenuItem.Click
        MainMenu = True
        Close()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        createAboutScreen(Me)
    End Sub

    Private Sub ViewHelpInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewHelpInformationToolStripMenuItem.Click
        createHelpScreen(Me)
    End Sub

    Private Sub frmGARVIDEXViewer_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Runs every time the form gains focus, including on return from the about, help and print
        ' forms.
        activateCheckOptions(Me)
    End Sub

    Private Sub frmGARVIDEXViewer_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' As in the other forms, a close is routed through restartOnClose unless progRestart is
        ' already set.
        If Not progRestart Then restartOnClose(e)
    End Sub

    ''' <summary>
    ''' Declared Friend, so code elsewhere in the assembly can call it directly as well as through
    ''' the button.
    ''' </summary>
    Friend Sub btnCreateOutputFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateOutputFile.Click

        ' The dialog opens in the Custom Configuration Files folder under the program folder and
        ' lists only .garvidex6 files.
        SaveFileDialog1.InitialDirectory = Application.StartupPath() & "\Custom Configuration Files"
        SaveFileDialog1.Filter = "(*.garvidex6)|*.garvidex6"
        ' The proposed name is UserFilePath with its last extension removed, e.g.
        ' C:\data\duct.garvidex gives C:\data\duct, and the dialog appends .garvidex6 from the
        ' filter. UserFilePath must contain a dot, since LastIndexOf returns -1 otherwise and
        ' Substring throws.
        SaveFileDialog1.FileName = UserFilePath.Substring(0, UserFilePath.LastIndexOf("."))

        ' Cancelling leaves without writing anything or showing any message.
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        ' Any exception from writing is reported with a generic error box and is not rethrown. The
        ' success message is then skipped.
        Try
            GARVIDEXCreateViewerConfigFile()
        Catch ex As Exception
            MsgBox("An error occurred while saving the file. Please try again.", MsgBoxStyle.Critical, "ERROR")
            Exit Sub
        End Try

        MsgBox("Configuration file updated successfully.")

    End Sub

    Private Sub cbEncryptOutputFile_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbEncryptOutputFile.CheckedChanged
        ' CheckState is stored in the setting and saved at once, so the choice survives a restart;
        ' Load assigns it back to the box.
        My.Settings.EncryptOutputFile = cbEncryptOutputFile.CheckState
        My.Settings.Save()
    End Sub

    Private Sub frmGARVIDEXViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        enableBoxes(Me)

        ' A form taller than the primary screen's working area is shrunk to that height, keeping
        ' its width.
        If Screen.PrimaryScreen.WorkingArea.Height < Me.Height Then
            Me.Size = New Point(Me.Width, Screen.PrimaryScreen.WorkingArea.Height)
        End If

        cbEncryptOutputFile.CheckState = My.Settings.EncryptOutputFile

        ' The LFEC tab page is removed at every access level except 1. AllPages walks TabPages, so
        ' it skips that page too.
        If Not My.Settings.UserAccessLevel = 1 Then
            tcGARVIDEX6.TabPages.Remove(tpGARVIDEX6_LFEC)
        End If

    End Sub

#Region "PRINTING"
    Private Sub CurrentPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentPageToolStripMenuItem.Click
        ' The form stays disabled while the dialog and preview run, and is re-enabled after either
        ' result.
        Me.Enabled = False

        DialogResult = PrintDialog1.ShowDialog()
        If DialogResult = Windows.Forms.DialogResult.OK Then

            ' The menu strip is hidden for the duration of the print and shown again once the
            ' print form is disposed.
            MenuStrip1.Visible = False
            PrintDialog1.PrintToFile = False
            PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0

            Dim tp = New frmGARVIDEXPrint
            AddOwnedForm(tp)
            tp.Show()

            ' Two top-level tabs hold nested tab controls. For them the inner selected page is
            ' printed and named, e.g. on tpGARVIDEX6_CFM the page chosen in tcGARVIDEX6_CFM; any
            ' other tab prints itself. The page name chooses what frmGARVIDEXPrint shows, and the
            ' tab text becomes the document name.
            Select Case tcGARVIDEX6.SelectedTab.Name
                Case "tpAVC6_AO"
                    tp.SelectPage(tcGARVIDEX6_AnalogOut.SelectedTab.Name)
                    PrintForm1.DocumentName = tcGARVIDEX6_AnalogOut.SelectedTab.Text
                Case "tpGARVIDEX6_CFM"
                    tp.SelectPage(tcGARVIDEX6_CFM.SelectedTab.Name)
                    PrintForm1.DocumentName = tcGARVIDEX6_CFM.SelectedTab.Text
                Case Else
                    tp.SelectPage(tcGARVIDEX6.SelectedTab.Name)
                    PrintForm1.DocumentName = tcGARVIDEX6.SelectedTab.Text
            End Select

            PrintForm1.PrintAction = Printing.PrintAction.PrintToPreview
            ' FullWindow captures the print form's whole window, and PrintToPreview sends the
            ' image to a preview instead of the printer.
            PrintForm1.Print(tp, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.FullWindow)

            tp.Dispose()
            MenuStrip1.Visible = True
        End If
        Me.Enabled = True
        Activate()
    End Sub

    Private Sub AllPagesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllPagesToolStripMenuItem.Click
        Me.Enabled = False
        DialogResult = PrintDialog1.ShowDialog()

        If DialogResult = Windows.Forms.DialogResult.OK Then

            PrintDialog1.PrintToFile = False
            PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0

            Dim tp = New frmGARVIDEXPrint
            AddOwnedForm(tp)
            tp.Show()
            ' Unlike the single-page print, these pages go straight to the printer, with one Print
            ' call per page.
            PrintForm1.PrintAction = Printing.PrintAction.PrintToPrinter

            ' Each top-level page is printed unless it contains one of the nested tab controls;
            ' then each page of that control is printed in its place. resetVisibility after each
            ' print restores the print form before the next SelectPage.
            For Each page As TabPage In tcGARVIDEX6.TabPages
                If page.Controls.Contains(tcGARVIDEX6_AnalogOut) Then
                    For Each pg As TabPage In tcGARVIDEX6_AnalogOut.TabPages
                        tp.SelectPage(pg.Name)
                        PrintForm1.DocumentName = pg.Text
                        PrintForm1.Print(tp, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
                        tp.resetVisibility()
                    Next
                ElseIf page.Controls.Contains(tcGARVIDEX6_CFM) Then
                    For Each pg As TabPage In tcGARVIDEX6_CFM.TabPages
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
            Next

            tp.Dispose()
        End If
        Me.Enabled = True
        Activate()
    End Sub

    Private Sub SelectPagesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectPagesToolStripMenuItem.Click

        ' After the modal selection form closes, printSelectedPages decides whether anything is
        ' printed and pageList supplies the pages. Each item needs a Name and a Text.
        Dim scp = New frmSelectGARVIDEXFormsToPrint
        AddOwnedForm(scp)
        scp.ShowDialog()

        If printSelectedPages = True Then
            ' The flag is cleared at once, so a later click does not print without a new
            ' selection.
            printSelectedPages = False
            DialogResult = PrintDialog1.ShowDialog()

            If DialogResult = Windows.Forms.DialogResult.OK Then

                ' Here the form is disabled only after the print dialog returns OK, and it is
                ' re-enabled inside the same branch.
                Me.Enabled = False
                PrintDialog1.PrintToFile = False
                PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
                PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
                PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
                PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0

                Dim tp = New frmGARVIDEXPrint
                AddOwnedForm(tp)
                tp.Show()
                PrintForm1.PrintAction = Printing.PrintAction.PrintToPrinter

                For Each page In pageList
                    tp.SelectPage(page.Name)
                    PrintForm1.DocumentName = page.Text
                    PrintForm1.Print(tp, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
                    tp.resetVisibility()
                Next

                ' pageList is emptied only after a printed run; if the print dialog is cancelled
                ' its items stay in place.
                pageList.Clear()
                tp.Dispose()
                Me.Enabled = True
            End If
        End If
        ' The selection form is disposed whether or not anything was printed.
        scp.Dispose()
        Activate()
    End Sub

    Private Sub ConfigurationSummaryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigurationSummaryToolStripMenuItem.Click
        Me.Enabled = False

        DialogResult = PrintDialog1.ShowDialog
        If DialogResult = Windows.Forms.DialogResult.OK Then
            PrintDialog1.PrintToFile = False
            PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0

            Dim GARVIDEXprint As New frmGARVIDEXPrint
            AddOwnedForm(GARVIDEXprint)
            GARVIDEXprint.Show()
            GARVIDEXprint.SelectPage("Configuration Summary")
            PrintForm1.PrintAction = Drawing.Printing.PrintAction.PrintToPreview
            ' Scrollable captures the whole scrollable area of the summary page rather than only
            ' the visible window, and the result goes to preview.
            PrintForm1.Print(GARVIDEXprint, PowerPacks.Printing.PrintForm.PrintOption.Scrollable)
            GARVIDEXprint.resetVisibility()
            GARVIDEXprint.Dispose()
        End If
        Me.Enabled = True
        Me.Activate()
    End Sub
#End Region

End Class
