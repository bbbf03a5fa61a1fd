' Shows a controller's identification fields (serial number, valve ids, units, tag, model,
' manufacturing date, BACnet device instance) and writes edits back to it. On load the form calls
' a series of controller routines, then RefreshScreenData copies shared module values into the
' controls. Typing in a field marks it yellow through ShowUpdate and shows the update buttons.
' UpdateControllerId writes the fields in a fixed order, with a WaitTicker pause after each write,
' along one of three paths: a serial entered while the stored one is -1 (optionally saved as
' factory defaults), or plain field writes. On the two non-factory paths, a changed tag name also
' commits to flash, closes the main form and drops an active Bluetooth session.
Imports System.Text.RegularExpressions


Public Class frmAVC_Identification

    Dim ChangeMade As Boolean
    ''' <summary>
    ''' The character class also contains the comma, so ',' passes CheckForAlphaNumericKey along
    ''' with ASCII letters and digits.
    ''' </summary>
    Dim alphaNumRegex As New Regex("[A-Z,a-z,0-9]")

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click

        Me.Close()
    End Sub

    Private Sub RefreshToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshToolStripMenuItem.Click
        RefreshScreenData()
    End Sub
    ''' <summary>
    ''' Copies the shared module values into the controls, then clears every yellow highlight and
    ''' hides both update buttons whether or not a device is present, which discards any unsent
    ''' edits on screen.
    ''' </summary>
    Friend Sub RefreshScreenData()

        If (DeviceAvailable = True) Then
            'Add Controller Information Display Fields
            If FWVersionMajor < 1.5 Or DeviceType = "AVC2000" Then
                lblbacDevId.Visible = False
                Label12.Visible = False
            Else
                lblbacDevId.Visible = True
                Label12.Visible = True
            End If
            lblbacDevId.Text = CStr(BACnetDeviceId)
            lblSoftwareVersion.Text = AVC5_TransmitterVersion
            lblCPUId.Text = cpuIdNumber
            lblCPUType.Text = CStr(cpuTypeNumber)
            lblCommunicationsAddress.Text = macAddress
            txtElectronicSerialNumber.Text = ElecSerialNumber
            txtValve1Id.Text = AVC5_vlvId1
            txtValve2Id.Text = AVC5_vlvId2
            txtTagName.Text = DevTagString
            ' A stored serial below 1 (for example "-1", "0" or an empty string, which Val reads
            ' as 0) unlocks the serial and model boxes and shows the serial in red so it can be
            ' entered. Any higher serial locks the serial box.
            If Val(ElecSerialNumber) < 1 Then
                txtElectronicSerialNumber.Enabled = True
                txtModelNumber.Enabled = True
                txtElectronicSerialNumber.ForeColor = Color.Red
            Else
                txtElectronicSerialNumber.Enabled = False
                txtElectronicSerialNumber.ForeColor = Color.Black
            End If
            ' Val of the stored units value is used directly as the combo index, so the combo's
            ' item order must match the controller's unit codes.
            CmboUnits.SelectedIndex = CInt(Val(flUnitsBacnet))
            txtModelNumber.Text = DevModelString
            ' For a serial of 0 or more, the stored manufacturing date is read as a Unix
            ' timestamp. For a negative serial such as -1, today's date string is shown instead.
            If Val(ElecSerialNumber) > -1 Then
                txtMfgDate.Text = UnixTimestampToDateTime(CLng(DevMfrDate))
            Else
                txtMfgDate.Text = DateString
            End If

        Else
            ' With no device, only autopolling is turned off and the controls keep their last
            ' values.
            AutopollEnable = False
        End If
        CmboUnits.BackColor = Color.White
        txtElectronicSerialNumber.BackColor = Color.White
        txtValve1Id.BackColor = Color.White
        txtValve2Id.BackColor = Color.White
        txtTagName.BackColor = Color.White
        txtModelNumber.BackColor = Color.White
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False

    End Sub

    Private Sub cmdUpdateController_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateController.Click

        ' The date is validated here because UpdateControllerId converts txtMfgDate to a Unix
        ' timestamp on every path. Controller data requests and autopolling are suspended during
        ' the writes and then restored to their earlier values rather than forced back on.
        If IsDate(txtMfgDate.Text) Then
            Dim recheckvalue As Boolean = DisableControllerDataRequests
            Dim autoPollValue As Boolean = AutopollEnable
            DisableControllerDataRequests = True
            AutopollEnable = False
            UpdateControllerId()
            DisableControllerDataRequests = recheckvalue
            AutopollEnable = autoPollValue
            If My.Settings.CloseWindowAfterUpdate = True Then
                Me.Close()
            End If
        Else
            openMessageForm("Please Enter a valid Mfg. Date", PublicMessageOptions.EXCLAMATION, "Invalid Mfg. Date")
        End If
    End Sub

    ''' <summary>
    ''' The flashBurn flag is only ever set to True on the factory-default path. The flush at the
    ''' end of this method therefore only runs after the user accepts that dialog.
    ''' </summary>
    Private Sub UpdateControllerId()
        Dim flashBurn As Boolean
        Dim bacDevId As Object

        ' This is the factory path. It applies only when the stored serial is exactly -1 and the
        ' new text is not blank and evaluates to 0 or more. Every other case falls through to the
        ' plain field writes at the end.
        If Val(ElecSerialNumber) = CDbl("-1") And Val(txtElectronicSerialNumber.Text) > -1 And (txtElectronicSerialNumber.Text.Trim() <> "") Then 'new electronic serial number is greater than zero and just invalid input
            Dim elecSNumEnd As String = txtElectronicSerialNumber.Text
            ' For serials longer than five characters, the start position is length minus 5, so
            ' Mid keeps the last six characters. Example: "12345678" has length 8, so it starts at
            ' 3 and gives "345678".
            If Len(txtElectronicSerialNumber.Text) > 5 Then
                elecSNumEnd = Len(txtElectronicSerialNumber.Text) - 5
                ' The device instance is derived from the serial only while the label reads
                ' exactly "109". Otherwise the instance already shown is kept.
                If lblbacDevId.Text = "109" Then
                    bacDevId = Mid(txtElectronicSerialNumber.Text, CInt(elecSNumEnd))
                Else
                    bacDevId = lblbacDevId.Text
                End If
            Else
                If lblbacDevId.Text = "109" Then
                    bacDevId = txtElectronicSerialNumber.Text
                Else
                    bacDevId = lblbacDevId.Text
                End If
            End If
            Dim result1 As Object
            ' The warning shows the device instance that will be written and the default airflow
            ' setpoint, formatted with no decimals.
            result1 = "YOU HAVE CHANGED THE" & vbCrLf & "CONTROLLER ELECTRONIC SERIAL NUMBER" & vbCrLf & vbCrLf & vbCrLf & "Changing the Electronic Serial Number WILL:" & vbCrLf & vbCrLf & "     1) Cause the current configuration to" & vbCrLf & "           be saved to FLASH" & vbCrLf & vbCrLf & "     2) Cause the current configuration to" & vbCrLf & "           be saved as FACTORY DEFAULTS. " & vbCrLf & vbCrLf & "     3) Set the  BACnet Device Object Instance" & vbCrLf & "          to the Default value " & bacDevId & "." & vbCrLf & vbCrLf & "     4) Set the  Active BACnet Airflow Setpoint to" & vbCrLf & "          the Default Value " & Format(Val(AVC5_flSafeSet_bacNETDefaultStpt), "0") & vbCrLf & vbCrLf
            result1 = result1 & "This will disconnect Insight from the controller." & vbCrLf & vbCrLf

            Dim result As DialogResult = MessageBox.Show(CStr(result1), "Save as Factory Defaults", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)
            ' Choosing OK writes every field, including the tag, device instance and serial, then
            ' commits to flash. Cancel takes the branch below, which never writes the serial or
            ' the device instance.
            If result = Windows.Forms.DialogResult.OK Then
                flashBurn = True
                v1 = txtValve1Id.Text
                Write_AVC5_vlvId_1()
                WaitTicker(10)
                v1 = txtValve2Id.Text
                Write_AVC5_vlvId_2()
                WaitTicker(10)
                v1 = CmboUnits.SelectedIndex
                v2 = AVC5_BacNetVelUnits
                v3 = AVC5_DisplayVolUnits
                v4 = AVC5_DisplayVelUnits
                v5 = AVC5_FhDisplayMode
                Write_AVC5_flUnits()
                WaitTicker(10)
                v1 = txtTagName.Text
                Write_tagString()
                WaitTicker(10)
                v1 = txtModelNumber.Text
                Write_modelString()
                WaitTicker(10)
                Dim secondsSinceUnixEpoch As Long = DateTimeToUnixTimestamp(txtMfgDate.Text)
                v1 = secondsSinceUnixEpoch.ToString()
                Write_mfrDate()
                WaitTicker(10)
                v1 = bacDevId
                Write_bacDevId()
                WaitTicker(10)
                ' Both this form and the BACnet tools form are updated, so the two show the newly
                ' written instance without a fresh read.
                lblbacDevId.Text = CStr(bacDevId)
                frmAVC_BACnetCommunicationsTools.txtbacDevId.Text = CStr(bacDevId)
                v1 = txtElectronicSerialNumber.Text
                Write_eSn()
                WaitTicker(10)
                v1 = txtTagName.Text
                v2 = "1"
                v3 = "0"
                v4 = Nothing
                v5 = Nothing
                Write_bleConfig1()
                WaitTicker(10)
                ' The form is hidden before the flash commit and the main form is closed. If a
                ' Bluetooth user session is active, it is disconnected and the communications form
                ' is locked with a marquee bar for 4000 ticks before the controls are restored.
                Me.Visible = False
                Write_flshWrite()
                WaitTicker(10)
                cmdUpdateController.Visible = False
                frmAVC_Main.Enabled = True
                frmAVC_Main.Close()
                If frmCommunications.BleUserStatus = True Then
                    frmCommunications.btnBluetoothDisconnect_Click(Nothing, Nothing)
                    frmCommunications.Enabled = False
                    frmCommunications.pbAVCConnect.Style = ProgressBarStyle.Marquee

                    WaitTicker(4000)
                    Me.ControlBox = True
                    Me.Enabled = True
                    Me.Cursor = Cursors.Default
                    pbTagChange.Visible = False
                    frmCommunications.pbAVCConnect.Style = ProgressBarStyle.Continuous
                    frmCommunications.Enabled = True
                    Call openMessageForm("Controller Memory Saved to Flash and Factory Defaults", PublicMessageOptions.OKONLY, "")
                End If
                Me.Close()
                txtElectronicSerialNumber.BackColor = Color.White
                txtValve1Id.BackColor = Color.White
                txtValve2Id.BackColor = Color.White
                txtTagName.BackColor = Color.White
                txtModelNumber.BackColor = Color.White
                cmdUpdateScreen.Visible = False
                cmdUpdateController.Visible = False
            Else 'DO NOT WANT FACTORY DEFAULTS
                ' Without factory defaults, the valve ids, units, model and manufacturing date are
                ' written unconditionally. The tag is written only after a separate confirmation.
                flashBurn = False
                'Begin gathering data to write to controller automatically.
                v1 = txtValve1Id.Text
                Write_AVC5_vlvId_1()
                WaitTicker(10)
                v1 = txtValve2Id.Text
                Write_AVC5_vlvId_2()
                WaitTicker(10)
                v1 = CmboUnits.SelectedIndex
                v2 = AVC5_BacNetVelUnits
                v3 = AVC5_DisplayVolUnits
                v4 = AVC5_DisplayVelUnits
                v5 = AVC5_FhDisplayMode
                Write_AVC5_flUnits()
                WaitTicker(10)
                WaitTicker(10)
                v1 = txtModelNumber.Text
                Write_modelString()
                WaitTicker(10)
                Dim secondsSinceUnixEpoch As Long = DateTimeToUnixTimestamp(txtMfgDate.Text)
                v1 = secondsSinceUnixEpoch.ToString()
                Write_mfrDate()
                WaitTicker(10)
                If DevTagString <> txtTagName.Text Then
                    ' openMessageForm returning 1 is treated as confirmation. Declining leaves the
                    ' tag unwritten but keeps the fields already sent above.
                    If openMessageForm("Are you sure you want to change the tag name? This will prompt a disconnect from the controller.", PublicMessageOptions.OKCANCEL, "Overwrite Tag Name") = 1 Then
                        v1 = txtTagName.Text
                        Write_tagString()
                        WaitTicker(10)
                        v1 = txtTagName.Text
                        v2 = "1"
                        v3 = "0"
                        v4 = Nothing
                        v5 = Nothing
                        ' The tag text is passed again together with "1" and "0" before
                        ' Write_bleConfig1. Its last two slots are cleared here, while the plain
                        ' path below fills them with the Bluetooth timeout values.
                        Write_bleConfig1()
                        WaitTicker(10)
                        cmdUpdateController.Visible = False
                        Me.Visible = False
                        Write_flshWrite()
                        WaitTicker(10)
                        frmAVC_Main.Enabled = True
                        frmAVC_Main.Close()
                        If frmCommunications.BleUserStatus = True Then
                            frmCommunications.btnBluetoothDisconnect_Click(Nothing, Nothing)
                            frmCommunications.Enabled = False
                            frmCommunications.pbAVCConnect.Style = ProgressBarStyle.Marquee
                            WaitTicker(4000)
                            Me.ControlBox = True
                            Me.Enabled = True
                            Me.Cursor = Cursors.Default
                            pbTagChange.Visible = False
                            frmCommunications.pbAVCConnect.Style = ProgressBarStyle.Continuous
                            frmCommunications.Enabled = True
                            MsgBox("Tag name change completed!")
                        End If
                        Me.Close()
                    Else ' Do not intend to over write the tag name.

                    End If
                End If
                txtElectronicSerialNumber.BackColor = Color.White
                txtValve1Id.BackColor = Color.White
                txtValve2Id.BackColor = Color.White
                txtTagName.BackColor = Color.White
                txtModelNumber.BackColor = Color.White
                cmdUpdateScreen.Visible = False
                cmdUpdateController.Visible = False
            End If
        Else 'No new SN... just write the other fields
            ' Plain path with no serial change: the same fixed write order is used without the
            ' serial or the device instance, and nothing is committed to flash unless the tag
            ' changes.
            v1 = txtValve1Id.Text
            Write_AVC5_vlvId_1()
            WaitTicker(10)
            v1 = txtValve2Id.Text
            Write_AVC5_vlvId_2()
            WaitTicker(10)
            v1 = CmboUnits.SelectedIndex
            v2 = AVC5_BacNetVelUnits
            v3 = AVC5_DisplayVolUnits
            v4 = AVC5_DisplayVelUnits
            v5 = AVC5_FhDisplayMode
            Write_AVC5_flUnits()
            WaitTicker(10)
            v1 = txtModelNumber.Text
            Write_modelString()
            WaitTicker(10)
            Dim secondsSinceUnixEpoch As Long = DateTimeToUnixTimestamp(txtMfgDate.Text)
            v1 = secondsSinceUnixEpoch.ToString()
            Write_mfrDate()
            WaitTicker(10)
            If DevTagString <> txtTagName.Text Then
                ' Unlike the earlier branches, this confirmation uses MsgBox. On OK the form is
                ' disabled with a wait cursor and progress bar, and it waits 100 ticks after the
                ' Bluetooth configuration write instead of 10.
                Dim resultbtw As Boolean = MsgBox("Are you sure you want to change the tag name? This will disconnect Insight from the controller.", MsgBoxStyle.OkCancel, "Overwrite Tag Name") = MsgBoxResult.Ok
                If resultbtw Then
                    pbTagChange.Visible = True
                    Me.Cursor = Cursors.WaitCursor
                    Me.ControlBox = False
                    Me.Enabled = False
                    v1 = txtTagName.Text
                    Write_tagString()
                    v1 = txtTagName.Text
                    v2 = "1"
                    v3 = "0"
                    v4 = bleRequestsTimeout
                    v5 = resetBluetoothTimeout
                    Write_bleConfig1()
                    WaitTicker(100)
                    cmdUpdateController.Visible = False
                    Me.Visible = False
                    Write_flshWrite()
                    WaitTicker(10)
                    frmAVC_Main.Enabled = True
                    frmAVC_Main.Close()
                    If frmCommunications.BleUserStatus = True Then
                        frmCommunications.btnBluetoothDisconnect_Click(Nothing, Nothing)
                        frmCommunications.Enabled = False
                        frmCommunications.pbAVCConnect.Style = ProgressBarStyle.Marquee
                        WaitTicker(4000)
                        Me.ControlBox = True
                        Me.Enabled = True
                        Me.Cursor = Cursors.Default
                        pbTagChange.Visible = False
                        frmCommunications.pbAVCConnect.Style = ProgressBarStyle.Continuous
                        frmCommunications.Enabled = True
                        MsgBox("Tag name change completed!")
                    End If
                    Me.Enabled = True
                    Me.Close()
                Else  ' Do not intend to overwrite the tag name
                End If
            End If

            WaitTicker(10)
            txtElectronicSerialNumber.BackColor = Color.White
            txtValve1Id.BackColor = Color.White
            txtValve2Id.BackColor = Color.White
            txtTagName.BackColor = Color.White
            txtModelNumber.BackColor = Color.White
            cmdUpdateScreen.Visible = False
            cmdUpdateController.Visible = False

        End If
        ' Reached only after the factory path was accepted: a second flash commit is issued and
        ' the pending-flash flag is cleared.
        If flashBurn = True Then
            Write_flshWrite()
            WaitTicker(10)
            NeedToCommitToFlash = False
            MsgBox("Controller Memory Saved to Flash and Factory Defaults")
        End If
        ' The refresh reloads the controls from the shared values and hides the update buttons
        ' again.
        RefreshScreenData()
        flashBurn = False
    End Sub

    Private Sub ControllerInformationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ControllerInformationToolStripMenuItem.Click

        frmAVC_SelectFormToDisplay.Show()

    End Sub

    ''' <summary>
    ''' Discards on-screen edits by reloading the stored values, then hides the buttons.
    ''' </summary>
    Private Sub cmdUpdateScreen_Click(sender As Object, e As EventArgs) Handles cmdUpdateScreen.Click

        RefreshScreenData()
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False

    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' KeyDown fires for any key, including arrows and Tab, so merely navigating in a field marks
    ''' it changed. The same applies to the other KeyDown handlers below.
    ''' </summary>
    Private Sub txtElectronicSerialNumber_KeyDown(sender As Object, e As KeyEventArgs) Handles txtElectronicSerialNumber.KeyDown

        ShowUpdate(sender)

    End Sub

    Private Sub txtValve1Id_KeyDown(sender As Object, e As KeyEventArgs) Handles txtValve1Id.KeyDown

        ShowUpdate(sender)

    End Sub

    Private Sub txtValve2Id_KeyDown(sender As Object, e As KeyEventArgs) Handles txtValve2Id.KeyDown

        ShowUpdate(sender)

    End Sub

    Private Sub txtTagName_KeyDown(sender As Object, e As KeyEventArgs) Handles txtTagName.KeyDown

        ShowUpdate(sender)

    End Sub

    Private Sub txtModelNumber_KeyDown(sender As Object, e As KeyEventArgs) Handles txtModelNumber.KeyDown

        ShowUpdate(sender)

    End Sub

    Private Sub frmAVC_Identification_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed

    End Sub

    ''' <summary>
    ''' The BACnet address and instance controls are hidden for an AVC2000. Six controller routines
    ''' are then called in sequence, each followed by WaitTicker(10), before RefreshScreenData fills
    ''' the controls.
    ''' </summary>
    Private Sub frmIdentification_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Location = GetRelativePosition()
        If DeviceType = "AVC2000" Then
            Label5.Visible = False 'BACnet Communication MAC Address
            lblCommunicationsAddress.Visible = False
            Label12.Visible = False 'BacNet Device Object Instance Number
            lblbacDevId.Visible = False
        Else
            Label5.Visible = True
            lblCommunicationsAddress.Visible = True
            Label12.Visible = True
            lblbacDevId.Visible = True
        End If

        bacDevId()
        WaitTicker(10)

        cpuId()
        WaitTicker(10)

        cpuType()
        WaitTicker(10)

        AVC5_vlvId_1()
        WaitTicker(10)

        AVC5_flUnits()
        WaitTicker(10)

        modelString()
        WaitTicker(10)

        RefreshScreenData()


        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False
    End Sub

    ''' <summary>
    ''' Keeps the menu item UpdateController in step with the button, so both appear and disappear
    ''' together.
    ''' </summary>
    Private Sub cmdUpdateController_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmdUpdateController.VisibleChanged
        UpdateController.Visible = cmdUpdateController.Visible
    End Sub

    ''' <summary>
    ''' This menu entry calls UpdateControllerId directly. It skips the date check and the
    ''' suspension of data requests and autopolling that cmdUpdateController_Click applies.
    ''' </summary>
    Private Sub UpdateController_Click(sender As Object, e As EventArgs) Handles UpdateController.Click
        UpdateControllerId()
    End Sub

    Private Sub RefreshScreen_Click(sender As Object, e As EventArgs) Handles RefreshScreen.Click
        RefreshScreenData()
    End Sub

    Private Sub CmboUnits_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CmboUnits.SelectionChangeCommitted
        ShowUpdate(sender)
    End Sub

    ''' <summary>
    ''' The sender is accessed late-bound, so any control with a BackColor property can be passed.
    ''' The update buttons appear only when a device is available. The controller button stays
    ''' hidden when both debug checkboxes on the communications form are checked.
    ''' </summary>
    Friend Sub ShowUpdate(sender As Object)

        sender.BackColor = Color.Yellow
        If DeviceAvailable = True Then
            cmdUpdateScreen.Visible = True
            If frmCommunications.chkDebugMode.Checked = True And frmCommunications.chkDebugModeV.Checked = True Then
            Else
                cmdUpdateController.Visible = True
            End If
        End If
    End Sub

    Private Sub txtElectronicSerialNumber_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtElectronicSerialNumber.KeyPress
        '--- Can do this for all numeric textboxes!
        CheckForNumericKey(e)
    End Sub

    ''' <summary>
    ''' The parameter is untyped and its members are resolved at run time, so it must be a
    ''' KeyPressEventArgs. Enter (13) and Backspace (8) always pass. Any other character that
    ''' IsNumeric rejects beeps and is marked handled, so it never reaches the text box.
    ''' </summary>
    Friend Sub CheckForNumericKey(ByVal e)
        If (((Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8)) AndAlso (Not IsNumeric(e.KeyChar))) Then
            Beep()
            e.Handled = True
        End If

    End Sub
    ''' <summary>
    ''' Works like CheckForNumericKey but tests each character against alphaNumRegex, and it rejects
    ''' keys silently without a beep.
    ''' </summary>
    Friend Sub CheckForAlphaNumericKey(ByVal e)
        If (((Asc(e.keyChar) <> 13) And (Asc(e.KeyChar) <> 8)) AndAlso (Not alphaNumRegex.IsMatch(e.KeyChar))) Then
            e.Handled = True
        End If
    End Sub


End Class
