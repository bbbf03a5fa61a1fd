''' <summary>
''' Shows identification data read from the connected transmitter and lets the user edit the serial
''' number, tag, model and manufacture date and write them back. RefreshScreenData runs a series of
''' read calls, each followed by a short WaitTicker pause, then fills the controls from shared
''' variables such as ElecSerialNumber and DevTagString. Editing a field calls ShowUpdate, and the
''' update buttons it reveals act as the form's pending-change flag, which FormClosing checks.
''' SendToTransmitter checks the date, turns autopolling off around UpdateControllerId, and then
''' refreshes the main form's status strip. UpdateControllerId picks a write sequence from the
''' device's current serial number, the user's answers and GARVIDEXFirmwareTest, and some of those
''' sequences close the main form and drop the Bluetooth link.
''' </summary>
Public Class frmTransmitterIdentification
    Private ChangeMade As Boolean
    Private Sub CloseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub RefreshToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshToolStripMenuItem.Click
        RefreshScreenData()
    End Sub

    ''' <summary>
    ''' The controls are filled only after all seven reads have run, each with a 10-tick pause
    ''' before the next. The values come from shared variables such as TransmitterVersion,
    ''' ElecSerialNumber, DevModelString and FlashCount, not from return values.
    ''' </summary>
    Friend Sub RefreshScreenData()

        'Version String
        version()
        WaitTicker(10)

        'flshCnt Single
        flshCnt()
        WaitTicker(10)

        'eSn Single
        eSn()
        WaitTicker(10)

        'tagString String
        tagString()
        WaitTicker(10)

        'modelString String
        modelString()
        WaitTicker(10)

        'mfrDate Int32
        mfrDate()
        WaitTicker(10)

        'AimAccunetId String
        AimAccunetId()
        WaitTicker(10)

        'Display Firmware Version
        lblSoftwareVersion.Text = TransmitterVersion

        'ELectronic SN
        txtElectronicSerialNumber.Text = ElecSerialNumber
        txtAccuNetId.Text = AccuNetId

        'Display Software Version
        lblDisplaySoftwareVersion.Text = DisplayVersion

        txtTagName.Text = DevTagString

        ' Val gives 0 for blank or non-numeric text, so a device with no serial number reads as
        ' below 1. That unlocks the serial and model fields and shows the serial in red so one can
        ' be entered. A device with a serial of 1 or more gets a locked, black serial field.
        If Val(ElecSerialNumber) < 1 Then
            txtElectronicSerialNumber.Enabled = True
            txtModelNumber.Enabled = True
            txtElectronicSerialNumber.ForeColor = Color.Red
        Else
            txtElectronicSerialNumber.Enabled = False
            txtElectronicSerialNumber.ForeColor = Color.Black
        End If
        txtModelNumber.Text = DevModelString

        If Val(ElecSerialNumber) > -1 Then
            ' The stored manufacture date is a Unix timestamp converted to display text. The Else
            ' branch shows the current system date string instead.
            txtMfgDate.Text = UnixTimestampToDateTime(CLng(DevMfrDate))
        Else
            txtMfgDate.Text = DateString
        End If

        ' The flash write count is shown against a fixed figure, for example a count of 37
        ' displays as "37/10000".
        txtFlachWriteCounts.Text = FlashCount & "/10000"

        ' GARVIDEX4000 units hide the AccuNet ID and display-version rows.
        If DeviceType = "GARVIDEX4000" Then
            Label2.Visible = False
            txtAccuNetId.Visible = False
            lblDisplaySoftwareVersion.Visible = False
            Label3.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Clears the yellow edit highlights and hides both update buttons. Hiding the buttons also
    ''' ends the pending-change state that FormClosing looks for.
    ''' </summary>
    Public Sub ResetWindow()
        txtElectronicSerialNumber.BackColor = Color.White
        txtTagName.BackColor = Color.White
        txtModelNumber.BackColor = Color.White
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False
    End Sub
    Private Sub cmdUpdateController_Click(sender As Object, e As EventArgs) Handles cmdUpdateController.Click
        SendToTransmitter()
    End Sub
    ''' <summary>
    ''' Has three outer paths. A device whose serial is below 1 gets the factory-defaults prompt,
    ''' and OK or Cancel chooses the write set. Any other device takes the plain update in the final
    ''' Else, which never writes the serial number.
    ''' </summary>
    Private Sub UpdateControllerId()
        Dim FactoryDefaults As Boolean
        ' A blank serial field passes the second test because Val("") is 0, which is above -1.
        ' Example: the device serial is "0" and the user typed "12345", so the factory-defaults
        ' prompt is shown.
        If Val(ElecSerialNumber) < 1 And Val(txtElectronicSerialNumber.Text) > -1 Then
            Dim Snnum As String
            Snnum = txtElectronicSerialNumber.Text
            If Len(txtElectronicSerialNumber.Text) > 5 Then
                Snnum = Len(txtElectronicSerialNumber.Text) - 5
            End If

            Dim Answer As DialogResult
            Dim sMsg As String
            sMsg = "YOU HAVE CHANGED THE" & vbCrLf & _
            "CONTROLLER ELECTRONIC SERIAL NUMBER" & vbNewLine & vbNewLine & vbNewLine & _
            "Changing the Electronic Serial Number WILL:" & vbNewLine & _
            vbNewLine & "     1) Cause the current configuration to" & vbNewLine & _
            "           be saved to FLASH" & vbNewLine & vbNewLine & _
            "     2) Cause the current configuration to"
            sMsg = sMsg & vbNewLine & "           be saved as FACTORY DEFAULTS. "
            ' The prompt quotes the current BACnetDeviceId so the user sees the instance number
            ' before agreeing.
            sMsg = sMsg & vbNewLine & vbNewLine & "     3) Set the  BACnet Device Object Instance to: " & BACnetDeviceId & vbNewLine & vbNewLine

            If GARVIDEXFirmwareTest() Then
                sMsg = sMsg & "This will prompt a disconnect from the controller." & vbNewLine & vbNewLine
            End If
            Answer = MessageBox.Show(sMsg, "Save as Factory Defaults", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)
            ' On OK the writes go in this order: tag, model, date, flash count, then serial, each
            ' followed by a 10-tick pause.
            If Answer = Windows.Forms.DialogResult.OK Then
                FactoryDefaults = True
                ' v1 is the shared value slot read by each Write_ routine, so it is set
                ' immediately before every call.
                v1 = txtTagName.Text
                Write_tagString()
                WaitTicker(10)

                v1 = txtModelNumber.Text
                Write_modelString()
                WaitTicker(10)

                Dim I64 As Long
                ' The date text is converted to a Unix timestamp and sent as its decimal string.
                I64 = DateTimeToUnixTimestamp(txtMfgDate.Text)
                v1 = I64.ToString
                Write_mfrDate()
                WaitTicker(10)

                'The Write flash count must be written before the controller serial number
                v1 = "1"
                Write_flshCnt()
                WaitTicker(10)

                v1 = txtElectronicSerialNumber.Text
                Write_eSn()
                WaitTicker(10)

                ' With GARVIDEXFirmwareTest the flash save happens here, and Exit Sub skips the
                ' FactoryDefaults block at the end. Without it, FactoryDefaults stays True and
                ' that block does the flash save.
                If GARVIDEXFirmwareTest() Then
                    Write_flshWrite()
                    WaitTicker(10)

                    flDirty()
                    WaitTicker(10)

                    ' All of v1 through v5 are assigned before this call, so no value left from an
                    ' earlier write remains in them.
                    v1 = txtTagName.Text
                    v2 = "1"
                    v3 = "0"
                    v4 = Nothing
                    v5 = Nothing
                    Write_bleConfig1()
                    WaitTicker(10)

                    ' Teardown order: hide this one (Mono ignores Close while another modal form is
                    ' active), close the main form, drop the Bluetooth link, then wait 4000 ticks
                    ' with the connect bar in marquee mode before re-enabling the forms.
                    Me.Enabled = False
                    cmdUpdateController.Visible = False
                    Me.Visible = False
                    frmMain.Enabled = True
                    frmMain.Close()
                    frmCommunications.btnBluetoothDisconnect_Click(Nothing, Nothing)
                    frmCommunications.Enabled = False
                    frmCommunications.pbAVCConnect.Style = ProgressBarStyle.Marquee
                    WaitTicker(4000)
                    ControlBox = True
                    Me.Enabled = True
                    Me.Cursor = Cursors.Default
                    frmCommunications.pbAVCConnect.Style = ProgressBarStyle.Continuous
                    frmCommunications.Enabled = True

                    openMessageForm("Controller Memory Saved to Flash and Factory Defaults", Nothing, "")
                    Me.Visible = True
                    Close()
                    Exit Sub
                Else
                    ' Only the highlights and buttons are reset here. The flash save for this path
                    ' runs in the FactoryDefaults block after the outer If.
                    txtElectronicSerialNumber.BackColor = Color.White
                    txtTagName.BackColor = Color.White
                    txtModelNumber.BackColor = Color.White
                    cmdUpdateScreen.Visible = False
                    cmdUpdateController.Visible = False
                End If
            Else
                ' On Cancel the serial number and flash count are not written. Model and date are
                ' still written every time, and the tag only if it changed.
                FactoryDefaults = False
                v1 = txtModelNumber.Text
                Write_modelString()
                WaitTicker(10)
                Dim I64 As Long
                I64 = DateTimeToUnixTimestamp(txtMfgDate.Text)
                v1 = I64.ToString
                Write_mfrDate()
                WaitTicker(10)

                'New Code for V.44
                If DevTagString <> txtTagName.Text Then

                    ' AndAlso shows the prompt only for GARVIDEXFirmwareTest devices. If it is
                    ' declined, the tag is not written at all, because the ElseIf below needs
                    ' GARVIDEXFirmwareTest to be False.
                    If GARVIDEXFirmwareTest() AndAlso openMessageForm("Are you sure you want to change the tag name? This will disconnect Insight from the transmitter.", PublicMessageOptions.OKCANCEL, "Overwrite Tag Name") = vbOK Then

                        ' Saves the new tag, commits it to flash and updates the Bluetooth
                        ' configuration before the form tears down the connection.
                        v1 = txtTagName.Text
                        Write_tagString()
                        WaitTicker(10)

                        Write_flshWrite()
                        WaitTicker(10)

                        flDirty()
                        WaitTicker(10)

                        v1 = txtTagName.Text
                        v2 = "1"
                        v3 = "0"
                        v4 = Nothing
                        v5 = Nothing
                        Write_bleConfig1()
                        WaitTicker(10)

                        ' Uses the same disconnect and wait sequence as the factory-defaults path
                        ' above.
                        Me.Enabled = False
                        cmdUpdateController.Visible = False
                        Me.Visible = False
                        frmMain.Enabled = True
                        frmMain.Close()
                        frmCommunications.btnBluetoothDisconnect_Click(Nothing, Nothing)
                        frmCommunications.Enabled = False
                        frmCommunications.pbAVCConnect.Style = ProgressBarStyle.Marquee
                        WaitTicker(4000)
                        ControlBox = True
                        Me.Enabled = True
                        Me.Cursor = Cursors.Default
                        frmCommunications.pbAVCConnect.Style = ProgressBarStyle.Continuous
                        frmCommunications.Enabled = True
                        openMessageForm("Tag name change completed!", Nothing, "")
                        Me.Visible = True
                        Close()
                        Exit Sub
                    ElseIf Not GARVIDEXFirmwareTest() Then
                        v1 = txtTagName.Text
                        Write_tagString()
                        WaitTicker(10)
                    End If
                End If
                txtElectronicSerialNumber.BackColor = Color.White
                txtTagName.BackColor = Color.White
                txtModelNumber.BackColor = Color.White
                cmdUpdateScreen.Visible = False
                cmdUpdateController.Visible = False
            End If
        Else
            ' Model and date are written even if they did not change. The serial field is never
            ' sent on this path.
            v1 = txtModelNumber.Text
            Write_modelString()
            WaitTicker(10)

            Dim I64 As Long
            I64 = DateTimeToUnixTimestamp(txtMfgDate.Text)
            v1 = I64.ToString
            Write_mfrDate()
            WaitTicker(10)

            If DevTagString <> txtTagName.Text Then

                ' Handles a tag change the same way as the Cancel branch: a confirmed prompt and
                ' disconnect when GARVIDEXFirmwareTest is True, and a direct write otherwise.
                If GARVIDEXFirmwareTest() AndAlso openMessageForm("Are you sure you want to change the tag name? This will disconnect Insight from the transmitter.", PublicMessageOptions.OKCANCEL, "Overwrite Tag Name") = vbOK Then
                    v1 = txtTagName.Text
                    Write_tagString()
                    WaitTicker(10)

                    Write_flshWrite()
                    WaitTicker(10)

                    flDirty()
                    WaitTicker(10)

                    v1 = txtTagName.Text
                    v2 = "1"
                    v3 = "0"
                    v4 = Nothing
                    v5 = Nothing
                    Write_bleConfig1()
                    WaitTicker(10)

                    Me.Enabled = False
                    cmdUpdateController.Visible = False
                    Me.Visible = False
                    frmMain.Enabled = True
                    frmMain.Close()
                    frmCommunications.btnBluetoothDisconnect_Click(Nothing, Nothing)
                    frmCommunications.Enabled = False
                    frmCommunications.pbAVCConnect.Style = ProgressBarStyle.Marquee
                    WaitTicker(4000)
                    ControlBox = True
                    Me.Enabled = True
                    Me.Cursor = Cursors.Default
                    frmCommunications.pbAVCConnect.Style = ProgressBarStyle.Continuous
                    frmCommunications.Enabled = True
                    openMessageForm("Tag name change completed!", Nothing, "")
                    Me.Visible = True
                    Close()
                    Exit Sub
                ElseIf Not GARVIDEXFirmwareTest() Then
                    v1 = txtTagName.Text
                    Write_tagString()
                    WaitTicker(10)

                End If
            End If
            txtElectronicSerialNumber.BackColor = Color.White
            txtTagName.BackColor = Color.White
            txtModelNumber.BackColor = Color.White
            cmdUpdateScreen.Visible = False
            cmdUpdateController.Visible = False
        End If
        ' Reached with FactoryDefaults True only after OK when GARVIDEXFirmwareTest was False. The
        ' GARVIDEXFirmwareTest path has already exited.
        If FactoryDefaults Then
            ' Runs the flash write, then flDirty, and only after both clears NeedToCommitToFlash.
            Write_flshWrite()
            WaitTicker(10)

            flDirty()
            WaitTicker(10)

            NeedToCommitToFlash = False

            openMessageForm("Transmitter Memory Saved to Flash and Factory Defaults", PublicMessageOptions.OKONLY, "")
        End If

        ResetWindow()
        FactoryDefaults = False
    End Sub

    ''' <summary>
    ''' Discards edits by reading the values back from the device and clearing every highlight.
    ''' </summary>
    Private Sub cmdUpdateScreen_Click(sender As Object, e As EventArgs) Handles cmdUpdateScreen.Click
        RefreshScreenData()
        ResetWindow()
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    ''' <summary>
    ''' ValidKeyPressed is shared state that KeyPressService also sets in the KeyPress handler
    ''' further down.
    ''' </summary>
    Private Sub txtElectronicSerialNumber_KeyDown(sender As Object, e As KeyEventArgs) Handles txtElectronicSerialNumber.KeyDown
        If ValidKeyPressed Then
            ShowUpdate(sender)
        End If
    End Sub

    ''' <summary>
    ''' Any key down marks the tag field as changed, with no key filtering.
    ''' </summary>
    Private Sub txtTagName_KeyDown(sender As Object, e As KeyEventArgs) Handles txtTagName.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtModelNumber_KeyDown(sender As Object, e As KeyEventArgs) Handles txtModelNumber.KeyDown
        ShowUpdate(sender)
    End Sub

    ''' <summary>
    ''' A visible update button means there are unsaved edits. Cancel keeps the form open, Yes
    ''' writes the edits first, and No closes without writing.
    ''' </summary>
    Private Sub TransmitterIdentification_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim Answer As Object
        If cmdUpdateController.Visible = True Then
            Answer = openMessageForm("Update Transmitter?", PublicMessageOptions.YESNOCANCEL, "")
            If Answer = PublicMessageResults.Canceled Then
                e.Cancel = True
            ElseIf Answer = PublicMessageResults.Yes Then
                SendToTransmitter()
            End If
        End If
    End Sub

    Private Sub frmIdentification_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Places the form using the position that GetRelativePosition returns.
        Location = GetRelativePosition()

        'Set the Title Message when the form is opened
        If DeviceType = "GARVIDEX4000" Then
            ' Title model: GARVIDEX4000 by device type, otherwise GARVIDEX6000 when GARVIDEXFirmwareTest is True,
            ' else GARVIDEX3000.
            Me.Text = (String.Format("{0} Transmitter Identification", "GARVIDEX4000"))
        Else
            If GARVIDEXFirmwareTest() Then
                Me.Text = (String.Format("{0} Transmitter Identification", "GARVIDEX6000"))
            Else
                Me.Text = (String.Format("{0} Transmitter Identification", "GARVIDEX3000"))
            End If
        End If
        ' Filling the fields by code raises no KeyDown, but the buttons are hidden after the first
        ' read so the form opens with no pending change.
        RefreshScreenData()
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False
    End Sub

    Private Sub cmdUpdateController_VisibleChanged(sender As Object, e As EventArgs) Handles cmdUpdateController.VisibleChanged
        ' Keeps the UpdateController item in step with the button, so both ways to send appear and
        ' disappear together.
        UpdateController.Visible = cmdUpdateController.Visible
    End Sub

    Private Sub UpdateController_Click(sender As Object, e As EventArgs) Handles UpdateController.Click
        UpdateControllerId()
    End Sub

    Private Sub RefreshScreen_Click(sender As Object, e As EventArgs) Handles RefreshScreen.Click
        RefreshScreenData()
    End Sub

    ''' <summary>
    ''' Marks a change only when ValidKeyPressed is set, the same check the serial field uses.
    ''' </summary>
    Private Sub CmboUnits_SelectionChangeCommitted(sender As Object, e As EventArgs)
        If ValidKeyPressed Then
            ShowUpdate(sender)
        End If
    End Sub

    ''' <summary>
    ''' sender is typed Object, so BackColor is resolved at run time. Any control passed here must
    ''' have a BackColor property.
    ''' </summary>
    Friend Sub ShowUpdate(sender As Object)
        'Changes made, worthy of updating the channel
        sender.BackColor = Color.Yellow
        cmdUpdateScreen.Visible = True
        cmdUpdateController.Visible = True
    End Sub
    Private Sub txtElectronicSerialNumber_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtElectronicSerialNumber.KeyPress
        ' Passes the allowed characters "0123456789" to KeyPressService, which decides
        ' ValidKeyPressed. The field is highlighted only when that flag is set.
        KeyPressService(sender, e, "0123456789")
        If ValidKeyPressed Then
            ShowUpdate(sender)
        End If
    End Sub

    Public Sub SendToTransmitter()
        Dim LookForFlash As Boolean
        ' An entry IsDate rejects stops every write, and the only result is the warning message.
        Dim ValidDate As Boolean = IsDate(txtMfgDate.Text)
        If ValidDate Then

            ' Autopolling is turned off for the whole write sequence and then set back to whatever
            ' it was before.
            LookForFlash = Mod1_PublicVars.AutopollEnable
            Mod1_PublicVars.AutopollEnable = False
            UpdateControllerId()
            Mod1_PublicVars.AutopollEnable = LookForFlash
            ' The status strip shows the serial number in red with a tooltip when it is below 1.
            ' For example, a serial of "0" shows "S/N: 0" in red.
            frmMain.tssl1Sn.Text = "S/N: " & ElecSerialNumber
            If Val(ElecSerialNumber) < 1 Then
                frmMain.tssl1Sn.ForeColor = Color.Red
                frmMain.tssl1Sn.ToolTipText = "Invalid Serial Number. Contact Factory"
            Else
                frmMain.tssl1Sn.ForeColor = Color.Black
                frmMain.tssl1Sn.ToolTipText = ""
            End If
            frmMain.tssl1TagName.Text = "GARVIDEX TAG: " & DevTagString
        Else
            openMessageForm("Please Enter a valid Mfg. Date", PublicMessageOptions.EXCLAMATION, "Invalid Mfg. Date")
        End If

        ' Runs after both valid and invalid dates. After an invalid date the update button is
        ' still visible, so the close triggers FormClosing, which asks again.
        If My.Settings.CloseWindowAfterUpdate Then Close()

    End Sub
End Class
