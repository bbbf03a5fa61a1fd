''' <summary>
''' Lets the user edit the AVC6 text fields of frmAVCConverter on a separate form. Load copies each
''' converter text box into the matching control here, and copyToConverter writes them all back.
''' Every action that produces output (creating the file, printing the user info page or printing
''' the configuration summary) calls copyToConverter first, so the converter holds the edited values
''' before output is made. The two forms share their data only through the converter's text boxes,
''' so a field added to one copy list must also be added to the other.
''' </summary>
Public Class frmAVCUserInfo

    Private Sub frmAVCUserInfo_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing runs restartOnClose unless progRestart is set; in that case the form just
        ' closes.
        If progRestart = False Then
            restartOnClose(e)
        End If
    End Sub

    Private Sub frmAVCUserInfo_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The fourteen fields here start as a copy of the converter's text boxes. Edits made here
        ' stay local until copyToConverter runs.
        With frmAVCConverter
            Me.cbAVC6_DevTagString.Text = .tbAVC6_DevTagString.Text
            Me.cbAVC6_BTTagNumber.Text = .tbAVC6_BTTagNumber.Text
            Me.cbAVC6_macAddress.Text = .tbAVC6_macAddress.Text
            Me.cbAVC6_cavSetName1.Text = .tbAVC6_cavSetName1.Text
            Me.cbAVC6_cavSetName2.Text = .tbAVC6_cavSetName2.Text
            Me.cbAVC6_cavSetName3.Text = .tbAVC6_cavSetName3.Text
            Me.cbAVC6_cavSetName4.Text = .tbAVC6_cavSetName4.Text
            Me.cbAVC6_BACnetDeviceObjectName.Text = .tbAVC6_BACnetDeviceObjectName.Text
            Me.cbAVC6_BACnetDeviceObjectDescription.Text = .tbAVC6_BACnetDeviceObjectDescription.Text
            Me.cbAVC6_BACnetFHSetpointText.Text = .tbAVC6_BACnetFHSetpointText.Text
            Me.cbAVC6_vlvId1.Text = .tbAVC6_vlvId1.Text
            Me.cbAVC6_vlvId2.Text = .tbAVC6_vlvId2.Text
            Me.cbAVC6_diCfg0LcdMessage.Text = .tbAVC6_diCfg0LcdMessage.Text
            Me.cbAVC6_diCfg1LcdMessage.Text = .tbAVC6_diCfg1LcdMessage.Text
        End With
    End Sub

    ''' <summary>
    ''' Mirrors the Load copy in the opposite direction, field for field, so a value that is loaded
    ''' and saved unchanged comes back as it was.
    ''' </summary>
    Private Sub copyToConverter()
        With frmAVCConverter
            .tbAVC6_DevTagString.Text = Me.cbAVC6_DevTagString.Text
            .tbAVC6_BTTagNumber.Text = Me.cbAVC6_BTTagNumber.Text
            .tbAVC6_macAddress.Text = Me.cbAVC6_macAddress.Text
            .tbAVC6_cavSetName1.Text = Me.cbAVC6_cavSetName1.Text
            .tbAVC6_cavSetName2.Text = Me.cbAVC6_cavSetName2.Text
            .tbAVC6_cavSetName3.Text = Me.cbAVC6_cavSetName3.Text
            .tbAVC6_cavSetName4.Text = Me.cbAVC6_cavSetName4.Text
            .tbAVC6_BACnetDeviceObjectName.Text = Me.cbAVC6_BACnetDeviceObjectName.Text
            .tbAVC6_BACnetDeviceObjectDescription.Text = Me.cbAVC6_BACnetDeviceObjectDescription.Text
            .tbAVC6_BACnetFHSetpointText.Text = Me.cbAVC6_BACnetFHSetpointText.Text
            .tbAVC6_vlvId1.Text = Me.cbAVC6_vlvId1.Text
            .tbAVC6_vlvId2.Text = Me.cbAVC6_vlvId2.Text
            .tbAVC6_diCfg0LcdMessage.Text = Me.cbAVC6_diCfg0LcdMessage.Text
            .tbAVC6_diCfg1LcdMessage.Text = Me.cbAVC6_diCfg1LcdMessage.Text
        End With
    End Sub

    Private Sub btnCreateOutputFile_Click(sender As System.Object, e As System.EventArgs) Handles btnCreateOutputFile.Click
        ' The sync must come before the converter's handler, so that the output file is built from
        ' the values edited here.
        copyToConverter()
        frmAVCConverter.btnCreateOutputFile_Click(sender, e)
    End Sub

    Private Sub PrintPageToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PrintPageToolStripMenuItem.Click
        copyToConverter()
        ' The form stays disabled while the dialog and preview run. It is re-enabled after the If
        ' on both the OK and cancel paths.
        Me.Enabled = False
        ' The dialog result is stored in the form's DialogResult and tested on the next line.
        Me.DialogResult = Me.PrintDialog1.ShowDialog
        If Me.DialogResult = System.Windows.Forms.DialogResult.OK Then
            ' The menu is hidden only in the OK branch, so it is restored only there.
            Me.MenuStrip1.Visible = False
            Me.PrintDialog1.PrintToFile = False
            Me.PrintForm1.PrinterSettings = Me.PrintDialog1.PrinterSettings
            ' The top, right and left margins are zeroed so the captured window uses the page
            ' width. The bottom margin keeps the printer default.
            Me.PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            Me.PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            Me.PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0

            ' The print form is shown and owned by this form before PrintForm1 captures its full
            ' window. SelectPage picks the User Info page for it.
            Dim frm As New frmAVCPrint
            Me.AddOwnedForm(frm)
            frm.Show()
            frm.SelectPage("User Info")
            Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPreview
            Me.PrintForm1.Print(frm, PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
            frm.Dispose()
            Me.MenuStrip1.Visible = True
        End If
        Me.Enabled = True
        Me.Activate()
    End Sub

    Private Sub ConfigurationSummaryToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ConfigurationSummaryToolStripMenuItem.Click
        copyToConverter()
        ' Follows the same steps as the user info print, but the menu stays visible throughout.
        Me.Enabled = False
        Me.DialogResult = Me.PrintDialog1.ShowDialog
        If Me.DialogResult = System.Windows.Forms.DialogResult.OK Then
            Me.PrintDialog1.PrintToFile = False
            Me.PrintForm1.PrinterSettings = Me.PrintDialog1.PrinterSettings
            Me.PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            Me.PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            Me.PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0

            Dim frm As New frmAVCPrint
            Me.AddOwnedForm(frm)
            frm.Show()
            frm.SelectPage("Configuration Summary")
            Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPreview
            Me.PrintForm1.Print(frm, PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
            ' Visibility on the print form is reset after the summary is captured and before the
            ' form is disposed.
            frm.resetVisibility()
            frm.Dispose()
        End If
        Me.Enabled = True
        Me.Activate()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Closing this way still raises FormClosing, so restartOnClose applies unless progRestart
        ' is set.
        Me.Close()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        createAboutScreen(Me)
    End Sub

    Private Sub ViewHelpInformationToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ViewHelpInformationToolStripMenuItem.Click
        createHelpScreen(Me)
    End Sub

End Class
