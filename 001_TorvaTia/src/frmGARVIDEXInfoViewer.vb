''' <summary>
''' This form edits a copy of five device-info text fields taken from frmGARVIDEXViewer, and on
''' output writes them back to that form and runs that form's output-file handler. Menu items either
''' set a shared flag and close, open About or help screens, or print a page of a temporary
''' frmGARVIDEXPrint form to a preview. Every close passes through FormClosing, which calls
''' restartOnClose unless progRestart is True.
''' </summary>
Public Class frmGARVIDEXInfoViewer

    Private Sub MainMenuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainMenuToolStripMenuItem.Click
        ' The flag is set before Close, so its value is already in place when FormClosing runs.
        MainMenu = True
        Me.Close()
    End Sub
    '==============================================================================================
    Private Sub ConvertNewFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConvertNewFileToolStripMenuItem.Click
        ' Same pattern as the main-menu item: flag first, then Close, so FormClosing runs with the
        ' flag already set.
        AnotherFile = True
        Me.Close()
    End Sub
    '==============================================================================================
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Sets no flag, so whatever runs on close sees the flags as they were.
        Me.Close()
    End Sub
    '==============================================================================================
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        createAboutScreen(Me)
    End Sub
    '==============================================================================================
    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click

    End Sub
    '==============================================================================================
    Private Sub frmGARVIDEXInfoViewer_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' restartOnClose is handed the closing event args; it is skipped entirely when progRestart
        ' is True.
        If progRestart = False Then
            restartOnClose(e)
        End If
    End Sub
    '==============================================================================================
    Private Sub frmGARVIDEXInfoViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Values are copied from frmGARVIDEXViewer once, on load; edits here do not reach it until they
        ' are copied back.
        With frmGARVIDEXViewer
            tbGARVIDEX6_DevTagString.Text = .tbGARVIDEX6_DevTagString.Text
            tbGARVIDEX6_BTTagNumber.Text = .tbGARVIDEX6_BTTagNumber.Text
            tbGARVIDEX6_macAddress.Text = .tbGARVIDEX6_macAddress.Text
            tbGARVIDEX6_BACnetDeviceObjectName.Text = .tbGARVIDEX6_BACnetDeviceObjectName.Text
            tbGARVIDEX6_BACnetDeviceObjectDescription.Text = .tbGARVIDEX6_BACnetDeviceObjectDescription.Text
        End With

    End Sub
    '==============================================================================================
    Private Sub btnCreateOutputFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateOutputFile.Click
        ' The edited values must be written back before the viewer's handler is called below,
        ' otherwise it would build the file from its old field values.
        With frmGARVIDEXViewer
            .tbGARVIDEX6_DevTagString.Text = tbGARVIDEX6_DevTagString.Text
            .tbGARVIDEX6_BTTagNumber.Text = tbGARVIDEX6_BTTagNumber.Text
            .tbGARVIDEX6_macAddress.Text = tbGARVIDEX6_macAddress.Text
            .tbGARVIDEX6_BACnetDeviceObjectName.Text = tbGARVIDEX6_BACnetDeviceObjectName.Text
            .tbGARVIDEX6_BACnetDeviceObjectDescription.Text = tbGARVIDEX6_BACnetDeviceObjectDescription.Text
        End With
        ' The original sender and event args are passed through unchanged to the viewer's own
        ' click handler.
        frmGARVIDEXViewer.btnCreateOutputFile_Click(sender, e)

    End Sub
    '==============================================================================================
    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        ' The form stays disabled while the dialog and preview are open and is re-enabled at the
        ' end on both the OK and cancel paths.
        Me.Enabled = False
        ' The result is stored in this form's own DialogResult property and then tested.
        DialogResult = PrintDialog1.ShowDialog
        If DialogResult = Windows.Forms.DialogResult.OK Then
            ' Hidden only for the printing step and made visible again once the preview returns.
            MenuStrip1.Visible = False
            PrintDialog1.PrintToFile = False
            PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
            ' Top, right and left margins are zeroed; the bottom margin keeps the printer's
            ' default.
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0
            Dim anotherForm As New frmGARVIDEXPrint
            Me.AddOwnedForm(anotherForm)
            ' The form is shown before printing because PrintForm captures the form as it is drawn
            ' on screen.
            anotherForm.Show()
            anotherForm.SelectPage("User Info")
            PrintForm1.PrintAction = Drawing.Printing.PrintAction.PrintToPreview
            ' ClientAreaOnly leaves out the title bar and borders of the captured form.
            PrintForm1.Print(anotherForm, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
            ' Disposed right after the preview, so each print builds a fresh frmGARVIDEXPrint.
            anotherForm.Dispose()
            MenuStrip1.Visible = True
        End If
        Me.Enabled = True
        Me.Activate()
    End Sub
    '==============================================================================================
    Private Sub ConfigurationSummaryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigurationSummaryToolStripMenuItem.Click
        Me.Enabled = False
        DialogResult = PrintDialog1.ShowDialog
        ' Same flow as the Print item, but it selects "Configuration Summary", leaves the menu
        ' strip visible, and calls resetVisibility before disposing.
        If DialogResult = Windows.Forms.DialogResult.OK Then
            PrintDialog1.PrintToFile = False
            PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0
            Dim anotherForm As New frmGARVIDEXPrint
            Me.AddOwnedForm(anotherForm)
            anotherForm.Show()
            anotherForm.SelectPage("Configuration Summary")
            PrintForm1.PrintAction = Drawing.Printing.PrintAction.PrintToPreview
            PrintForm1.Print(anotherForm, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
            anotherForm.resetVisibility()
            anotherForm.Dispose()
        End If
        Me.Enabled = True
        Me.Activate()
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so no event in this class runs it.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub ViewHelpInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewHelpInformationToolStripMenuItem.Click
        ' Receives this form as its argument, as createAboutScreen does.
        createHelpScreen(Me)
    End Sub
End Class
