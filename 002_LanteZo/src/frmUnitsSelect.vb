''' <summary>
''' A units settings window: the UI flow-unit and display-precision choices take effect in shared
''' settings as soon as they are picked, while the BACnet and display volume unit choices stay
''' pending until sent to the transmitter. A pending change is marked by a yellow combo and a
''' visible update button. RefreshScreenData clears that state, and Activated and FormClosing both
''' read it. Sending through SendToTransmitter needs an open serial port or offline mode, and
''' closing with a change still pending asks whether to send it first.
''' </summary>
Public Class frmUnitsSelect

    Private Sub cmdUpdateController_Click(sender As Object, e As EventArgs) Handles cmdUpdateController.Click
        ' The refresh after sending hides the update button, so the closing prompt does not ask
        ' again.
        SendToTransmitter()
        RefreshScreenData()
        If My.Settings.CloseWindowAfterUpdate = True Then
            Me.Close()
        End If
    End Sub
    Public Sub SendToTransmitter()
        ' Outside offline mode, nothing is written unless the serial port is open; the pending
        ' highlight then stays until a refresh.
        If (frmCommunications.SerialPort1.IsOpen Or OffLineMode = True) Then

            v1 = cmboBacNetUnits.SelectedIndex
            v2 = cmboAfcVolumeUnits.SelectedIndex

            Write_flUnits()
            ' Pauses after the write before control returns to the caller.
            WaitTicker(10)
        End If
    End Sub
    Friend Sub RefreshScreenData()

        ' The UI units are always restored, but the two device combos are reloaded only when the
        ' device can be reached.
        cmboUiUnits.SelectedIndex = UiUnits

        If (DeviceAvailable = True Or OffLineMode = True) Then
            ' Val yields 0 for a non-numeric string, so an empty stored value selects the first
            ' entry.
            cmboBacNetUnits.SelectedIndex = Val(flUnitsBacnet)
            cmboAfcVolumeUnits.SelectedIndex = Val(flUnitsDisplay)
        Else
            AutopollEnable = False
        End If

        ' Hiding these buttons marks that nothing is pending, and the Activated and FormClosing
        ' handlers rely on that.
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False

        If Val(DisplayStatus) > 0 Then
            gbAFC5000DisolayUnits.Enabled = True
        Else
            gbAFC5000DisolayUnits.Enabled = False
        End If
        btnCancel.Visible = False
        cmdUpdateController.Visible = False

        ' Clears the yellow pending highlight set by the SelectionChangeCommitted handlers.
        cmboAfcVolumeUnits.BackColor = Color.White
        cmboBacNetUnits.BackColor = Color.White
        cmboUiUnits.BackColor = Color.White
        cmboUiDisplayPrecision.BackColor = Color.White

    End Sub

    ''' <summary>
    ''' Runs every time the window regains focus and reloads the stored values, unless a selection
    ''' is waiting to be sent.
    ''' </summary>
    Private Sub frmUnitsSelect_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If cmdUpdateController.Visible = False Then RefreshScreenData()
    End Sub

    Private Sub frmUnitsSelect_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Hiding btnClose first means it stays hidden if the user cancels the close and makes no
        ' new UI units choice.
        WaitTicker(200)
        btnClose.Visible = False
        If cmdUpdateController.Visible = True Then
            ' The indices are captured before the dialog and written back afterwards, so any
            ' change to the combos while it is open does not alter what is sent.
            Dim bacnetIndex As Integer = cmboBacNetUnits.SelectedIndex
            Dim displayIndex As Integer = cmboAfcVolumeUnits.SelectedIndex
            Dim msgResult = openMessageForm("Update Transmitter?", PublicMessageOptions.YESNOCANCEL, "")

            ' Result 2 keeps the window open, result 3 sends and then closes, and any other result
            ' closes without sending.
            If msgResult = 2 Then
                e.Cancel = True
            ElseIf msgResult = 3 Then
                cmboBacNetUnits.SelectedIndex = bacnetIndex
                cmboAfcVolumeUnits.SelectedIndex = displayIndex
                SendToTransmitter()
            End If

        End If

    End Sub

    Private Sub frmUnitsSelect_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Location = GetRelativePosition()

        ' Label8 and ComboBox1 are hidden on both paths; only the display units group depends on
        ' the device type.
        If DeviceType = "GARVIDEX4000" Then
            Label8.Visible = False
            ComboBox1.Visible = False
            gbAFC5000DisolayUnits.Visible = False
        Else
            Label8.Visible = False
            ComboBox1.Visible = False
            gbAFC5000DisolayUnits.Visible = True
        End If
        RefreshScreenData()
        ' This runs after RefreshScreenData because the refresh hides this button.
        cmdUpdateScreen.Visible = True

    End Sub

    ''' <summary>
    ''' SelectionChangeCommitted fires only for user picks, so the programmatic loads in
    ''' RefreshScreenData never mark a change as pending.
    ''' </summary>
    Private Sub cmboBacNetUnits_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmboBacNetUnits.SelectionChangeCommitted
        cmboBacNetUnits.BackColor = Color.Yellow

        If (DeviceAvailable = True Or OffLineMode = True) Then
            ' The update button appears only when a send is possible, but Cancel always appears so
            ' the choice can be discarded.
            cmdUpdateController.Visible = True
        End If
        btnCancel.Visible = True
    End Sub

    Private Sub cmboUiUnits_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmboUiUnits.SelectionChangeCommitted
        btnClose.Visible = True
        UiUnits = cmboUiUnits.SelectedIndex
        ' Unit choices here are applied at once to shared state and are not sent to the
        ' transmitter.
        UiUnitsText = UCase(cmboUiUnits.SelectedItem())

        ' Each unit rebuilds the precision list and picks a default; for example, CMS (index 1)
        ' gets six formats, and its default "0.00" is entry 3.
        Select Case UiUnits
            Case 0 '"CFM"
                cmboUiDisplayPrecision.Items.Clear()
                cmboUiDisplayPrecision.Items.Add("0")

                UiDisplayPrecision = "0"
                UiDisplayPrecisionIndex = 0
            Case 1 '"CMS"
                cmboUiDisplayPrecision.Items.Clear()
                cmboUiDisplayPrecision.Items.Add("0")
                cmboUiDisplayPrecision.Items.Add("0.")
                cmboUiDisplayPrecision.Items.Add("0.0")
                cmboUiDisplayPrecision.Items.Add("0.00")
                cmboUiDisplayPrecision.Items.Add("0.000")
                cmboUiDisplayPrecision.Items.Add("0.0000")
                UiDisplayPrecision = "0.00"
                UiDisplayPrecisionIndex = 3

            Case 2 '"CMM"
                cmboUiDisplayPrecision.Items.Clear()
                cmboUiDisplayPrecision.Items.Add("0")
                cmboUiDisplayPrecision.Items.Add("0.")
                cmboUiDisplayPrecision.Items.Add("0.0")
                UiDisplayPrecision = "0.0"
                UiDisplayPrecisionIndex = 2
            Case 3 '"CMH"
                cmboUiDisplayPrecision.Items.Clear()
                cmboUiDisplayPrecision.Items.Add("0")
                cmboUiDisplayPrecision.Items.Add("0.")

                UiDisplayPrecision = "0."
                UiDisplayPrecisionIndex = 1

            Case 4 '"LPS"
                cmboUiDisplayPrecision.Items.Clear()
                cmboUiDisplayPrecision.Items.Add("0")
                cmboUiDisplayPrecision.Items.Add("0.")
                cmboUiDisplayPrecision.Items.Add("0.0")
                cmboUiDisplayPrecision.Items.Add("0.00")
                UiDisplayPrecision = "0.00"
                UiDisplayPrecisionIndex = 3

            Case 5 '"LPM"
                cmboUiDisplayPrecision.Items.Clear()
                cmboUiDisplayPrecision.Items.Add("0")
                cmboUiDisplayPrecision.Items.Add("0.")
                UiDisplayPrecision = "00."
                UiDisplayPrecisionIndex = 1
        End Select


    End Sub

    Private Sub cmboUiDisplayPrecision_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmboUiDisplayPrecision.SelectedIndexChanged
        UiDisplayPrecision = cmboUiDisplayPrecision.SelectedItem
        UiDisplayPrecisionIndex = cmboUiDisplayPrecision.SelectedIndex

        ' CFM allows only whole numbers; for other units, entry 0 ("0") is refused and the
        ' selection moves to entry 1.
        If UiUnits = 0 Then
            UiDisplayPrecision = 0
            UiDisplayPrecisionIndex = 0

        ElseIf cmboUiDisplayPrecision.SelectedIndex < 1 Then
            ' Setting SelectedIndex raises this event again, and on that second pass index 1
            ' passes the check.
            cmboUiDisplayPrecision.SelectedIndex = 1
            UiDisplayPrecision = cmboUiDisplayPrecision.SelectedItem
            UiDisplayPrecisionIndex = 1
        End If
    End Sub

    Private Sub cmboUiDisplayPrecision_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmboUiDisplayPrecision.SelectionChangeCommitted
        UiDisplayPrecision = cmboUiDisplayPrecision.SelectedItem
        UiDisplayPrecisionIndex = cmboUiDisplayPrecision.SelectedIndex

        If UiUnits = 0 Then
            UiDisplayPrecision = 0
            UiDisplayPrecisionIndex = 0
            ' Unlike the SelectedIndexChanged handler, this one also moves the visible selection
            ' back to the only CFM entry.
            cmboUiDisplayPrecision.SelectedIndex = 0
        ElseIf cmboUiDisplayPrecision.SelectedIndex < 1 Then
            cmboUiDisplayPrecision.SelectedIndex = 1
            UiDisplayPrecision = cmboUiDisplayPrecision.SelectedItem
            UiDisplayPrecisionIndex = 1
        End If
    End Sub

    Private Sub cmboAfcVolumeUnits_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmboAfcVolumeUnits.SelectionChangeCommitted
        cmboAfcVolumeUnits.BackColor = Color.Yellow

        If (DeviceAvailable = True Or OffLineMode = True) Then
            cmdUpdateController.Visible = True
        End If
        btnCancel.Visible = True
    End Sub

    ''' <summary>
    ''' Both Cancel and the update-screen button discard pending device choices by reloading the
    ''' stored values.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click, cmdUpdateScreen.Click
        RefreshScreenData()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Closing goes through FormClosing, which offers to send any pending change.
        Me.Close()
    End Sub
End Class
