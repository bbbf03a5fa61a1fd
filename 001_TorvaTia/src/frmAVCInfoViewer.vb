''' <summary>
''' Lets the user view and edit fourteen AVC6 text fields held by the frmAVCViewer form, copying
''' them in on load and back out before handing output-file creation to that form. The menu items
''' set the AnotherFile or MainMenu flags before closing, and closing calls restartOnClose unless
''' progRestart is already True. Two print items share one sequence: a print dialog, then an owned
''' frmAVCPrint shown on a named page and previewed full-window with zero top, right and left
''' margins.
''' </summary>
Public Class frmAVCInfoViewer

    Private Sub frmAVCInfoViewer_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' restartOnClose gets the FormClosing arguments and runs only while progRestart is False.
        If progRestart = False Then
            restartOnClose(e)
        End If
    End Sub
    Private Sub ConvertNewFileToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ConvertNewFileToolStripMenuItem.Click
        ' The flag is set before Close, so it already holds when FormClosing reaches
        ' restartOnClose.
        AnotherFile = True
        Me.Close()
    End Sub

    Private Sub MainMenuToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MainMenuToolStripMenuItem.Click
        MainMenu = True
        Me.Close()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub


    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        createAboutScreen(Me)
    End Sub

    Private Sub HelpToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HelpToolStripMenuItem.Click

    End Sub

    Private Sub btnCreateOutputFile_Click(sender As System.Object, e As System.EventArgs) Handles btnCreateOutputFile.Click
        ' The edits are copied back into frmAVCViewer first, so its btnCreateOutputFile_Click
        ' (called with this click's sender and args) sees the values shown here.
        With frmAVCViewer
            .tbAVC6_DevTagString.Text = Me.tbAVC6_DevTagString.Text
            .tbAVC6_BTTagNumber.Text = Me.tbAVC6_BTTagNumber.Text
            .tbAVC6_macAddress.Text = Me.tbAVC6_macAddress.Text
            .tbAVC6_cavSetName1.Text = Me.tbAVC6_cavSetName1.Text
            .tbAVC6_cavSetName2.Text = Me.tbAVC6_cavSetName2.Text
            .tbAVC6_cavSetName3.Text = Me.tbAVC6_cavSetName3.Text
            .tbAVC6_cavSetName4.Text = Me.tbAVC6_cavSetName4.Text
            .tbAVC6_BACnetDeviceObjectName.Text = Me.tbAVC6_BACnetDeviceObjectName.Text
            .tbAVC6_BACnetDeviceObjectDescription.Text = Me.tbAVC6_BACnetDeviceObjectDescription.Text
            .tbAVC6_BACnetFHSetpointText.Text = Me.tbAVC6_BACnetFHSetpointText.Text
            .tbAVC6_vlvId1.Text = Me.tbAVC6_vlvId1.Text
            .tbAVC6_vlvId2.Text = Me.tbAVC6_vlvId2.Text
            .tbAVC6_diCfg0LcdMessage.Text = Me.tbAVC6_diCfg0LcdMessage.Text
            .tbAVC6_diCfg1LcdMessage.Text = Me.tbAVC6_diCfg1LcdMessage.Text
        End With

        frmAVCViewer.btnCreateOutputFile_Click(sender, e)
    End Sub

    Private Sub frmAVCInfoViewer_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' This is the reverse of the copy in btnCreateOutputFile_Click, and the two field lists
        ' must stay matched or a field will not make the round trip.
        With frmAVCViewer

            Me.tbAVC6_DevTagString.Text = .tbAVC6_DevTagString.Text
            Me.tbAVC6_BTTagNumber.Text = .tbAVC6_BTTagNumber.Text
            Me.tbAVC6_macAddress.Text = .tbAVC6_macAddress.Text
            Me.tbAVC6_cavSetName1.Text = .tbAVC6_cavSetName1.Text
            Me.tbAVC6_cavSetName2.Text = .tbAVC6_cavSetName2.Text
            Me.tbAVC6_cavSetName3.Text = .tbAVC6_cavSetName3.Text
            Me.tbAVC6_cavSetName4.Text = .tbAVC6_cavSetName4.Text
            Me.tbAVC6_BACnetDeviceObjectName.Text = .tbAVC6_BACnetDeviceObjectName.Text
            Me.tbAVC6_BACnetDeviceObjectDescription.Text = .tbAVC6_BACnetDeviceObjectDescription.Text
            Me.tbAVC6_BACnetFHSetpointText.Text = .tbAVC6_BACnetFHSetpointText.Text
            Me.tbAVC6_vlvId1.Text = .tbAVC6_vlvId1.Text
            Me.tbAVC6_vlvId2.Text = .tbAVC6_vlvId2.Text
            Me.tbAVC6_diCfg0LcdMessage.Text = .tbAVC6_diCfg0LcdMessage.Text
            Me.tbAVC6_diCfg1LcdMessage.Text = .tbAVC6_diCfg1LcdMessage.Text
        End With

    End Sub

    Private Sub PrintPageToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PrintPageToolStripMenuItem.Click

        ' The form stays disabled while the dialog and preview are open, and it is re-enabled and
        ' activated at the end whether or not the user pressed OK.
        Me.Enabled = False
        Me.DialogResult = Me.PrintDialog1.ShowDialog
        If Me.DialogResult = System.Windows.Forms.DialogResult.OK Then
            ' The menu strip is hidden for the length of the preview and shown again after frm is
            ' disposed.
            Me.MenuStrip1.Visible = False
            Me.PrintDialog1.PrintToFile = False
            Me.PrintForm1.PrinterSettings = Me.PrintDialog1.PrinterSettings

            ' Only the top, right and left margins are zeroed, so the bottom margin keeps the
            ' printer's default.
            Me.PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            Me.PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            Me.PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0

            Dim frm As New frmAVCPrint
            ' frm is made an owned form and shown before Print is called, because the FullWindow
            ' option prints a window that is already on screen.
            Me.AddOwnedForm(frm)
            frm.Show()
            ' The page name passed here is what separates this print item from the configuration
            ' summary, which passes "Configuration Summary".
            frm.SelectPage("User Info")

            Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPreview
            Me.PrintForm1.Print(frm, PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
            ' Print returns only after the preview, so the print form can be disposed right away.
            frm.Dispose()
            Me.MenuStrip1.Visible = True
        End If
        Me.Enabled = True
        Me.Activate()
    End Sub


    Private Sub ConfigurationSummaryToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ConfigurationSummaryToolStripMenuItem.Click

        Me.Enabled = False
        Me.DialogResult = Me.PrintDialog1.ShowDialog
        If Me.DialogResult = System.Windows.Forms.DialogResult.OK Then
            ' Apart from the page name, this follows the same steps as the print-page item, but it
            ' leaves the menu strip visible.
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
            ' Only this path calls resetVisibility, and it does so before Dispose.
            frm.resetVisibility()
            frm.Dispose()
        End If
        Me.Enabled = True
        Me.Activate()

    End Sub

    Private Sub ViewHelpInformationToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ViewHelpInformationToolStripMenuItem.Click
        Public_Functions.createHelpScreen(Me)
    End Sub

End Class
