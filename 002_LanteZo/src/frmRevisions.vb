Public Class frmRevisions

    Private Sub FrmRevisions_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Me.Location = GetRelativePosition()

        ' This call fills sMBserial, so it must run before the label reads it. Without WMI (not on
        ' Windows) GetObject("WinMgmts:") throws and the serial stays empty.
        Try
            Mod3_PublicFunctions.GetComputerMotherdoardSn()
        Catch ex As Exception
        End Try
        lblComputerMicroSerialNumber.Text = sMBserial

    End Sub

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class
