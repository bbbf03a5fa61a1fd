Partial Public Class frmAVC_SelectSetpointInput
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both update buttons are hidden before the reload. While FormLoading is True, the
    ''' CheckedChanged handlers below still switch panels, units and sash settings but skip
    ''' TestForSerialPort1Open, so state changes made by RefreshScreenData do not trigger it.
    ''' </summary>
    Private Sub cmdUpdateScreen_Click(sender As Object, e As EventArgs) Handles cmdUpdateScreen.Click
        cmdUpdateScreen.Visible = False
        cmdUpdateControllerAo.Visible = False

        FormLoading = True
        RefreshScreenData()
        FormLoading = False

        ' A manual refresh always clears BACnetChosen, whichever path set it earlier.
        BACnetChosen = False
    End Sub


    Private Sub cmdUpdateControllerAo_Click(sender As Object, e As EventArgs) Handles cmdUpdateControllerAo.Click
        ' Val reads non-numeric text as 0, and equal min and max values are accepted.
        If Val(txtEuHigh.Text) < Val(txtEuLow.Text) Then
            openMessageForm("The Airflow Volume Min Airflow setting must be less than Airflow Volume Max Airflow setting", PublicMessageOptions.EXCLAMATION, "")
            Exit Sub
        End If
        ' Save the current polling flags so they go back to their earlier values after the write,
        ' instead of being forced back on.
        Dim disableDataRequest As Boolean = DisableControllerDataRequests
        Dim fullAutoPollEnable As Boolean = AutopollEnable
        DisableControllerDataRequests = True
        AutopollEnable = False

        ' UpdateControllerAo runs only while data requests are blocked and autopoll is off, so
        ' polling cannot run during the write.
        UpdateControllerAo()

        DisableControllerDataRequests = disableDataRequest
        AutopollEnable = fullAutoPollEnable

        ' This only marks the settings for saving; nothing here writes to flash.
        NeedToCommitToFlash = True

        'Close window
        If My.Settings.CloseWindowAfterUpdate = True Or BACnetConfigPressed = True Then
            ' BACnetChosen records whether the close came from the BACnet configuration path.
            If BACnetConfigPressed Then
                BACnetChosen = True
            Else
                BACnetChosen = False
            End If
            ' Closing raises FormClosing, which clears SelectSetpointOpen.
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' SelectSetpointOpen stays True from here until FormClosing. BaseSize records the size the
    ''' form opened at.
    ''' </summary>
    Private Sub frmSelectSetpointInput_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Location = GetRelativePosition()
        BaseSize = Me.Size
        SelectSetpointOpen = True
        FormLoading = True
        RefreshScreenData()
        FormLoading = False
    End Sub

    Private Sub frmSelectSetpointInput_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        SelectSetpointOpen = False
    End Sub

    ''' <summary>
    ''' This alias and UpdateController_Click reuse the button handlers, so they behave the same,
    ''' including the possible close after an update.
    ''' </summary>
    Private Sub RefreshScreen_Click(sender As Object, e As EventArgs) Handles RefreshScreen.Click
        cmdUpdateScreen_Click(sender, e)
    End Sub

    Private Sub UpdateController_Click(sender As Object, e As EventArgs) Handles UpdateController.Click
        cmdUpdateControllerAo_Click(sender, e)
    End Sub

    ''' <summary>
    ''' CheckedChanged fires for the button being cleared and for the one being set. The Checked
    ''' test lets only the newly checked button act, so ShowInputPanel runs once per switch.
    ''' </summary>
    Private Sub rbAnalogInput_CheckedChanged(sender As Object, e As EventArgs) Handles rbAnalogInput.CheckedChanged
        If rbAnalogInput.Checked Then ShowInputPanel(pnlAnalogInput, sender)
    End Sub

    Private Sub rbDryContactInput_CheckedChanged(sender As Object, e As EventArgs) Handles rbDryContactInput.CheckedChanged
        If rbDryContactInput.Checked Then ShowInputPanel(pnlDigitalInputs, sender)
    End Sub

    Private Sub rbCommunicationsBacnet_CheckedChanged(sender As Object, e As EventArgs) Handles rbCommunicationsBacnet.CheckedChanged
        If rbCommunicationsBacnet.Checked Then ShowInputPanel(pnlBACnetInput, sender)
    End Sub

    Private Sub rbFumehoodMode_CheckedChanged(sender As Object, e As EventArgs) Handles rbFumehoodMode.CheckedChanged
        If rbFumehoodMode.Checked Then ShowInputPanel(pnlFumehoodCmds, sender)
    End Sub

    ''' <summary>
    ''' Visibility is set by reference comparison, so exactly one of the four panels is shown. A
    ''' panel that is not one of the four hides all of them. pnlFumeHoodMode is hidden on every
    ''' switch.
    ''' </summary>
    Private Sub ShowInputPanel(panel As Panel, sender As Object)
        pnlAnalogInput.Visible = panel Is pnlAnalogInput
        pnlDigitalInputs.Visible = panel Is pnlDigitalInputs
        pnlBACnetInput.Visible = panel Is pnlBACnetInput
        pnlFumehoodCmds.Visible = panel Is pnlFumehoodCmds
        pnlFumeHoodMode.Visible = False
        If Not FormLoading Then TestForSerialPort1Open(sender)
    End Sub

    Private Sub rbVoltage_CheckedChanged(sender As Object, e As EventArgs) Handles rbVoltage.CheckedChanged
        If rbVoltage.Checked Then ShowInputUnits("Vdc", sender)
    End Sub

    Private Sub rbCurrent_CheckedChanged(sender As Object, e As EventArgs) Handles rbCurrent.CheckedChanged
        If rbCurrent.Checked Then ShowInputUnits("mA", sender)
    End Sub

    Private Sub rbResitive_CheckedChanged(sender As Object, e As EventArgs) Handles rbResitive.CheckedChanged
        If rbResitive.Checked Then ShowInputUnits("Ohm", sender)
    End Sub

    ''' <summary>
    ''' The min and max labels always show the same unit.
    ''' </summary>
    Private Sub ShowInputUnits(units As String, sender As Object)
        lblMaxInputUnits.Text = units
        lblMinInputUnits.Text = units
        If Not FormLoading Then TestForSerialPort1Open(sender)
    End Sub

    Private Sub rbNoSashInputs_CheckedChanged(sender As Object, e As EventArgs) Handles rbNoSashInputs.CheckedChanged
        If rbNoSashInputs.Checked Then ShowSashDimensions(False, False, sender)
    End Sub

    Private Sub rbVertSash_CheckedChanged(sender As Object, e As EventArgs) Handles rbVertSash.CheckedChanged
        If rbVertSash.Checked Then ShowSashDimensions(True, False, sender)
    End Sub

    Private Sub rbHorzSash_CheckedChanged(sender As Object, e As EventArgs) Handles rbHorzSash.CheckedChanged
        If rbHorzSash.Checked Then ShowSashDimensions(False, True, sender)
    End Sub

    Private Sub rbCombSash_CheckedChanged(sender As Object, e As EventArgs) Handles rbCombSash.CheckedChanged
        If rbCombSash.Checked Then ShowSashDimensions(True, True, sender)
    End Sub

    Private Sub ShowSashDimensions(vert As Boolean, horz As Boolean, sender As Object)
        ' The flags add as bits. For example, vert and horz both True give 1 + 2 = 3, which is
        ' stored as the string "3".
        SashModeSelect = CStr(If(vert, 1, 0) + If(horz, 2, 0)) ' 0 none, 1 vertical, 2 horizontal, 3 combined
        ' With no sash, only the outer group is disabled. The inner groups keep their last Enabled
        ' values but cannot be used inside the disabled group.
        gbSashDimensions.Enabled = vert Or horz
        If vert Or horz Then
            gbVertDim.Enabled = vert
            gbHorzDim.Enabled = horz
        End If
        If Not FormLoading Then TestForSerialPort1Open(sender)
    End Sub

End Class
