''' <summary>
''' Shows and changes the signal type of the transmitter's first analog output. RefreshData runs
''' aoCfg and aoScale, then turns the AoCfg1Units code into a selection in the signal-type list.
''' Picking an entry turns it yellow and shows Send and Cancel. The visibility of the Send button is
''' the only marker of an unsent change, and closing the form checks it. SendToTransmitter turns the
''' selected text back into a units code, loads v1 to v4, calls Write_aoCfg and then refreshes.
''' </summary>
Public Class frmConfigAnalogOutput1Units

    Private Sub frmConfigAnalogOutput1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If btnSend.Visible = True Then
            Dim result As Object = openMessageForm("Update Transmitter?", PublicMessageOptions.YESNOCANCEL, "")
            ' A result of 2 cancels the close and a result of 3 sends before closing. Any other
            ' result lets the form close without sending.
            If result = 2 Then
                e.Cancel = True
            ElseIf result = 3 Then
                SendToTransmitter()
            End If
        End If
    End Sub

    Private Sub frmConfigAnalogOutput1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Location = GetRelativePosition()
        RefreshData()
    End Sub

    Private Sub btnSend_Click(sender As Object, e As EventArgs) Handles btnSend.Click
        SendToTransmitter()
    End Sub

    Public Sub RefreshData()
        'Commands
        aoCfg()
        WaitTicker(10)
        aoScale()
        WaitTicker(10)
        'Take Action
        Select Case AoCfg1Units
            Case "I0to20"
                cmboAnalogOutputSignalType.SelectedIndex = 0
            Case "I4to20"
                cmboAnalogOutputSignalType.SelectedIndex = 1
            Case "V0to5"
                cmboAnalogOutputSignalType.SelectedIndex = 2
            Case "V1to5"
                cmboAnalogOutputSignalType.SelectedIndex = 3
            Case "V0to10"
                cmboAnalogOutputSignalType.SelectedIndex = 4
            Case "V2to10"
                cmboAnalogOutputSignalType.SelectedIndex = 5
            Case Else
                ' An unknown units code leaves the list selection as it was, and only debug mode
                ' reports it.
                If DebugModeFlag Then MessageResponse = MsgBox("INVALID AoCfg1Units = " & AoCfg1Units, MsgBoxStyle.Critical, "OOPS! Something went wrong")
        End Select
        ' Resetting the colour and hiding both buttons clears the unsent-change marker, so closing
        ' the form will not prompt.
        cmboAnalogOutputSignalType.BackColor = Color.White
        btnCancel.Visible = False
        btnSend.Visible = False
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        RefreshData()
        btnCancel.Visible = False
        btnSend.Visible = False
    End Sub

    Friend Sub ShowUpdate(sender)
        ' The sender is late-bound, so any control with a BackColor can be marked this way.
        sender.BackColor = Color.Yellow
        btnCancel.Visible = True
        btnSend.Visible = True
    End Sub

    Private Sub cmboAnalogOutputSignalType_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmboAnalogOutputSignalType.SelectionChangeCommitted
        ShowUpdate(sender)
    End Sub

    Public Sub SendToTransmitter()
        'Determine SignalType
        Dim value As String = "V0to10"
        ' If the selection matches no case, value keeps its default, so "V0to10" is written.
        Select Case cmboAnalogOutputSignalType.SelectedItem
            Case "0-20mA"
                value = "I0to20"
            Case "4-20mA"
                value = "I4to20"
            Case "0-5VDC"
                value = "V0to5"
            Case "1-5VDC"
                value = "V1to5"
            Case "0-10VDC"
                value = "V0to10"
            Case "2-10VDC"
                value = "V2to10"
            Case Else
                If DebugModeFlag Then MessageResponse = MsgBox("INVALID SignalType = " & cmboAnalogOutputSignalType.SelectedItem, MsgBoxStyle.Critical, "OOPS! Something went wrong")
        End Select
        'Specify Values to Write
        v1 = 1
        v2 = value
        ' The mode and user setting from the last refresh are written back unchanged, so only the
        ' units differ.
        v3 = AoCfg1Mode
        v4 = AoCfg1UserSetting
        Write_aoCfg()
        WaitTicker(10)
        RefreshData()
        btnCancel.Visible = False
        btnSend.Visible = False
        'Close Window
        If My.Settings.CloseWindowAfterUpdate Then Me.Close()
    End Sub
End Class
