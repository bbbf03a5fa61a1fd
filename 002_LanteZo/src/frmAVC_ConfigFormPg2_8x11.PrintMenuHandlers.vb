' Prints the form's whole window through the PowerPacks PrintForm component, with page layout
' chosen from menu commands. The shared printPageSettings field links the steps: Page Setup stores
' the user's choice, printing fills it from printer defaults when empty and zeroes its top, left
' and right margins, and QueryPageSettings gives PrintForm a copy for each page.
Partial Public Class frmAVC_ConfigFormPg2_8x11
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing until the first print or confirmed Page Setup, then reused by later prints.
    ''' </summary>
    Private printPageSettings As System.Drawing.Printing.PageSettings

    Private Sub PrintToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintToolStripMenuItem.Click

        PrintCalibrationForm()

    End Sub

    Public Sub PrintCalibrationForm()
        DialogResult = PrintDialog1.ShowDialog()
        If DialogResult = DialogResult.OK Then

            ' Hidden so the menu bar is left out of the printed window image, then shown again
            ' after Print returns.
            MenuStrip1.Visible = False
            PrintDialog1.PrintToFile = False
            PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
            If printPageSettings Is Nothing Then printPageSettings = PrintForm1.PrinterSettings.DefaultPageSettings
            printPageSettings.PrinterSettings = PrintForm1.PrinterSettings
            printPageSettings.Margins.Top = 0
            printPageSettings.Margins.Right = 0
            printPageSettings.Margins.Left = 0
            PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
            MenuStrip1.Visible = True
        End If
    End Sub

    Private Sub PageSetupToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PageSetupToolStripMenuItem.Click

        ' Seeds the dialog with the stored settings, or printer defaults if none exist yet.
        PageSetupDialog1.PageSettings = If(printPageSettings, PrintForm1.PrinterSettings.DefaultPageSettings)
        DialogResult = PageSetupDialog1.ShowDialog()
        If DialogResult = DialogResult.OK Then
            printPageSettings = PageSetupDialog1.PageSettings
        End If

    End Sub

    Private Sub PrintForm1_QueryPageSettings(sender As Object, e As System.Drawing.Printing.QueryPageSettingsEventArgs) Handles PrintForm1.QueryPageSettings
        ' A clone is passed, so the stored object is never handed to PrintForm itself.
        If printPageSettings IsNot Nothing Then e.PageSettings = CType(printPageSettings.Clone(), System.Drawing.Printing.PageSettings)
    End Sub

    Private Sub CloseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub frmAVC_ConfigFormPg2_8x11_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Location = GetRelativePosition()
    End Sub

    Private Sub lblInputMin1_Click(sender As Object, e As EventArgs) Handles lblInputMin1.Click

    End Sub

    Private Sub lblSignalSource1_Click(sender As Object, e As EventArgs) Handles lblSignalSource1.Click

    End Sub
End Class
