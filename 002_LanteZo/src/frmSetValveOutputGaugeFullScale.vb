Public Class frmSetValveOutputGaugeFullScale

    Private Sub frmSetValveOutputGaugeFullScale_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        ' Runs on every activation, resetting the box to the gauge maximum unless an edit is
        ' pending; "##0" rounds, so 1499.6 shows as 1500.
        If btnSend.Visible = False Then
            txtGaugeFullScale.Text = Format(Val(frmMain.gaugeOutputValveAirflow.Range.Maximum), "##0")
        End If
    End Sub

    Private Sub frmSetValveOutputGaugeFullScale_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Call RefreshData()
    End Sub

    Private Sub frmConfigAnalogOutput1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' A visible Update button marks an unsent edit.
        If btnSend.Visible = True Then
            'make sure we really want to send to the transmitter
            Dim response = openMessageForm("Update Transmitter?", PublicMessageOptions.YESNOCANCEL, "")
            ' Cancel keeps the window open; only a response of 3 writes, any other answer closes
            ' unsent.
            If response = vbCancel Then
                e.Cancel = True
            ElseIf response = 3 Then
                SendToTransmitter()
            End If
        End If
        Return
    End Sub

    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        SendToTransmitter()
    End Sub

    Public Sub RefreshData()
        Call aoCfg() 'determines that max is greater than min
        Call WaitTicker(10)
        Call aoScale() 'actually pull in the full scale values for each valve
        Call WaitTicker(10)

        txtGaugeFullScale.BackColor = Color.White

        btnCancel.Visible = False
        btnSend.Visible = False
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Call RefreshData()

        btnCancel.Visible = False
        btnSend.Visible = False
    End Sub

    Friend Sub ShowUpdate(sender As Object)
        sender.BackColor = Color.Yellow
        btnCancel.Visible = True
        btnSend.Visible = True
    End Sub


    Public Sub SendToTransmitter()
        ' Write_maxCfm writes all four values together; here v3 is this gauge and the rest keep
        ' their current settings.
        v1 = maxCfm1_2              'get the currently set values for the other FS (valves 1-4)
        v2 = maxCfm3_4
        v4 = maxCfmSystem
        v3 = txtGaugeFullScale.Text                   'set this one
        Call Write_maxCfm() 'save new values in EEprom
        Call WaitTicker(10)

        ' Hidden before Close so the closing prompt is skipped.
        btnCancel.Visible = False
        btnSend.Visible = False
        If My.Settings.CloseWindowAfterUpdate Then
            Me.Close()
        End If

        Call RefreshData()          'update form

    End Sub

    Private Sub frmSetValveOutputGaugeFullScale_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Me.Location = GetRelativePosition()

        txtGaugeFullScale.Text = Format(Val(frmMain.gaugeOutputValveAirflow.Range.Maximum), "##0")

    End Sub

    Private Sub txtGaugeFullScale_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtGaugeFullScale.KeyPress
        ' Only digits are allowed; the box is marked changed only when ValidKeyPressed is set.
        KeyPressService(sender, e, "0123456789")
        If ValidKeyPressed = True Then
            ShowUpdate(sender)
        End If

    End Sub
End Class
