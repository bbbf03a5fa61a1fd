''' <summary>
''' Collects the user-editable identity fields of a GARVIDEX6 conversion (tag string, tag number,
''' MAC address, BACnet device name and description) in a separate form and keeps them in step with
''' frmGARVIDEXConverter. Load copies the converter's text boxes in. Every action that saves or
''' prints first copies them back with copyToConverter, so the converter holds the edited values
''' before its save handler or the print form runs. Saving is handed to the converter's own button
''' handler rather than done here.
''' </summary>
Public Class frmGARVIDEXUserInfo

    Private Sub frmGARVIDEXUserInfo_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Unless a restart is already under way (progRestart), the close goes to restartOnClose.
        ' The event args are passed on so that helper sees the pending close.
        If progRestart = False Then
            restartOnClose(e)
        End If
    End Sub

    Private Sub frmGARVIDEXUserInfo_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Reads the default instance of frmGARVIDEXConverter, so the fields start with the values
        ' the converter already holds, e.g. the tag Duct 7 read from the loaded file.
        With frmGARVIDEXConverter
            Me.cbGARVIDEX6_DevTagString.Text = .tbGARVIDEX6_DevTagString.Text
            Me.cbGARVIDEX6_BTTagNumber.Text = .tbGARVIDEX6_BTTagNumber.Text
            Me.cbGARVIDEX6_macAddress.Text = .tbGARVIDEX6_macAddress.Text
            Me.cbGARVIDEX6_BACnetDeviceObjectName.Text = .tbGARVIDEX6_BACnetDeviceObjectName.Text
            Me.cbGARVIDEX6_BACnetDeviceObjectDescription.Text = .tbGARVIDEX6_BACnetDeviceObjectDescription.Text
        End With
    End Sub

    ''' <summary>
    ''' The reverse of the Load copy. Callers run it before saving or printing so edits made here
    ''' are not lost, e.g. a tag changed to Duct 7B reaches the converter before its save handler
    ''' writes the file.
    ''' </summary>
    Private Sub copyToConverter()
        With frmGARVIDEXConverter
            .tbGARVIDEX6_DevTagString.Text = Me.cbGARVIDEX6_DevTagString.Text
            .tbGARVIDEX6_BTTagNumber.Text = Me.cbGARVIDEX6_BTTagNumber.Text
            .tbGARVIDEX6_macAddress.Text = Me.cbGARVIDEX6_macAddress.Text
            .tbGARVIDEX6_BACnetDeviceObjectName.Text = Me.cbGARVIDEX6_BACnetDeviceObjectName.Text
            .tbGARVIDEX6_BACnetDeviceObjectDescription.Text = Me.cbGARVIDEX6_BACnetDeviceObjectDescription.Text
        End With
    End Sub

    Private Sub btnCreateOutputFile_Click(sender As System.Object, e As System.EventArgs) Handles btnCreateOutputFile.Click
        copyToConverter()
        ' Reuses the converter's save handler (save dialog, write, messages) and passes the sender
        ' and args through unchanged.
        frmGARVIDEXConverter.btnCreateOutputFile_Click(sender, e)
    End Sub

    Private Sub PrintPageToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PrintPageToolStripMenuItem.Click
        copyToConverter()
        ' The form is disabled while the print dialog and preview run. It is re-enabled at the end
        ' whatever the dialog result, then activated to take focus back.
        Me.Enabled = False
        Me.DialogResult = Me.PrintDialog1.ShowDialog
        If Me.DialogResult = System.Windows.Forms.DialogResult.OK Then
            Me.MenuStrip1.Visible = False
            Me.PrintDialog1.PrintToFile = False
            Me.PrintForm1.PrinterSettings = Me.PrintDialog1.PrinterSettings
            ' Top, right and left margins are zeroed; the bottom margin keeps the printer's
            ' default.
            Me.PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            Me.PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            Me.PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0

            ' The print form is owned by this form and shown so its page can be laid out and
            ' captured. It is switched to the User Info page, printed client area only into a
            ' preview, and disposed right after.
            Dim frm As New frmGARVIDEXPrint
            Me.AddOwnedForm(frm)
            frm.Show()
            frm.SelectPage("User Info")
            Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPreview
            Me.PrintForm1.Print(frm, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
            frm.Dispose()
            Me.MenuStrip1.Visible = True
        End If
        Me.Enabled = True
        Me.Activate()
    End Sub

    Private Sub ConfigurationSummaryToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ConfigurationSummaryToolStripMenuItem.Click
        copyToConverter()
        Me.Enabled = False
        Me.DialogResult = Me.PrintDialog1.ShowDialog
        If Me.DialogResult = System.Windows.Forms.DialogResult.OK Then
            Me.PrintDialog1.PrintToFile = False
            Me.PrintForm1.PrinterSettings = Me.PrintDialog1.PrinterSettings
            Me.PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            Me.PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            Me.PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0

            Dim frm As New frmGARVIDEXPrint
            Me.AddOwnedForm(frm)
            frm.Show()
            frm.SelectPage("Configuration Summary")
            Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPreview
            Me.PrintForm1.Print(frm, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
            frm.resetVisibility()
            frm.Dispose()
        End If
        Me.Enabled = True
        Me.Activate()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        createAboutScreen(Me)
    End Sub

    Private Sub ViewHelpInformationToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ViewHelpInformationToolStripMenuItem.Click
        createHelpScreen(Me)
    End Sub

End Class
