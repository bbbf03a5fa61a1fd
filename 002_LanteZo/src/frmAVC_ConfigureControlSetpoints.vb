''' <summary>
''' Hosts the setpoint group and the two update buttons of frmAVC_SelectSetpointInput while this
''' form is open. It records where each control came from and puts each one back on close.
''' </summary>
Public Class frmAVC_ConfigureControlSetpoints
    Private Borrowed As New List(Of Object())

    Private Sub Borrow(c As Control, host As Control, x As Integer, y As Integer, show As Boolean)
        ' The state must be captured here, because host.Controls.Add removes the control from its
        ' old parent.
        Borrowed.Add(New Object() {c, c.Parent, c.Parent.Controls.GetChildIndex(c), c.Location, c.Visible})
        host.Controls.Add(c)
        c.Location = New Point(x, y)
        If show Then c.Visible = True
    End Sub

    Private Sub frmAVC_ConfigureControlSetpoints_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With frmAVC_SelectSetpointInput
            ' The group is made visible, while the buttons keep their own state.
            Borrow(.gbSetpointsAlarms, pnlHost, 4, 4, True)
            Borrow(.cmdUpdateScreen, Me, ClientSize.Width - 320, ClientSize.Height - 58, False)
            Borrow(.cmdUpdateControllerAo, Me, ClientSize.Width - 160, ClientSize.Height - 58, False)
            If Not .SelectSetpointOpen Then .RefreshScreen.PerformClick()
        End With
    End Sub

    Private Sub frmAVC_ConfigureControlSetpoints_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Entries are restored in the reverse of the order Load borrowed them. The indexing is
        ' late-bound through Object.
        For i As Integer = Borrowed.Count - 1 To 0 Step -1
            Dim b As Object() = Borrowed(i)
            b(1).Controls.Add(b(0))
            b(1).Controls.SetChildIndex(b(0), b(2))
            b(0).Location = b(3)
            b(0).Visible = b(4)
        Next
        ' Clearing the list means a second close finds nothing to restore.
        Borrowed.Clear()
    End Sub
End Class
