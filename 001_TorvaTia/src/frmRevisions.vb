''' <summary>
''' Form that hooks its load, TextBox1 text-change and serial-number label click events to handlers
''' with empty bodies, so none of those events performs an action.
''' </summary>
Public Class frmRevisions

    Private Sub FrmRevisions_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub lblComputerMicroSerialNumber_Click(sender As System.Object, e As System.EventArgs) Handles lblComputerMicroSerialNumber.Click

    End Sub

End Class
