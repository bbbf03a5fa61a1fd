''' <summary>
''' A form that mirrors seven device fields (tag string, tag number, MAC address, BACnet object name
''' and description, two valve ids) from frmAVR6Viewer so the user can edit them. Load copies the
''' values in from the viewer, and the output button copies them back before running the viewer's
''' own output-file handler. Menu items set the shared AnotherFile or MainMenu flags and then close,
''' so each close passes through the FormClosing check. The print items open a frmAVCPrint page on
''' one named page and send it to print preview.
''' </summary>
Public Class frmAVR6InfoViewer

    ''' <summary>
    ''' The closing event args are handed to the shared routine, so that routine decides what
    ''' happens with this close.
    ''' </summary>
    Private Sub frmAVCInfoViewer_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If progRestart = False Then 'unless the program is restarting, ensure that it really wants to close
            restartOnClose(e)
        End If
    End Sub

    Private Sub ConvertNewFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConvertNewFileToolStripMenuItem.Click
        ' The flag is set before Close so it is already in place when the FormClosing handler and
        ' later code run.
        AnotherFile = True
        Me.Close()
    End Sub

    Private Sub MainMenuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainMenuToolStripMenuItem.Click
        MainMenu = True
        Me.Close()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Exit sets neither AnotherFile nor MainMenu before closing.
        Me.Close()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Public_Functions.createAboutScreen(Me)
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click

    End Sub

    Private Sub btnCreateOutputFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateOutputFile.Click
        ' Edited values must be pushed back before the call below, because that handler works from
        ' the viewer's own text boxes; reversing the order would write the old values.
        With frmAVR6Viewer
            .tbAVC6_DevTagString.Text = tbAVC6_DevTagString.Text
            .tbAVC6_BTTagNumber.Text = tbAVC6_BTTagNumber.Text
            .tbAVC6_macAddress.Text = tbAVC6_macAddress.Text
            .tbAVC6_BACnetDeviceObjectName.Text = tbAVC6_BACnetDeviceObjectName.Text
            .tbAVC6_BACnetDeviceObjectDescription.Text = tbAVC6_BACnetDeviceObjectDescription.Text
            .tbAVC6_vlvId1.Text = tbAVC6_vlvId1.Text
            .tbAVC6_vlvId2.Text = tbAVC6_vlvId2.Text
        End With
        ' The viewer's click handler is called directly with this form's sender and event args.
        frmAVR6Viewer.btnCreateOutputFile_Click(sender, e)
    End Sub

    Private Sub frmAVCInfoViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Load copies in the opposite direction, so the form opens showing whatever the viewer
        ' currently holds.
        With frmAVR6Viewer
            tbAVC6_DevTagString.Text = .tbAVC6_DevTagString.Text
            tbAVC6_BTTagNumber.Text = .tbAVC6_BTTagNumber.Text
            tbAVC6_macAddress.Text = .tbAVC6_macAddress.Text
            tbAVC6_BACnetDeviceObjectName.Text = .tbAVC6_BACnetDeviceObjectName.Text
            tbAVC6_BACnetDeviceObjectDescription.Text = .tbAVC6_BACnetDeviceObjectDescription.Text
            tbAVC6_vlvId1.Text = .tbAVC6_vlvId1.Text
            tbAVC6_vlvId2.Text = .tbAVC6_vlvId2.Text
        End With

    End Sub

    Private Sub PrintPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPageToolStripMenuItem.Click

        ' The form stays disabled through the dialog and preview, and is re-enabled below whether
        ' or not OK was chosen.
        Me.Enabled = False
        ' The dialog result is stored in this form's DialogResult property and tested there.
        DialogResult = PrintDialog1.ShowDialog
        If DialogResult = Windows.Forms.DialogResult.OK Then
            MenuStrip1.Visible = False
            PrintDialog1.PrintToFile = False    'needed to fix a Windows 7 complaint
            PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
            ' Top, right and left margins are zeroed; the bottom margin keeps the printer's
            ' default.
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0

            'show the print form containing both the header and the data as one continuous page
            Dim PageForm As New frmAVCPrint
            ' The page form is owned by this form and shown before printing, because the
            ' FullWindow option prints the window as it appears on screen.
            Me.AddOwnedForm(PageForm)
            PageForm.Show()
            PageForm.SelectPage("User Info")    'select the specified page to print

            ' The page goes to a preview window rather than straight to the printer.
            PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPreview
            PrintForm1.Print(PageForm, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
            PageForm.Dispose()
            MenuStrip1.Visible = True
        End If
        Me.Enabled = True
        Me.Activate()

    End Sub

    ''' <summary>
    ''' Same flow as the page print, but the menu strip stays visible and the page form's visibility
    ''' is reset before it is disposed.
    ''' </summary>
    Private Sub ConfigurationSummaryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigurationSummaryToolStripMenuItem.Click

        Me.Enabled = False
        DialogResult = PrintDialog1.ShowDialog
        If DialogResult = Windows.Forms.DialogResult.OK Then
            PrintDialog1.PrintToFile = False    'needed to fix a Windows 7 complaint
            PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0

            Dim PageForm As New frmAVCPrint
            Me.AddOwnedForm(PageForm)
            PageForm.Show()
            PageForm.SelectPage("Configuration Summary")    'select the specified page to print

            PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPreview
            PrintForm1.Print(PageForm, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
            PageForm.resetVisibility()
            PageForm.Dispose()
        End If
        Me.Enabled = True
        Me.Activate()

    End Sub

    ''' <summary>
    ''' The help screen is created with this form passed in.
    ''' </summary>
    Private Sub ViewHelpInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewHelpInformationToolStripMenuItem.Click
        Public_Functions.createHelpScreen(Me)
    End Sub
End Class
