''' <summary>
''' Lets the user view and edit six controller filter settings, each shown on a slider as a
''' percentage, plus an on/off flag for a second displayed fv filter. Load first checks the firmware
''' level and device type, then RefreshScreenData reads the values from the controller and fills the
''' sliders and their percent labels. Any slider or checkbox change goes through
''' TestForSerialPort1Open, which highlights the control and shows the update buttons. The write
''' path rebuilds each filter from the label text, not the slider, and sends the results through v1
''' to v7. SecondDisplayedFvFilterEnabled carries the flag from the read, through checkbox edits, to
''' the write.
''' </summary>
Public Class frmAVC_DisplayAndIoFilters

    ''' <summary>
    ''' Holds the controller's second displayed fv filter flag as text. It is set from the
    ''' controller on each refresh, set to "1" or "0" when the checkbox changes, and sent as v7 on
    ''' update.
    ''' </summary>
    Private SecondDisplayedFvFilterEnabled As String

    Private Sub frmDisplayAndIoFilters_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
    End Sub

    Private Sub frmDisplayAndIoFilters_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Location = GetRelativePosition()

        ' The Then branch is empty, so the form stays open only when the firmware level is within
        ' the inclusive range or the device is an AVC4000. Otherwise it shows a message, closes,
        ' and skips the refresh.
        If (Val(FirmwareLevelTest) >= AVC5_FirmwareLevelFHMStart And Val(FirmwareLevelTest) <= AVC5_FirmwareLevelFHMEnd) Or (DeviceType = "AVC4000") Then

        Else
            openMessageForm("This Controller Does Not Support AFC5000 Functions", PublicMessageOptions.INFORMATION, "AFC5000 Functions Not Support ")
            Me.Close()
            Exit Sub
        End If


        ' Filling the sliders raises their ValueChanged handlers, which turn controls yellow and
        ' show the buttons. The buttons are hidden again after the refresh.
        RefreshScreenData()
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False

        ' Only SuperUser sees the displayed fv, cfm and open area rows and the second filter
        ' checkbox. The analog out rows stay visible to everyone.
        Label3.Visible = SuperUser
        tbfiltc_displayed_fv.Visible = SuperUser
        lblfiltc_displayed_fv.Visible = SuperUser
        Label1.Visible = SuperUser
        tbfiltc_displayed_cfm.Visible = SuperUser
        lblfiltc_displayed_cfm.Visible = SuperUser
        Label5.Visible = SuperUser
        tbfiltc_displayed_face_open_area.Visible = SuperUser
        lblfiltc_displayed_face_open_area.Visible = SuperUser
        chkSecondDisplayFilter.Visible = SuperUser

    End Sub ' frmDisplayAndIoFilters_Load()

    Friend Sub RefreshScreenData()
        Try
            If DeviceAvailable Then
                ' AVC5_filtc is called before the AVC5_ filter values below are read.
                AVC5_filtc()
                WaitTicker(10)

                ' The slider shows one minus the filter, as a percent. For example, a filter of
                ' 0.25 shows as 75. The sliders allow 0 to 95, so a filter below 0.05 is out of
                ' range and is held at the slider limit.
                tbfiltc_displayed_cfm.Value = Math.Min(tbfiltc_displayed_cfm.Maximum, Math.Max(tbfiltc_displayed_cfm.Minimum, (1 - AVC5_DisplayedCfmFilter) * 100))
                tbfiltc_analog_out_cfm.Value = Math.Min(tbfiltc_analog_out_cfm.Maximum, Math.Max(tbfiltc_analog_out_cfm.Minimum, (1 - AVC5_AoCfmFilter) * 100))
                tbfiltc_displayed_fv.Value = Math.Min(tbfiltc_displayed_fv.Maximum, Math.Max(tbfiltc_displayed_fv.Minimum, (1 - AVC5_DisplayedFvFilter) * 100))
                tbfiltc_analog_out_fv.Value = Math.Min(tbfiltc_analog_out_fv.Maximum, Math.Max(tbfiltc_analog_out_fv.Minimum, (1 - AVC5_AOFvFilter) * 100))
                tbfiltc_displayed_face_open_area.Value = Math.Min(tbfiltc_displayed_face_open_area.Maximum, Math.Max(tbfiltc_displayed_face_open_area.Minimum, (1 - AVC5_DisplayedFaceOpenAreaFilter) * 100))
                tbfiltc_analog_out_face_open_area.Value = Math.Min(tbfiltc_analog_out_face_open_area.Maximum, Math.Max(tbfiltc_analog_out_face_open_area.Minimum, (1 - AVC5_AoFaceOpenAreaFilter) * 100))

                ' The labels are set here as well as in ValueChanged, because that event does not
                ' fire when a slider already holds the same value. UpdateController reads these
                ' labels, so they must match the sliders.
                lblfiltc_displayed_cfm.Text = tbfiltc_displayed_cfm.Value & "%"
                lblfiltc_analog_out_cfm.Text = tbfiltc_analog_out_cfm.Value & "%"
                lblfiltc_displayed_fv.Text = tbfiltc_displayed_fv.Value & "%"
                lblfiltc_analog_out_fv.Text = tbfiltc_analog_out_fv.Value & "%"
                lblfiltc_displayed_face_open_area.Text = tbfiltc_displayed_face_open_area.Value & "%"
                lblfiltc_analog_out_face_open_area.Text = tbfiltc_analog_out_face_open_area.Value & "%"

                ' Setting Checked fires CheckedChanged only when the state changes, and that
                ' handler then overwrites the field with "1" or "0". If the state does not change,
                ' the text received from the controller is kept. For example, "0" leaves the box
                ' unchecked and "1" checks it.
                SecondDisplayedFvFilterEnabled = AVC5_DisplayedFvSecondFilter
                chkSecondDisplayFilter.Checked = (((Val(AVC5_DisplayedFvSecondFilter)) <> 0))

                ' On an AVC4000, GroupBox1 and GroupBox3 are disabled.
                If DeviceType = "AVC4000" Then
                    GroupBox1.Enabled = False
                    GroupBox3.Enabled = False
                End If
            End If

        Catch ex As Exception
            ' When the device-detached message appears, the port is closed and the communications
            ' form is shut. Any other exception is shown only in debug mode and is otherwise
            ' ignored.
            If InStr(ex.Message, "A device attached to the system") <> 0 Then
                frmCommunications.SerialPort1.Close()
                MsgBox(ex.Message)
                MsgBox("The Insight Program Must Be Restarted", MsgBoxStyle.Critical)
                frmCommunications.Close()
            End If
            If DebugModeFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
        ' This reset runs whether or not the read succeeded or a device was present. It clears the
        ' yellow highlights left by the slider handlers and hides both buttons.
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False
        lblfiltc_displayed_fv.BackColor = Color.Transparent
        lblfiltc_analog_out_fv.BackColor = Color.Transparent
        lblfiltc_displayed_cfm.BackColor = Color.Transparent
        lblfiltc_analog_out_face_open_area.BackColor = Color.Transparent
        lblfiltc_displayed_face_open_area.BackColor = Color.Transparent
        lblfiltc_analog_out_cfm.BackColor = Color.Transparent
        chkSecondDisplayFilter.BackColor = Color.Transparent
        tbfiltc_displayed_fv.BackColor = SystemColors.Control
        tbfiltc_analog_out_fv.BackColor = SystemColors.Control
        tbfiltc_displayed_cfm.BackColor = SystemColors.Control
        tbfiltc_analog_out_face_open_area.BackColor = SystemColors.Control
        tbfiltc_displayed_face_open_area.BackColor = SystemColors.Control
        tbfiltc_analog_out_cfm.BackColor = SystemColors.Control
    End Sub

    Private Sub cmdUpdateController_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdUpdateController.Click



        ' Controller data requests and autopolling are turned off around the write and then
        ' restored to their earlier values. UpdateController catches its own exceptions, so the
        ' restore always runs.
        Dim saveDisableControllerDataRequests As Boolean = DisableControllerDataRequests
        Dim saveAutopollEnable As Boolean = AutopollEnable
        DisableControllerDataRequests = True
        AutopollEnable = False

        UpdateController()

        DisableControllerDataRequests = saveDisableControllerDataRequests
        AutopollEnable = saveAutopollEnable
        NeedToCommitToFlash = True

        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False
        ' A setting decides whether the form closes or re-reads the controller, so the screen then
        ' shows the values the controller now holds.
        If My.Settings.CloseWindowAfterUpdate Then Me.Close() Else RefreshScreenData()

    End Sub

    Private Sub UpdateController()
        Try
            If DeviceAvailable Then

                ' Each filter is rebuilt from its label's percentage. Val reads "75%" as 75,
                ' because it stops at the "%", giving 1 - 0.75 = 0.25. This reverses the
                ' conversion done in RefreshScreenData.
                v1 = (1 - Val(lblfiltc_displayed_cfm.Text) / 100)
                v2 = (1 - Val(lblfiltc_analog_out_cfm.Text) / 100)
                v3 = (1 - Val(lblfiltc_displayed_fv.Text) / 100)
                v4 = (1 - Val(lblfiltc_analog_out_fv.Text) / 100)
                v5 = (1 - Val(lblfiltc_displayed_face_open_area.Text) / 100)
                v6 = (1 - Val(lblfiltc_analog_out_face_open_area.Text) / 100)
                ' The flag is sent as text, either as received from the controller or as "1" or
                ' "0" after a checkbox change.
                v7 = SecondDisplayedFvFilterEnabled
                Write_AVC5_filtc()
                WaitTicker(10)
            End If
        Catch ex As Exception
            If InStr(ex.Message, "A device attached to the system") <> 0 Then
                CloseCommPort()
                MsgBox(ex.Message)
                MsgBox("The Insight Program Must Be Restarted", MsgBoxStyle.Critical)
                frmCommunications.Close()
            End If
            If DebugModeFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

    Private Sub tbfiltc_displayed_fv_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbfiltc_displayed_fv.ValueChanged
        ' Each slider handler mirrors its value into the label and then flags the slider as
        ' edited. The other five handlers work the same way.
        lblfiltc_displayed_fv.Text = tbfiltc_displayed_fv.Value.ToString & "%"
        TestForSerialPort1Open(sender)

    End Sub

    Private Sub tbfiltc_analog_out_fv_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbfiltc_analog_out_fv.ValueChanged
        lblfiltc_analog_out_fv.Text = tbfiltc_analog_out_fv.Value.ToString & "%"
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub tbfiltc_displayed_cfm_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbfiltc_displayed_cfm.ValueChanged
        lblfiltc_displayed_cfm.Text = tbfiltc_displayed_cfm.Value.ToString & "%"
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub tbfiltc_analog_out_face_open_area_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbfiltc_analog_out_face_open_area.ValueChanged
        lblfiltc_analog_out_face_open_area.Text = tbfiltc_analog_out_face_open_area.Value.ToString & "%"
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub tbfiltc_displayed_face_open_area_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbfiltc_displayed_face_open_area.ValueChanged
        lblfiltc_displayed_face_open_area.Text = tbfiltc_displayed_face_open_area.Value.ToString & "%"
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub tbfiltc_analog_out_cfm_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbfiltc_analog_out_cfm.ValueChanged
        lblfiltc_analog_out_cfm.Text = tbfiltc_analog_out_cfm.Value.ToString & "%"
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub cmdUpdateScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateScreen.Click
        RefreshScreenData()
    End Sub

    ''' <summary>
    ''' sender is late-bound, so BackColor is set on whichever control raised the event. Update
    ''' Screen appears only when a device is available. Update Controller is also hidden when both
    ''' debug checkboxes on frmCommunications are checked.
    ''' </summary>
    Public Sub TestForSerialPort1Open(ByVal sender)
        sender.BackColor = Color.Yellow
        If DeviceAvailable Then
            cmdUpdateScreen.Visible = True
            If Not (frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked) Then
                cmdUpdateController.Visible = True
            End If
        End If
    End Sub

    Private Sub chkSecondDisplayFilter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSecondDisplayFilter.CheckedChanged
        If chkSecondDisplayFilter.CheckState = CheckState.Checked Then
            SecondDisplayedFvFilterEnabled = "1"
        Else
            SecondDisplayedFvFilterEnabled = "0"
        End If
    End Sub

    ''' <summary>
    ''' Highlighting is hooked to Click rather than CheckedChanged. Setting Checked in code during a
    ''' refresh does not raise Click, so that refresh does not mark the box as edited.
    ''' </summary>
    Private Sub chkSecondDisplayFilter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSecondDisplayFilter.Click
        TestForSerialPort1Open(sender)
    End Sub

    Private Sub tbfiltc_analog_out_fv_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbfiltc_analog_out_fv.Scroll

    End Sub
End Class
