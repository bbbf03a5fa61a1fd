''' <summary>
''' A simple dialog form that closes when OK is clicked and, on each resize, shows its current outer
''' height and width in two labels.
''' </summary>
Public Class frmAVC_MessageBox

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub

    Private Sub frmMessageBox_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub frmMessageBox_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Me.lblHeight.Text = "H: " & Me.Height
        Me.lblWidth.Text = "W:" & Me.Width
    End Sub
End Class
