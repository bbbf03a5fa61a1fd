' Handlers for the viewer form. One sends the configuration summary page of a temporary print form
' to a print preview, one opens help for this form, and one shows the cloner form modally. Each
' temporary form is attached as an owned form while in use and disposed afterwards.
Partial Public Class frmAVCViewer
    Inherits System.Windows.Forms.Form

    Private Sub ConfigurationSummaryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigurationSummaryToolStripMenuItem.Click
        ' Input is blocked while the dialogs run, and it is enabled again at the end whether or
        ' not the user pressed OK.
        Me.Enabled = False

        DialogResult = PrintDialog1.ShowDialog
        If DialogResult = Windows.Forms.DialogResult.OK Then
            PrintDialog1.PrintToFile = False
            PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
            ' Only the top, right and left margins are zeroed; the bottom keeps the printer
            ' default.
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0

            ' Create an instance of the print screen
            Dim AVCprint As New frmAVCPrint
            AddOwnedForm(AVCprint)
            ' Display the printout form - this has to be done in order to print it correctly
            AVCprint.Show()
            AVCprint.SelectPage("Configuration Summary")
            PrintForm1.PrintAction = Drawing.Printing.PrintAction.PrintToPreview
            ' Scrollable prints the form's full scrollable content, not just the visible area.
            PrintForm1.Print(AVCprint, PowerPacks.Printing.PrintForm.PrintOption.Scrollable)
            'Get rid of the print screen
            AVCprint.resetVisibility()
            AVCprint.Dispose()
        End If
        Me.Enabled = True
        Me.Activate()
    End Sub

    Private Sub ViewHelpInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewHelpInformationToolStripMenuItem.Click
        createHelpScreen(Me)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Create an instance of the cloner form
        Dim CloneFRM As New frmAVCCloner
        AddOwnedForm(CloneFRM)
        ' ShowDialog blocks until the cloner closes, so it is released and disposed only
        ' afterwards.
        CloneFRM.ShowDialog()
        RemoveOwnedForm(CloneFRM)
        CloneFRM.Dispose()
    End Sub
End Class
