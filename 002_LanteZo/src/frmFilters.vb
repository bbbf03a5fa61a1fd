''' <summary>
''' Lets the user view and adjust two filter values as sliders and write them back. UpdateScreen
''' reads the values through filtc and shows each one as 100 minus its value times 100. Moving a
''' slider highlights it and reveals Send and Cancel. SendToTransmitter converts the label values
''' back into v1 and v2 before calling Write_filtc. Closing the form with unsent changes asks
''' whether to send them.
''' </summary>
Public Class frmFilters
    Private Sub frmAirflowAdjustments_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) _
     Handles Me.FormClosing
        ' The Send button is only visible while slider changes are unsent, so the prompt appears
        ' only then.
        If btnSend.Visible Then
            Dim result
            result = (openMessageForm("Update Transmitter?", PublicMessageOptions.YESNOCANCEL, ""))
            If result = vbCancel Then
                e.Cancel = True
            ElseIf result = 3 Then
                SendToTransmitter()
            End If
        End If
    End Sub
    
    Private Sub frmAirflowAdjustments_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = GetRelativePosition()
        If DeviceType = "GARVIDEX4000" Then
            Me.Text = String.Format("Adjust {0} Filters", "GARVIDEX4000")
        ElseIf GARVIDEXFirmwareTest() Then
            Me.Text = String.Format("Adjust {0} Filters", "GARVIDEX6000")
        Else
            Me.Text = String.Format("Adjust {0} Filters", "GARVIDEX3000")
        End If
        UpdateScreen()
    End Sub

    Private Sub frmAirflowAdjustments_ResizeBegin(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ResizeBegin
        FormIsResizing = True
    End Sub

    Private Sub frmAirflowAdjustments_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ResizeEnd
        FormIsResizing = False
    End Sub

    Public Sub UpdateScreen()
        filtc()
        WaitTicker(10)
        ' Setting a slider value here raises its ValueChanged handler, which calls ShowUpdate. For
        ' example, a CfmFilter of "0.25" gives 100 - 25 = 75.
        sliderVolumeFilter.Value = 100 - Val(CfmFilter) * 100
        sliderAnalogOutput.Value = 100 - Val(AO1Filter) * 100
        lblAnalogOutputFilterValue.Text = Format(sliderAnalogOutput.Value, "#0")
        lblVolumeFilterValue.Text = Format(sliderVolumeFilter.Value, "#0")
        ' These resets undo the highlight and the buttons that the ValueChanged handlers set while
        ' the loaded values were applied.
        sliderVolumeFilter.BackColor = Color.White
        sliderAnalogOutput.BackColor = Color.White
        btnCancel.Visible = False
        btnSend.Visible = False
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        UpdateScreen()
        btnCancel.Visible = False
        btnSend.Visible = False
    End Sub
    Friend Sub ShowUpdate(ByVal sender As Object)
        ' Late binding sets BackColor on whichever slider raised the change.
        sender.BackColor = Color.Yellow
        btnCancel.Visible = True
        btnSend.Visible = True
    End Sub

    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        SendToTransmitter()
    End Sub
    Public Sub SendToTransmitter()
        ' The labels track the sliders through ValueChanged. A label of "75" becomes 1 - 0.75 =
        ' 0.25 as a string.
        v1 = (1 - (Val(lblVolumeFilterValue.Text) / 100)).ToString
        v2 = (1 - (Val(lblAnalogOutputFilterValue.Text) / 100)).ToString
        Write_filtc()
        WaitTicker(10)
        btnCancel.Visible = False
        btnSend.Visible = False
        sliderVolumeFilter.BackColor = Color.White
        sliderAnalogOutput.BackColor = Color.White
        btnCancel.Visible = False
        btnSend.Visible = False
        ' The setting decides whether the form closes after a successful send.
        If My.Settings.CloseWindowAfterUpdate Then
            Me.Close()
        End If
    End Sub

    Private Sub sliderVolumeFilter_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sliderVolumeFilter.ValueChanged
        ShowUpdate(sender)
        lblVolumeFilterValue.Text = Format(sliderVolumeFilter.Value, "#0")
    End Sub

    Private Sub sliderAnalogOutput_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sliderAnalogOutput.ValueChanged
        ShowUpdate(sender)
        lblAnalogOutputFilterValue.Text = Format(sliderAnalogOutput.Value, "#0")
    End Sub
End Class
