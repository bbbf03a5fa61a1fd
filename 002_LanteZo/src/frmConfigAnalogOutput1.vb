' Shows the first analog output's full-scale flow and lets the user edit it and write it to the
' transmitter. Loading polls the scale into shared variables, converts it from cfm to display
' units and shows it. A digit keystroke turns the box yellow and reveals Send and Cancel, whose
' visibility also marks an unsent edit. Sending fills the shared v1 to v8 slots for two writes in
' turn, then polls again.
Imports System.ComponentModel
Imports LanteZo.Mod1_PublicVars
Imports LanteZo.Mod2_PollCommands
Imports LanteZo.Mod3_PublicFunctions
Imports LanteZo.Mod4_WriteCommands
Imports LanteZo.Mod6_UnitConvert

Public Class frmConfigAnalogOutput1
    ''' <summary>
    ''' Cancel keeps the form open. A result of 3 writes the edit before closing, and any other
    ''' result closes without writing.
    ''' </summary>
    Private Sub frmConfigAnalogOutput1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If btnSend.Visible Then
            Dim res
            res = openMessageForm("Update Transmitter?", PublicMessageOptions.YESNOCANCEL, "")
            If res = DialogResult.Cancel Then
                e.Cancel = True
            ElseIf res = 3 Then
                SendToTransmitter()
            End If
        End If

    End Sub

    Private Sub frmConfigAnalogOutput1_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Location = GetRelativePosition()

        ' The title names the device type, or uses a firmware test to choose between the two other
        ' models.
        If Mod1_PublicVars.DeviceType = "GARVIDEX4000" Then
            Me.Text = String.Format("{0} Transmitter Configure Analog Output", "GARVIDEX4000")
        Else
            If GARVIDEXFirmwareTest() Then
                Me.Text = String.Format("{0} Transmitter Configure Analog Output", "GARVIDEX6000")
            Else
                Me.Text = String.Format("{0} Transmitter Configure Analog Output", "GARVIDEX3000")
            End If
        End If

        RefreshData()
    End Sub

    Private Sub btnSend_Click(sender As Object, e As EventArgs) Handles btnSend.Click
        SendToTransmitter()
    End Sub

    Public Sub RefreshData()
        ' The poll fills aoScale1FullScaleOutput, which is read below after a short wait.
        Mod2_PollCommands.aoScale()
        Mod3_PublicFunctions.WaitTicker(10)

        txtAnalogOutputFullScale.Text = Val(Mod6_UnitConvert.ConvertCfmToUiUnits(Mod1_PublicVars.aoScale1FullScaleOutput))

        txtAnalogOutputFullScale.BackColor = Color.White
        btnCancel.Visible = False
        btnSend.Visible = False
    End Sub

    Private Sub txtAnalogOutputFullScale_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAnalogOutputFullScale.KeyPress
        ' Only digits are accepted. When the shared flag says the key passed, the box is marked as
        ' edited.
        Mod3_PublicFunctions.KeyPressService(sender, e, "0123456789")
        If Mod1_PublicVars.ValidKeyPressed Then ShowUpdate(sender)
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        RefreshData()
        btnCancel.Visible = False
        btnSend.Visible = False
    End Sub

    Friend Sub ShowUpdate(sender As Object)
        sender.BackColor = Color.Yellow
        btnCancel.Visible = True
        btnSend.Visible = True
    End Sub

    Sub SendToTransmitter()
        ' Only the full scale comes from the box. The calibration points and output limits are
        ' resent with their polled values.
        v1 = 1       'Unitcode
        v2 = Mod6_UnitConvert.ConvertUiUnitsToCfm(txtAnalogOutputFullScale.Text)
        v3 = aoScale1Cal1x
        v4 = aoScale1Cal1y
        v5 = aoScale1Cal2x
        v6 = aoScale1Cal2y
        v7 = aoScale1MinOutput
        v8 = aoScale1Maxoutput
        Mod4_WriteCommands.Write_aoScale()

        Mod3_PublicFunctions.WaitTicker(10)

        ' The second write resends all four maxCfm values and swaps in the entered value by mode.
        ' Modes 0 and 1 replace v3, mode 2 replaces v4, and other modes resend all four as polled.
        v1 = maxCfm1_2
        v2 = maxCfm3_4
        v3 = maxCfmLocal
        v4 = maxCfmSystem
        Select Case AoCfg1Mode
            Case "0"
                v3 = Mod6_UnitConvert.ConvertUiUnitsToCfm(txtAnalogOutputFullScale.Text)
            Case "1"         'Humidifier
                v3 = Mod6_UnitConvert.ConvertUiUnitsToCfm(txtAnalogOutputFullScale.Text)
            Case "2"         'Reheat valve
                v4 = Mod6_UnitConvert.ConvertUiUnitsToCfm(txtAnalogOutputFullScale.Text)
        End Select
        Mod4_WriteCommands.Write_maxCfm()

        Mod3_PublicFunctions.WaitTicker(10)
        ' Polling again shows the stored value and clears the yellow edit state.
        RefreshData()
        btnCancel.Visible = False
        btnSend.Visible = False

        If My.Settings.CloseWindowAfterUpdate = True Then Me.Close()
    End Sub

    Private Sub txtAnalogOutputFullScale_TextChanged(sender As Object, e As EventArgs) Handles txtAnalogOutputFullScale.TextChanged
    End Sub

    Private Sub txtAnalogOutputFullScale_Validating(sender As Object, e As CancelEventArgs) Handles txtAnalogOutputFullScale.Validating
        ' Val reads the leading digits, so "150000" becomes "120000". Values up to 120000 pass
        ' unchanged.
        If Val(txtAnalogOutputFullScale.Text) > 120000 Then
            txtAnalogOutputFullScale.Text = "120000"
        End If
    End Sub
End Class
