Imports System.Drawing.Printing

Public Class frmEULA
    Dim StringToPrint As String


    Private Sub btnDecline_Click(sender As Object, e As EventArgs) Handles btnDecline.Click
        ' The flag is cleared even if the user then answers No, and it is not saved here.
        My.Settings.AcceptUserAgreement = False

        Dim result As MsgBoxResult
        result = MsgBox("Declining the EULA will force the program to close." & _
                        vbNewLine & vbNewLine & _
                        " Are you sure you want to Decline the EULA?", MsgBoxStyle.YesNo)
        If result = DialogResult.Yes Then
            My.Settings.AcceptUserAgreement = False
            ForceCloseFromMainUI = True
            Application.Exit()
            End
        End If

    End Sub

    Private Sub btnAccept_Click(sender As Object, e As EventArgs) Handles btnAccept.Click
        ' Already accepted, so close without offering to print or saving again.
        If My.Settings.AcceptUserAgreement = True Then
            Me.Close()
        Else
            My.Settings.AcceptUserAgreement = True

            Dim res As MsgBoxResult
            res = MsgBox("Print a copy of the EULA?", MsgBoxStyle.YesNo)
            If res = MsgBoxResult.Yes Then
                StringToPrint = TextBox1.Text
                PrintDocument1.Print()
            End If

            ' Save runs after printing, so an exception from Print leaves the acceptance unsaved.
            My.Settings.Save()
            Me.Close()
        End If
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        ' StringToPrint is consumed page by page, so it must be reloaded from the TextBox before
        ' every Print call.
        StringToPrint = TextBox1.Text
        PrintDocument1.Print()
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim CharFit As Integer, LinesFit As Integer
        Dim f As Font, layoutRectangle As RectangleF, layoutSize As New SizeF()
        Dim sf As New StringFormat()

        ' retrieve the font from the TextBox
        f = TextBox1.Font
        ' create a RectangleF area that is entirely within the margins of the page
        layoutRectangle = New RectangleF(e.MarginBounds.Left,
            e.MarginBounds.Top, e.MarginBounds.Width, e.MarginBounds.Height)
        ' calculate the max size of the layout area (taking the font height
        ' into account to ensure at least one row will be printed)
        layoutSize = New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - f.GetHeight(e.Graphics))
        ' prepare a StringFormat object to trim at word boundaries
        sf.Trimming = StringTrimming.Word
        ' calculate how many chars fit into the layout area
        e.Graphics.MeasureString(StringToPrint, f, layoutSize, sf, CharFit, LinesFit)
        ' output the string
        Dim s As String = StringToPrint.Substring(0, CharFit)
        e.Graphics.DrawString(s, f, Brushes.Black, layoutRectangle, sf)
        sf.Dispose()
        ' set up the variable for the subsequent print step
        If CharFit < StringToPrint.Length Then
            ' Drop the printed part so the next PrintPage call starts where this page stopped; for
            ' example, 5000 chars with 2000 fitting leaves 3000.
            StringToPrint = StringToPrint.Substring(CharFit)
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
    End Sub

End Class
