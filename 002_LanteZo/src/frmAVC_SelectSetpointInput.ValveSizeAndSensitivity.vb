' Fills a valve's linearization defaults from an INI file and keeps a sensitivity label in step
' with four text boxes. Picking a valve size reads one comma-separated entry, splits it into the
' low and high MU and EU boxes, and recomputes sensitivity. Editing any box filters the keys typed
' and recomputes on leaving the box. Menu items close the form or call RefreshScreenData.
Imports NationalInstruments.UI.WindowsForms
Imports NationalInstruments.UI
Partial Public Class frmAVC_SelectSetpointInput
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each combo index from 0 to 8 picks one key in the "ValveScale" section. Any other index,
    ''' such as -1 with nothing selected, matches no case, so ValveDefaultSettings keeps its prior
    ''' value and that value is parsed again.
    ''' </summary>
    Private Sub cmboValveSize_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmboValveSize.SelectedIndexChanged
        Dim ValveSettingsINIFile As String = GetIniFileName()
        Select Case cmboValveSize.SelectedIndex
            Case 0
                ValveDefaultSettings = ReadString("ValveScale", "6", ValveSettingsINIFile)
            Case 1
                ValveDefaultSettings = ReadString("ValveScale", "8", ValveSettingsINIFile)
            Case 2
                ValveDefaultSettings = ReadString("ValveScale", "10", ValveSettingsINIFile)
            Case 3
                ValveDefaultSettings = ReadString("ValveScale", "12", ValveSettingsINIFile)
            Case 4
                ValveDefaultSettings = ReadString("ValveScale", "14", ValveSettingsINIFile)
            Case 5
                ValveDefaultSettings = ReadString("ValveScale", "12x18", ValveSettingsINIFile)
            Case 6
                ValveDefaultSettings = ReadString("ValveScale", "12x24", ValveSettingsINIFile)
            Case 7
                ValveDefaultSettings = ReadString("ValveScale", "12x36", ValveSettingsINIFile)
            Case 8
                ValveDefaultSettings = ReadString("ValveScale", "12x48", ValveSettingsINIFile)
        End Select
        'parse linearization settings for default values
        txtMuLow.Text = CStr(Val(ValveDefaultSettings))
        ' If no comma is left, InStr returns 0 and Mid starts at position 1, so the same value
        ' fills the remaining boxes.
        ValveDefaultSettings = Mid(ValveDefaultSettings, InStr(ValveDefaultSettings, ",") + 1)
        txtMuHigh.Text = CStr(Val(ValveDefaultSettings))
        ValveDefaultSettings = Mid(ValveDefaultSettings, InStr(ValveDefaultSettings, ",") + 1)
        txtEuLow.Text = ConvertCfmToUiUnits(Val(ValveDefaultSettings))
        ValveDefaultSettings = Mid(ValveDefaultSettings, InStr(ValveDefaultSettings, ",") + 1)
        txtEuHigh.Text = ConvertCfmToUiUnits(Val(ValveDefaultSettings))

        ' Recomputes here because setting the text does not fire the LostFocus handlers that
        ' otherwise update the label.
        Calculate_Sensitivity()

    End Sub


    ''' <summary>
    ''' Sensitivity is the EU span divided by the MU span. For example, MU 2 to 10 and EU 0 to 400
    ''' gives 400 / 8 = 50. Text that CDbl cannot parse raises an exception and goes to the Catch.
    ''' </summary>
    Friend Sub Calculate_Sensitivity()
        Try
            'calculate the sensitivity 
            lblSensitivity.Text = CStr(((CDbl(txtEuHigh.Text) - CDbl(txtEuLow.Text)) / (CDbl(txtMuHigh.Text) - CDbl(txtMuLow.Text))))

        Catch ex As Exception
            ' A message containing this text closes the serial port and the communications form
            ' after the user is told to restart. Execution then continues to the clearing below.
            If InStr(ex.Message, "A device attached to the system") Then
                frmCommunications.SerialPort1.Close()
                MsgBox(ex.Message)
                MsgBox("The Insight Program Must Be Restarted", MsgBoxStyle.Critical)
                frmCommunications.Close()
            End If
            ' Any failure, such as non-numeric box text, clears the sensitivity so no stale value
            ' is shown. Details are displayed only when DebugModeFlag is set.
            lblSensitivity.Text = ""
            If DebugModeFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Each of the four boxes uses the same three handlers. KeyDown passes the box to
    ''' TestForSerialPort1Open, KeyPress filters keys through AllowedCharactersFloat, and LostFocus
    ''' recalculates the sensitivity.
    ''' </summary>
    Private Sub txtMuLow_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMuLow.KeyDown

        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txtMuLow_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMuLow.KeyPress
        KeyPressService(sender, e, AllowedCharactersFloat)
    End Sub

    Private Sub txtMuLow_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMuLow.LostFocus
        Calculate_Sensitivity()
    End Sub

    Private Sub txtMuHigh_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMuHigh.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txtMuHigh_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMuHigh.KeyPress
        KeyPressService(sender, e, AllowedCharactersFloat)
    End Sub

    Private Sub txtMuHigh_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMuHigh.LostFocus
        Calculate_Sensitivity()
    End Sub

    Private Sub txtEuLow_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtEuLow.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txtEuLow_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEuLow.KeyPress
        KeyPressService(sender, e, AllowedCharactersFloat)
    End Sub

    Private Sub txtEuLow_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEuLow.LostFocus
        Calculate_Sensitivity()
    End Sub

    Private Sub txtEuHigh_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtEuHigh.KeyDown
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub txtEuHigh_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEuHigh.KeyPress
        KeyPressService(sender, e, AllowedCharactersFloat)
    End Sub

    Private Sub txtEuHigh_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEuHigh.LostFocus
        Calculate_Sensitivity()
    End Sub

    ''' <summary>
    ''' Exit and Close both only close this form.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Refresh performs no recalculation of its own and leaves that to RefreshScreenData.
    ''' </summary>
    Private Sub RefreshToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshToolStripMenuItem.Click
        RefreshScreenData()
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub ControllerInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControllerInformationToolStripMenuItem.Click
    End Sub
End Class
