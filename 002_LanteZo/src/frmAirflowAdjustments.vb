''' <summary>
''' A balancing form that turns a displayed and a measured airflow reading into a percentage offset,
''' then writes it to the transmitter. UpdateScreen clears the inputs and rereads the stored offset
''' through adjCfm() while PollForData is paused. Typing into the adjust box, or having
''' CalculateError fill it, turns the box yellow and shows Send and Cancel. Their visibility is the
''' only pending-change flag, and FormClosing checks it. SendToTransmitter scales the percentage to
''' a fraction, puts it in both shared values v1 and v2, and then calls Write_adjCfm.
''' </summary>
Public Class frmAirflowAdjustments
    Dim Adjust As Single
    Dim MeasuredVelocity As Single
    Dim DisplayedAirflow As Single
    Dim CalcError As Single
    Dim CalcErrorPercent As Single

    ''' <summary>
    ''' Runs on every activation, so returning to this form wipes any typed readings and unsent
    ''' adjustment and rereads the transmitter's offset.
    ''' </summary>
    Private Sub frmAirflowAdjustments_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        UpdateScreen()
    End Sub

    ''' <summary>
    ''' A response of 2 keeps the form open and 3 sends the pending value first; any other response
    ''' lets the close go ahead without sending.
    ''' </summary>
    Private Sub frmAirflowAdjustments_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If btnSend.Visible = True Then
            ' The value is captured before the dialog and restored after it, because the Activated
            ' handler calls UpdateScreen, which blanks this box.
            Dim PendingAdjust As String = txtVelociytEqualPercentAdjust.Text
            Dim Response = openMessageForm("Update Transmitter?", PublicMessageOptions.YESNOCANCEL, "")
            If Response = 2 Then
                e.Cancel = True
            ElseIf Response = 3 Then
                txtVelociytEqualPercentAdjust.Text = PendingAdjust
                SendToTransmitter()
                If My.Settings.CloseWindowAfterUpdate Then Me.Close()
            End If
        End If
    End Sub

    Private Sub frmAirflowAdjustments_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Location = GetRelativePosition()

        ' The model name in the title comes from DeviceType first, then from the firmware test,
        ' and otherwise defaults to the third name.
        If DeviceType = "GARVIDEX4000" Then
            Me.Text = String.Format("{0} Transmitter Balancer Volume Offset", "GARVIDEX4000")
        ElseIf GARVIDEXFirmwareTest() Then
            Me.Text = String.Format("{0} Transmitter Balancer Volume Offset", "GARVIDEX6000")
        Else
            Me.Text = String.Format("{0} Transmitter Balancer Volume Offset", "GARVIDEX3000")

        End If

        ' The "0" format rounds to a whole percent, so an adjCfm0 of 0.054 is shown as "5%".
        Dim Message2 = "Reset The Active Offset Value (" & Format(Val(adjCfm0) * 100, "0") & "%) To 0%"
        ToolTip1.SetToolTip(btnResetToZero, Message2)


        txtDisplayedAirflow.Text = ""
        txtMeasuredAirflow.Text = ""
        txtVelociytEqualPercentAdjust.Text = ""
        lblCalculatedBalancerError.Text = ""
        UpdateScreen()


    End Sub

    ''' <summary>
    ''' FormIsResizing is a shared flag that stays set for the whole drag-resize.
    ''' </summary>
    Private Sub frmAirflowAdjustments_ResizeBegin(sender As Object, e As EventArgs) Handles Me.ResizeBegin
        FormIsResizing = True
    End Sub

    Private Sub frmAirflowAdjustments_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd
        FormIsResizing = False
    End Sub

    Sub UpdateScreen()
        ResetScreen()
        ' Polling is switched off only for the duration of the adjCfm() read and is switched back
        ' on straight after.
        PollForData = False
        adjCfm()
        PollForData = True

        ' adjCfm1 holds a fraction, so 0.125 is shown as "12.50"; with "##.00", a zero offset is
        ' shown as ".00".
        lblCurrentActiveOffset.Text = Format(Val(adjCfm1) * 100, "##.00").ToString

        ' Reset is available only when the stored offset is not zero.
        btnResetToZero.Enabled = IIf(Val(adjCfm0) = 0, False, True)

    End Sub

    Sub ResetScreen()

        txtDisplayedAirflow.Text = ""
        txtMeasuredAirflow.Text = ""
        txtVelociytEqualPercentAdjust.Text = ""
        lblCalculatedBalancerError.Text = ""

        txtVelociytEqualPercentAdjust.BackColor = Color.White

        ' Hiding both buttons clears the pending-change state that FormClosing checks.
        btnCancel.Visible = False
        btnSend.Visible = False

    End Sub

    Private Sub txtVelociytEqualPercentAdjust_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtVelociytEqualPercentAdjust.KeyPress

        ' Only the minus sign and digits are passed, so a decimal point cannot be typed here.
        KeyPressService(sender, e, "-0123456789")
        If ValidKeyPressed Then
            ShowUpdate(sender)
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        UpdateScreen()
    End Sub

    Friend Sub ShowUpdate(sender As Object)

        ' sender is late-bound, so any control with a BackColor works here; yellow marks an unsent
        ' value.
        sender.BackColor = (Color.Yellow)
        btnCancel.Visible = True
        Me.btnSend.Visible = True

    End Sub

    Private Sub btnSend_Click(sender As Object, e As EventArgs) Handles btnSend.Click
        SendToTransmitter()
        If My.Settings.CloseWindowAfterUpdate Then Me.Close()

        ' This reset and refresh runs only when the form is not closed by the setting above.
        ResetScreen()
        UpdateScreen()

    End Sub


    Private Sub txtVelociytEqualPercentAdjust_TextChanged(sender As Object, e As EventArgs) Handles txtVelociytEqualPercentAdjust.TextChanged

        ' Val reads the leading number, so "150" becomes "100"; the caret is then put back at the
        ' end of the replaced text.
        If Val(txtVelociytEqualPercentAdjust.Text) > 100 Then
            txtVelociytEqualPercentAdjust.Text = "100"
            txtVelociytEqualPercentAdjust.Select(txtVelociytEqualPercentAdjust.Text.Length, 0)
        End If

        If Val(txtVelociytEqualPercentAdjust.Text) < -100 Then
            txtVelociytEqualPercentAdjust.Text = "-100"
            txtVelociytEqualPercentAdjust.Select(txtVelociytEqualPercentAdjust.Text.Length, 0)
        End If

    End Sub

    Sub SendToTransmitter()

        ' This turns the percentage into a fraction, so "12" gives 0.12. The same fraction goes to
        ' both v1 and v2 before the write.
        Dim AdjustAmount As Double = Val(txtVelociytEqualPercentAdjust.Text) / 100
        v1 = AdjustAmount.ToString
        v2 = AdjustAmount.ToString


        Write_adjCfm()

        btnCancel.Visible = False
        btnSend.Visible = False

    End Sub

    Private Sub txtMeasuredAirflow_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtMeasuredAirflow.KeyPress
        KeyPressService(sender, e, "-0123456789")
    End Sub

    Private Sub txtMeasuredAirflow_TextChanged(sender As Object, e As EventArgs) Handles txtMeasuredAirflow.TextChanged
        CalculateError()
    End Sub

    Private Sub txtDisplayedAirflow_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtDisplayedAirflow.KeyPress
        KeyPressService(sender, e, "-0123456789")
    End Sub

    Private Sub txtDisplayedAirflow_TextChanged(sender As Object, e As EventArgs) Handles txtDisplayedAirflow.TextChanged
        CalculateError()
    End Sub

    Sub CalculateError()


        ' With three or more active channels, the stored offset is doubled before use. The same
        ' rule appears in the tooltip code.
        If ActiveChannels < 3 Then
            Adjust = Val(adjCfm0) * 100
        Else
            Adjust = Val(adjCfm0 * 2) * 100
        End If

        MeasuredVelocity = Val(txtMeasuredAirflow.Text)

        If ActiveChannels < 3 Then
            ' This removes the active offset from the displayed reading: 1000 with an adjCfm0 of
            ' 0.05 gives 950.
            DisplayedAirflow = Val(txtDisplayedAirflow.Text) - (Val(txtDisplayedAirflow.Text) * Val(adjCfm0))
        Else
            DisplayedAirflow = Val(txtDisplayedAirflow.Text) - (Val(txtDisplayedAirflow.Text) * Val(adjCfm0 * 2))
        End If

        If MeasuredVelocity > DisplayedAirflow Then
            ' With no offset, a displayed reading of 1000 and a measured reading of 1100 give
            ' 10.00.
            CalcError = ((MeasuredVelocity - DisplayedAirflow) / DisplayedAirflow)
            CalcErrorPercent = Math.Abs(CalcError * 100)
            ' lblBalError is measured against the raw displayed value, not against the offset-free
            ' one.
            lblBalError.Text = Format(Math.Abs(((MeasuredVelocity - Val(txtDisplayedAirflow.Text)) / Val(txtDisplayedAirflow.Text) * 100)), "##.00")
            If CalcErrorPercent > 100 Then CalcErrorPercent = 100
            If CalcErrorPercent < -100 Then CalcErrorPercent = -100
            lblCalculatedBalancerError.Text = Format(CalcErrorPercent, "##.00").ToString
            ' The value is round-tripped through the label text, so the box receives the
            ' two-decimal result with trailing zeros dropped ("10.00" becomes "10"). It is then
            ' clamped again by the TextChanged handler.
            txtVelociytEqualPercentAdjust.Text = Val(lblCalculatedBalancerError.Text).ToString
            ShowUpdate(txtVelociytEqualPercentAdjust)
        ElseIf MeasuredVelocity < DisplayedAirflow Then
            ' This side divides by the offset-free reading: displayed 1000, measured 800, no offset
            ' gives -20.00.
            CalcError = ((DisplayedAirflow - MeasuredVelocity) / DisplayedAirflow)
            CalcErrorPercent = CalcError * 100 * -1 'negative offset
            lblBalError.Text = Format(((Val(txtDisplayedAirflow.Text) - MeasuredVelocity) / Val(txtDisplayedAirflow.Text) * 100) * -1, "##.00")
            If CalcErrorPercent > 100 Then CalcErrorPercent = 100
            If CalcErrorPercent < -100 Then CalcErrorPercent = -100
            lblCalculatedBalancerError.Text = Format(CalcErrorPercent, "##.00").ToString
            txtVelociytEqualPercentAdjust.Text = Val(lblCalculatedBalancerError.Text).ToString
            ShowUpdate(txtVelociytEqualPercentAdjust)
        Else
            ' This also covers two blank boxes, since Val("") is 0. ShowUpdate is not called, so
            ' the Send button is left as it was.
            CalcErrorPercent = 0
            lblCurrentActiveOffset.Text = "0"
            txtVelociytEqualPercentAdjust.Text = "0.00"
            lblBalError.Text = 0.0

        End If



    End Sub

    Private Sub btnResetToZero_Click(sender As Object, e As EventArgs) Handles btnResetToZero.Click
        'Reset average Offset To Zero.

        txtDisplayedAirflow.Text = "0"
        ' Each assignment fires CalculateError; with both boxes at "0", the final pass lands in
        ' the equal-readings branch.
        txtMeasuredAirflow.Text = "0"
        lblCurrentActiveOffset.Text = "0"
        txtVelociytEqualPercentAdjust.Text = "0"

        ' This sends "0" to both v1 and v2, which clears the offset on the transmitter.
        SendToTransmitter()
        UpdateScreen()

    End Sub

    Private Sub btnResetToZero_MouseEnter(sender As Object, e As EventArgs) Handles btnResetToZero.MouseEnter
        Dim Message2 As String
        'dual channel transmitter
        If ActiveChannels < 3 Then
            ' The tooltip is rebuilt on every hover so it reflects the current offset, doubled for
            ' three or more channels just as CalculateError does.
            Message2 = "Reset The Active Offset Value (" & Format(Val(adjCfm0) * 100, "0") & "%) To 0% And Update Transmitter."
        Else
            Message2 = "Reset The Active Offset Value (" & Format(Val(adjCfm0 * 2) * 100, "0") & "%) To 0% And Update Transmitter."
        End If

        ToolTip1.SetToolTip(btnResetToZero, Message2)


    End Sub

End Class
