''' <summary>
''' Displays and edits the controller's two analog-output settings: signal range, data source, off
''' value, full-scale value and three output filters. Load arranges the source radio buttons for the
''' firmware level or device type, then RefreshScreenData reads the settings from the controller
''' into the controls. Any edit turns its control yellow and shows the two update buttons.
''' cmdUpdateController writes the form back through UpdateController and then refreshes or closes.
''' The fields aoDataSource1Temp and aoDataSource2Temp carry each output's source code (0 to 5)
''' between the radio handlers, the refresh and the write. A timer shows the live value of one
''' visible output and skips its poll while UpdateInProgress is set.
''' </summary>
Public Class frmAVC_ConfigOutputs
    ''' <summary>
    ''' Source code for output 1, held as a string such as "2". RefreshScreenData loads it from
    ''' AVC5_AoCfg1Mode and the radio handlers replace it. It is compared with the numbers 0 to 5 by
    ''' late-bound conversion in both the refresh and the write.
    ''' </summary>
    Private aoDataSource1Temp As String
    Private aoDataSource2Temp As String
    ''' <summary>
    ''' Unit tag for the source on output 1 ("%", "CFM", "FPM" or "ACC"), set only in
    ''' RefreshScreenData. It is Public so code outside the form can read it.
    ''' </summary>
    Public UnitsForAo1Config As String
    Public UnitsForAo2Config As String

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' The form closes itself on deactivation only while the global flag SnipIt is True.
    ''' </summary>
    Private Sub frmConfigOutputs_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        If SnipIt = True Then
            Me.Close()
        End If
    End Sub

    Private Sub frmAVC_ConfigOutputs_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Stopping the timer here means no further polling ticks run once the form is closing.
        tmrActiveOutput.Stop()

    End Sub

    Private Sub frmConfigOutputs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Firmware levels inside the AVC5 FHM range show all six source choices. Actuator Feedback
        ' and Off, with the off-value box, sit lower at y 108 and 132 to make room. Val returns 0
        ' for text that does not start with a number, and 0 is then compared like any other level.
        Me.Location = GetRelativePosition()
        If (Val(FirmwareLevelTest) >= AVC5_FirmwareLevelFHMStart) And (Val(FirmwareLevelTest) <= AVC5_FirmwareLevelFHMEnd) Then
            rbaoDataSource1FaceVelocity.Visible = True
            rbaoDataSource1AccuNetFeedback.Visible = True
            rbaoDataSource1FaceOpenArea.Visible = True
            rbaoDataSource1ActuatorFeedback.Location = New Point(124, 108)
            rbaoDataSource1Off.Location = New Point(124, 132)
            txtaoOffValue1.Location = New Point(220, 132)

        Else
            ' For the two listed device types, the three extended sources are hidden and Actuator
            ' Feedback and Off move up to y 40 and 66 to close the gap. Any other device gets a
            ' message and the form closes. Exit Sub stops the rest of Load, so the refresh and the
            ' timer never start.
            If (DeviceType = "AVC4000" Or DeviceType = "AVC2000") Then
                rbaoDataSource1FaceVelocity.Visible = False
                rbaoDataSource1AccuNetFeedback.Visible = False
                rbaoDataSource1FaceOpenArea.Visible = False
                rbaoDataSource1ActuatorFeedback.Location = New Point(124, 40)
                rbaoDataSource1Off.Location = New Point(124, 66)
                txtaoOffValue1.Location = New Point(220, 66)
            Else
                openMessageForm("This Controller Does Not Support AFC5000 Functions", PublicMessageOptions.INFORMATION, "AFC5000 Functions Not Support ")
                frmAVC_Main.Focus()
                Me.Close()
                Exit Sub

            End If
        End If
        ' The AccuNet radios are only switched on here, and only when the board status reads 1.
        ' Otherwise they keep their designer state.
        If Val(AccunetBoardStatus) = 1 Then
            rbaoDataSource1AccuNetFeedback.Enabled = True
            rbaoDataSource2AccuNetFeedback.Enabled = True

        End If

        ' A sash mode above zero enables the face-velocity and open-area sources on both outputs
        ' and their two filter sliders. RefreshScreenData can still disable the radios again,
        ' because its AVC5_avSet1_Mode check runs afterwards.
        If (AVC5_sashDefSashMode > 0) Then
            rbaoDataSource1FaceOpenArea.Enabled = True
            rbaoDataSource1FaceVelocity.Enabled = True
            rbaoDataSource2FaceOpenArea.Enabled = True
            rbaoDataSource2FaceVelocity.Enabled = True
            tbfiltc_analog_out_face_open_area.Enabled = True
            tbfiltc_analog_out_fv.Enabled = True

        Else
            rbaoDataSource1FaceOpenArea.Enabled = False
            rbaoDataSource1FaceVelocity.Enabled = False
            rbaoDataSource2FaceOpenArea.Enabled = False
            rbaoDataSource2FaceVelocity.Enabled = False
            tbfiltc_analog_out_face_open_area.Enabled = False
            tbfiltc_analog_out_fv.Enabled = False

        End If

        ' The refresh must come before the timer starts, because each tick reads the mode that
        ' AVC5_AoCfg_1 and AVC5_AoCfg_2 load into the globals.
        Call RefreshScreenData()
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False
        tmrActiveOutput.Start()

    End Sub

    ''' <summary>
    ''' Reads the filters and both output configurations from the controller, then sets the combos,
    ''' sliders and radios to match. After End Try it fills the full-scale boxes and clears every
    ''' highlight. That last part runs even when DeviceAvailable is False or a read threw; it then
    ''' uses whatever the fields and globals already hold. Load, cmdUpdateScreen and
    ''' cmdUpdateController all call it to make the screen match the controller again.
    ''' </summary>
    Friend Sub RefreshScreenData()
        Dim CfmDataTemp As String
        Dim CfmUnitTemp As String

        Try
            If DeviceAvailable = True Then

                'Get device information--------------------------------------------

                Call AVC5_filtc()
                ' Each controller request is followed by WaitTicker(50) before the globals it
                ' fills are used.
                Call WaitTicker(50)
                ' -----------------------------------------------------------
                ' Get analog output 1 configuration:

                Call AVC5_AoCfg_1()
                Call WaitTicker(50)
                ' The output 1 off value and source code are taken from the same read as the units
                ' just below.
                txtaoOffValue1.Text = AVC5_AoCfg1UserSetting
                aoDataSource1Temp = AVC5_AoCfg1Mode
                CfmUnitTemp = AVC5_AoCfg1Units
                ' The units text is turned into a combo index 0 to 5, so the combo's items must be
                ' in this order. Text that matches none of them leaves the previous selection.
                ' Setting SelectedIndex also fires SelectedIndexChanged, which copies the index
                ' into the matching English combo.
                If CfmUnitTemp = "0-20mA" Then
                    cmboAnalogOutput1Mode.SelectedIndex = 0
                ElseIf CfmUnitTemp = "4-20mA" Then
                    cmboAnalogOutput1Mode.SelectedIndex = 1
                ElseIf CfmUnitTemp = "0-5VDC" Then
                    cmboAnalogOutput1Mode.SelectedIndex = 2
                ElseIf CfmUnitTemp = "1-5VDC" Then
                    cmboAnalogOutput1Mode.SelectedIndex = 3
                ElseIf CfmUnitTemp = "0-10VDC" Then
                    cmboAnalogOutput1Mode.SelectedIndex = 4
                ElseIf CfmUnitTemp = "2-10VDC" Then
                    cmboAnalogOutput1Mode.SelectedIndex = 5
                End If

                ' Get analog output 2 configuration:
                Call AVC5_AoCfg_2()
                Call WaitTicker(50)
                ' Output 2 uses the same units-to-index mapping as output 1.
                CfmUnitTemp = AVC5_AoCfg2Units
                If CfmUnitTemp = "0-20mA" Then
                    cmboAnalogOutput2Mode.SelectedIndex = 0
                ElseIf CfmUnitTemp = "4-20mA" Then
                    cmboAnalogOutput2Mode.SelectedIndex = 1
                ElseIf CfmUnitTemp = "0-5VDC" Then
                    cmboAnalogOutput2Mode.SelectedIndex = 2
                ElseIf CfmUnitTemp = "1-5VDC" Then
                    cmboAnalogOutput2Mode.SelectedIndex = 3
                ElseIf CfmUnitTemp = "0-10VDC" Then
                    cmboAnalogOutput2Mode.SelectedIndex = 4
                ElseIf CfmUnitTemp = "2-10VDC" Then
                    cmboAnalogOutput2Mode.SelectedIndex = 5
                End If

                txtaoOffValue2.Text = AVC5_AoCfg2UserSetting
                aoDataSource2Temp = AVC5_AoCfg2Mode

                'Get Values From The Cfm Filter Variable
                tbfiltc_analog_out_cfm.Value = Math.Min(tbfiltc_analog_out_cfm.Maximum, Math.Max(tbfiltc_analog_out_cfm.Minimum, (1 - AVC5_AoCfmFilter) * 100))
                ' The slider value set above is (1 - coefficient) * 100, so a coefficient of 0.25
                ' shows as 75%. A coefficient below 0.05 or above 1 is held at the slider limit.
                lblfiltc_analog_out_cfm.Text = CStr(tbfiltc_analog_out_cfm.Value) & "%"


                ' Same (1 - coefficient) * 100 mapping and clamping as the CFM slider. For
                ' example, a coefficient of 0.333 gives 66.7, which the Integer Value stores as
                ' 67. Setting Value fires ValueChanged, which highlights the label and shows the
                ' buttons; the end of this method clears that again.
                tbfiltc_analog_out_fv.Value = Math.Min(tbfiltc_analog_out_fv.Maximum, Math.Max(tbfiltc_analog_out_fv.Minimum, (1 - AVC5_AOFvFilter) * 100))
                lblfiltc_analog_out_fv.Text = CStr(tbfiltc_analog_out_fv.Value) & "%"

                ' Open-area filter, mapped and clamped the same way.
                tbfiltc_analog_out_face_open_area.Value = Math.Min(tbfiltc_analog_out_face_open_area.Maximum, Math.Max(tbfiltc_analog_out_face_open_area.Minimum, (1 - AVC5_AoFaceOpenAreaFilter) * 100))
                lblfiltc_analog_out_face_open_area.Text = CStr(tbfiltc_analog_out_face_open_area.Value) & "%"


                ' -----------------------------------------------------------------
                ' Display analog output  settings:
                If Not gbAnalogOut1.Visible Then
                    ' When the output 1 group is hidden, its radio selection is skipped entirely.
                    GoTo SkipUpdate49
                End If

                CfmDataTemp = aoDataSource1Temp

                ' Each source code sets the checked radio, the filter panel, the label on the main
                ' form and UnitsForAo1Config. For example, code "2" checks Face Velocity, shows
                ' the velocity filter panel, writes "Vel." and sets units to "FPM". Checking a
                ' radio fires its handler, which stores the same code back into aoDataSource1Temp.
                ' A code outside 0 to 5 matches no case.
                Select Case CfmDataTemp

                    Case 0
                        rbaoDataSource1Off.Checked = True
                        Call OutputFilterNone()
                        frmAVC_Main.Label22.Text = "%"
                        UnitsForAo1Config = "%"
                    Case 1
                        rbaoDataSource1MeasuredCfm.Checked = True
                        Call OutputFilterVolume()
                        frmAVC_Main.Label22.Text = "Vol."
                        UnitsForAo1Config = "CFM"
                    Case 2
                        rbaoDataSource1FaceVelocity.Checked = True
                        Call OutputFilterVelocity()
                        frmAVC_Main.Label22.Text = "Vel."
                        UnitsForAo1Config = "FPM"
                    Case 3
                        rbaoDataSource1FaceOpenArea.Checked = True
                        Call OutputFilterOpenArea()
                        frmAVC_Main.Label22.Text = "% open"
                        UnitsForAo1Config = "%"
                    Case 4
                        rbaoDataSource1ActuatorFeedback.Checked = True
                        Call OutputFilterNone()
                        frmAVC_Main.Label22.Text = "% open"
                        UnitsForAo1Config = "%"
                    Case 5

                        rbaoDataSource1AccuNetFeedback.Checked = True
                        Call OutputFilterNone()
                        frmAVC_Main.Label22.Text = "AccuNet"
                        UnitsForAo1Config = "ACC"
                End Select
' The three filter panels are shared by both outputs. When both groups are visible, output 2's
' selection below runs last and decides which panel stays shown.
SkipUpdate49:
                '-------------------------------------------------------------------
                ' Display analog output  settings:
                If Not gbAnalogOut2.Visible Then
                    ' When the output 2 group is hidden, its radio selection is skipped.
                    GoTo SkipUpdate50
                End If
                CfmDataTemp = aoDataSource2Temp
                ' Output 2 mirrors the output 1 mapping, writing Label23 and UnitsForAo2Config
                ' instead.
                Select Case CfmDataTemp
                    Case 0
                        rbaoDataSource2Off.Checked = True

                        Call OutputFilterNone()
                        frmAVC_Main.Label23.Text = "%"
                        UnitsForAo2Config = "%"
                    Case 1
                        rbaoDataSource2MeasuredCfm.Checked = True
                        Call OutputFilterVolume()
                        frmAVC_Main.Label23.Text = "Vol."
                        UnitsForAo2Config = "CFM"
                    Case 2
                        rbaoDataSource2FaceVelocity.Checked = True
                        Call OutputFilterVelocity()
                        frmAVC_Main.Label23.Text = "Vel."
                        UnitsForAo2Config = "FPM"
                    Case 3
                        rbaoDataSource2FaceOpenArea.Checked = True
                        Call OutputFilterOpenArea()
                        frmAVC_Main.Label23.Text = "% open"
                        UnitsForAo2Config = "%"
                    Case 4
                        rbaoDataSource2ActuatorFeedback.Checked = True
                        Call OutputFilterNone()
                        frmAVC_Main.Label23.Text = "% open"
                        UnitsForAo2Config = "%"
                    Case 5

                        rbaoDataSource2AccuNetFeedback.Checked = True
                        Call OutputFilterNone()
                        frmAVC_Main.Label23.Text = "AccuNet"
                        UnitsForAo2Config = "ACC"

                End Select
SkipUpdate50:

                ' Runs after Load's sash-mode check, so here the face-velocity and open-area
                ' radios on both outputs end up enabled only when AVC5_avSet1_Mode reads 3.
                If Val(AVC5_avSet1_Mode) = 3 Then
                    rbaoDataSource1FaceVelocity.Enabled = True
                    rbaoDataSource2FaceVelocity.Enabled = True

                    rbaoDataSource1FaceOpenArea.Enabled = True
                    rbaoDataSource2FaceOpenArea.Enabled = True
                Else
                    rbaoDataSource1FaceVelocity.Enabled = False
                    rbaoDataSource2FaceVelocity.Enabled = False

                    rbaoDataSource1FaceOpenArea.Enabled = False
                    rbaoDataSource2FaceOpenArea.Enabled = False
                End If

            End If

        Catch ex As System.Exception
            ' An error message containing this phrase closes the serial port, tells the user to
            ' restart and closes the communications form. Any other exception is shown only in
            ' debug mode. Either way, the code after End Try still runs.
            If InStr(ex.Message, "A device attached to the system") Then
                frmCommunications.SerialPort1.Close()
                MsgBox(ex.Message)
                MsgBox("The Insight Program Must Be Restarted", vbCritical)
                frmCommunications.Close()
            End If

            If DebugModeFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If

        End Try

        ' ----------------------------------------------------------------------
        ' Set up the data input boxes 

        If aoDataSource1Temp = 1 Then
            ' Sources 1 and 2 store their full scale in CFM and FPM, so those values are converted
            ' to the user's display units. Every other source shows the raw value.
            ' UpdateController applies the inverse conversions when writing back.
            txtAnalogOutput1FullScaleOutput.Text = ConvertCfmToUiUnits(AVC5_aoScale1FullScaleOutput)
        ElseIf aoDataSource1Temp = 2 Then

            txtAnalogOutput1FullScaleOutput.Text = ConvertFpmToUiVelUnits(AVC5_aoScale1FullScaleOutput)
        Else
            txtAnalogOutput1FullScaleOutput.Text = AVC5_aoScale1FullScaleOutput
        End If
        ' Same conversion choice for output 2, driven by aoDataSource2Temp.
        If aoDataSource2Temp = 1 Then
            txtAnalogOutput2FullScaleOutput.Text = ConvertCfmToUiUnits(AVC5_aoScale2FullScaleOutput)
        ElseIf aoDataSource2Temp = 2 Then
            txtAnalogOutput2FullScaleOutput.Text = ConvertFpmToUiVelUnits(AVC5_aoScale2FullScaleOutput)
        Else
            txtAnalogOutput2FullScaleOutput.Text = AVC5_aoScale2FullScaleOutput
        End If

        ' Checking radios and setting sliders above fired their change handlers, which turned
        ' controls yellow and showed the buttons. Hiding the buttons and resetting every color
        ' marks the screen as matching the controller.
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False
        txtaoOffValue1.BackColor = Color.White
        rbaoDataSource1Off.BackColor = Color.Transparent
        rbaoDataSource1MeasuredCfm.BackColor = Color.Transparent
        rbaoDataSource1FaceVelocity.BackColor = Color.Transparent
        rbaoDataSource1FaceOpenArea.BackColor = Color.Transparent
        rbaoDataSource1ActuatorFeedback.BackColor = Color.Transparent
        rbaoDataSource1AccuNetFeedback.BackColor = Color.Transparent
        txtaoOffValue2.BackColor = Color.White
        rbaoDataSource2Off.BackColor = Color.Transparent
        rbaoDataSource2MeasuredCfm.BackColor = Color.Transparent
        rbaoDataSource2FaceVelocity.BackColor = Color.Transparent
        rbaoDataSource2FaceOpenArea.BackColor = Color.Transparent
        rbaoDataSource2ActuatorFeedback.BackColor = Color.Transparent
        rbaoDataSource2AccuNetFeedback.BackColor = Color.Transparent
        lblfiltc_analog_out_fv.BackColor = Color.Transparent
        lblfiltc_analog_out_face_open_area.BackColor = Color.Transparent
        lblfiltc_analog_out_cfm.BackColor = Color.Transparent
        cmboAnalogOutput1Mode.BackColor = Color.White
        cmboAnalogOutput1ModeInEnglish.BackColor = Color.White
        txtAnalogOutput1FullScaleOutput.BackColor = Color.White
        cmboAnalogOutput2Mode.BackColor = Color.White
        cmboAnalogOutput2ModeInEnglish.BackColor = Color.White
        txtAnalogOutput2FullScaleOutput.BackColor = Color.White
    End Sub

    Private Sub txtaoOffValue1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaoOffValue1.KeyDown
        ' Unlike ShowUpdate, this shows the update buttons even when no device is available.
        txtaoOffValue1.BackColor = Color.Yellow
        cmdUpdateScreen.Visible = True
        cmdUpdateController.Visible = True
    End Sub


    Private Sub txtaoOffValue2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaoOffValue2.KeyDown
        ' Same marking for the output 2 off value.
        txtaoOffValue2.BackColor = Color.Yellow
        cmdUpdateScreen.Visible = True
        cmdUpdateController.Visible = True
    End Sub
    Private Sub cmdUpdateController_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateController.Click
        ' The current request-disable and autopoll flags are saved, forced off for the write, and
        ' restored to their saved values rather than forced on. UpdateController catches its own
        ' exceptions, so the restore always runs.
        Dim lsRequiredGvAction As Boolean

        lsRequiredGvAction = DisableControllerDataRequests
        Dim lsRequiredAutopoll As Boolean
        lsRequiredAutopoll = AutopollEnable
        DisableControllerDataRequests = True
        AutopollEnable = False

        ' Updates the Data for Device Selected on the Menu----------------------
        Call UpdateController()
        DisableControllerDataRequests = lsRequiredGvAction
        AutopollEnable = lsRequiredAutopoll
        ' Flags that the written settings still need committing to flash.
        NeedToCommitToFlash = True
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False

        ' When the setting closes the window, the refresh below is skipped.
        If My.Settings.CloseWindowAfterUpdate Then
            Me.Close()
            Exit Sub
        End If
        ' Reads the controller back so the screen shows what it actually accepted.
        RefreshScreenData()

    End Sub
    ''' <summary>
    ''' True for the whole of UpdateController. The timer tick exits while it is set. It is cleared
    ''' after End Try, so a failed write still clears it.
    ''' </summary>
    Dim UpdateInProgress As Boolean = False
    ''' <summary>
    ''' Writes five items in a fixed order: output 1 config, output 2 config, filters, output 1
    ''' scale, then output 2 scale. Each write is followed by WaitTicker(50), and nothing is written
    ''' unless DeviceAvailable is True. Configuration text is taken from the combos, off-value boxes
    ''' and source fields as they stand.
    ''' </summary>
    Private Sub UpdateController()
        Dim CfmDataTemp As String
        Dim SheetFlowDataTemp As String
        Dim maxOut As String
        UpdateInProgress = True
        Try
            If DeviceAvailable = True Then ' ------------------------------------
                ' Set analog output 1 configuration and data source in the 
                ' controller.

                v1 = cmboAnalogOutput1Mode.Text
                v2 = aoDataSource1Temp
                v3 = txtaoOffValue1.Text
                ' Write_AVC5_AoCfg_1 takes no arguments; the assignments just above are made
                ' immediately before it.
                Call Write_AVC5_AoCfg_1()
                Call WaitTicker(50)
                ' Set analog output 2 configuration and data source in the 
                ' controller.

                v1 = cmboAnalogOutput2Mode.Text
                v2 = aoDataSource2Temp
                v3 = txtaoOffValue2.Text
                Call Write_AVC5_AoCfg_2()
                Call WaitTicker(50)

                '  Filters
                v1 = AVC5_DisplayedCfmFilter
                ' Inverse of the refresh mapping. Val reads "75%" as 75, so the filter written is
                ' 1 - 0.75 = 0.25.
                v2 = 1.0# - Val(lblfiltc_analog_out_cfm.Text) / 100.0#
                v3 = AVC5_DisplayedFvFilter
                v4 = 1.0# - Val(lblfiltc_analog_out_fv.Text) / 100.0#
                v5 = AVC5_DisplayedFaceOpenAreaFilter
                v6 = 1.0# - Val(lblfiltc_analog_out_face_open_area.Text) / 100.0#
                v7 = AVC5_DisplayedFvSecondFilter

                ' The displayed-value filters in v1, v3 and v5 and the second face-velocity filter
                ' in v7 are passed through unchanged. Only the three analog-output filters come
                ' from the sliders.
                Call Write_AVC5_filtc()
                Call WaitTicker(50)

                ' Set analog output 1 range (offset, full scale output, gain) 
                ' in the controller.
                CfmDataTemp = aoDataSource1Temp
                ' Every case writes output 1's existing calibration points and its minimum and
                ' maximum unchanged. The cases differ only in how the full-scale text is
                ' converted. A code outside 0 to 5 writes no scale for output 1.
                Select Case CfmDataTemp
                    Case 0
                        v1 = txtAnalogOutput1FullScaleOutput.Text
                        v2 = AVC5_aoScale1Cal1x
                        v3 = AVC5_aoScale1Cal1y
                        v4 = AVC5_aoScale1Cal2x
                        v5 = AVC5_aoScale1Cal2y
                        v6 = AVC5_aoScale1MinOutput
                        v7 = AVC5_aoScale1Maxoutput

                        Call Write_AVC5_aoScale_1()
                        Call WaitTicker(50)

                    Case 1
                        ' Values below 1 in maxCfm1_2 and maxCfm3_4 are raised to "1" in those
                        ' shared variables. With more than two active channels the two maxima are
                        ' summed before conversion to UI units.
                        If Val(maxCfm1_2) < 1 Then maxCfm1_2 = "1"
                        If Val(maxCfm3_4) < 1 Then maxCfm3_4 = "1"

                        If ActiveChannels > 2 Then
                            maxOut = ConvertCfmToUiUnits(Val(maxCfm1_2) + Val(maxCfm3_4))
                        Else
                            maxOut = ConvertCfmToUiUnits(Val(maxCfm1_2))
                        End If
                        ' The full scale typed in display units goes back to CFM for a
                        ' measured-flow source.
                        v1 = ConvertUiUnitsToCfm(txtAnalogOutput1FullScaleOutput.Text)
                        v2 = AVC5_aoScale1Cal1x
                        v3 = AVC5_aoScale1Cal1y
                        v4 = AVC5_aoScale1Cal2x
                        v5 = AVC5_aoScale1Cal2y
                        v6 = AVC5_aoScale1MinOutput
                        v7 = AVC5_aoScale1Maxoutput

                        Call Write_AVC5_aoScale_1()
                        Call WaitTicker(50)

                    Case 2
                        ' The full scale typed in display velocity units goes back to FPM for a
                        ' face-velocity source.
                        v1 = ConvertUiVelUnitsToFpm(txtAnalogOutput1FullScaleOutput.Text)
                        v2 = AVC5_aoScale1Cal1x
                        v3 = AVC5_aoScale1Cal1y
                        v4 = AVC5_aoScale1Cal2x
                        v5 = AVC5_aoScale1Cal2y
                        v6 = AVC5_aoScale1MinOutput
                        v7 = AVC5_aoScale1Maxoutput

                        Call Write_AVC5_aoScale_1()
                        Call WaitTicker(50)

                    Case 3

                        v1 = txtAnalogOutput1FullScaleOutput.Text
                        v2 = AVC5_aoScale1Cal1x
                        v3 = AVC5_aoScale1Cal1y
                        v4 = AVC5_aoScale1Cal2x
                        v5 = AVC5_aoScale1Cal2y
                        v6 = AVC5_aoScale1MinOutput
                        v7 = AVC5_aoScale1Maxoutput

                        Call Write_AVC5_aoScale_1()
                        Call WaitTicker(50)

                    Case 4
                        v1 = txtAnalogOutput1FullScaleOutput.Text
                        v2 = AVC5_aoScale1Cal1x
                        v3 = AVC5_aoScale1Cal1y
                        v4 = AVC5_aoScale1Cal2x
                        v5 = AVC5_aoScale1Cal2y
                        v6 = AVC5_aoScale1MinOutput
                        v7 = AVC5_aoScale1Maxoutput

                        Call Write_AVC5_aoScale_1()
                        Call WaitTicker(50)

                    Case 5
                        v1 = txtAnalogOutput1FullScaleOutput.Text
                        v2 = AVC5_aoScale1Cal1x
                        v3 = AVC5_aoScale1Cal1y
                        v4 = AVC5_aoScale1Cal2x
                        v5 = AVC5_aoScale1Cal2y
                        v6 = AVC5_aoScale1MinOutput
                        v7 = AVC5_aoScale1Maxoutput

                        Call Write_AVC5_aoScale_1()
                        Call WaitTicker(50)

                End Select
                ' Set analog output 2 range (offset, full scale output, gain) 
                ' in the controller.

                SheetFlowDataTemp = aoDataSource2Temp
                ' Output 2 follows the same per-source scale write as output 1, using its own
                ' calibration globals and Write_AVC5_aoScale_2.
                Select Case SheetFlowDataTemp
                    Case 0
                        v1 = txtAnalogOutput2FullScaleOutput.Text
                        v2 = AVC5_aoScale2Cal1x
                        v3 = AVC5_aoScale2Cal1y
                        v4 = AVC5_aoScale2Cal2x
                        v5 = AVC5_aoScale2Cal2y
                        v6 = AVC5_aoScale2MinOutput
                        v7 = AVC5_aoScale2Maxoutput

                        Call Write_AVC5_aoScale_2()
                        Call WaitTicker(50)

                    Case 1
                        If Val(maxCfm1_2) < 1 Then maxCfm1_2 = "1"
                        If Val(maxCfm3_4) < 1 Then maxCfm3_4 = "1"

                        If ActiveChannels > 2 Then
                            maxOut = ConvertCfmToUiUnits(Val(maxCfm1_2) + Val(maxCfm3_4))
                        Else
                            maxOut = ConvertCfmToUiUnits(Val(maxCfm1_2))
                        End If

                        v1 = ConvertUiUnitsToCfm(txtAnalogOutput2FullScaleOutput.Text)
                        v2 = AVC5_aoScale2Cal1x
                        v3 = AVC5_aoScale2Cal1y
                        v4 = AVC5_aoScale2Cal2x
                        v5 = AVC5_aoScale2Cal2y
                        v6 = AVC5_aoScale2MinOutput
                        v7 = AVC5_aoScale2Maxoutput

                        Call Write_AVC5_aoScale_2()
                        Call WaitTicker(50)

                    Case 2
                        v1 = ConvertUiVelUnitsToFpm(txtAnalogOutput2FullScaleOutput.Text)
                        v2 = AVC5_aoScale2Cal1x
                        v3 = AVC5_aoScale2Cal1y
                        v4 = AVC5_aoScale2Cal2x
                        v5 = AVC5_aoScale2Cal2y
                        v6 = AVC5_aoScale2MinOutput
                        v7 = AVC5_aoScale2Maxoutput

                        Call Write_AVC5_aoScale_2()
                        Call WaitTicker(50)

                    Case 3
                        v1 = txtAnalogOutput2FullScaleOutput.Text
                        v2 = AVC5_aoScale2Cal1x
                        v3 = AVC5_aoScale2Cal1y
                        v4 = AVC5_aoScale2Cal2x
                        v5 = AVC5_aoScale2Cal2y
                        v6 = AVC5_aoScale2MinOutput
                        v7 = AVC5_aoScale2Maxoutput

                        Call Write_AVC5_aoScale_2()
                        Call WaitTicker(50)

                    Case 4
                        v1 = txtAnalogOutput2FullScaleOutput.Text
                        v2 = AVC5_aoScale2Cal1x
                        v3 = AVC5_aoScale2Cal1y
                        v4 = AVC5_aoScale2Cal2x
                        v5 = AVC5_aoScale2Cal2y
                        v6 = AVC5_aoScale2MinOutput

                        v7 = AVC5_aoScale2Maxoutput

                        Call Write_AVC5_aoScale_2()
                        Call WaitTicker(50)

                    Case 5
                        v1 = txtAnalogOutput2FullScaleOutput.Text
                        v2 = AVC5_aoScale2Cal1x
                        v3 = AVC5_aoScale2Cal1y
                        v4 = AVC5_aoScale2Cal2x
                        v5 = AVC5_aoScale2Cal2y
                        v6 = AVC5_aoScale2MinOutput

                        v7 = AVC5_aoScale2Maxoutput

                        Call Write_AVC5_aoScale_2()
                        Call WaitTicker(50)

                End Select

            End If

        Catch ex As System.Exception
            ' Same error handling as RefreshScreenData, except the port is closed through
            ' CloseCommPort.
            If InStr(ex.Message, "A device attached to the system") Then
                Call CloseCommPort()
                MsgBox(ex.Message)
                MsgBox("The Insight Program Must Be Restarted", vbCritical)
                frmCommunications.Close()
            End If

            If DebugModeFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If

        End Try
        UpdateInProgress = False
    End Sub
    Private Sub rbaoDataSource1Off_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbaoDataSource1Off.CheckedChanged
        ' When a radio in the group changes, the handler runs twice: once for the radio being
        ' unchecked, which clears its highlight, and once for the newly checked one. The checked
        ' one records its code, highlights itself, picks the filter panel, and shows the update
        ' buttons only when a device is available.
        If rbaoDataSource1Off.Checked = True Then
            aoDataSource1Temp = 0
            rbaoDataSource1Off.BackColor = Color.Yellow


            Call OutputFilterNone()
            If DeviceAvailable = True Then
                cmdUpdateScreen.Visible = True
                cmdUpdateController.Visible = True
            End If

        Else
            rbaoDataSource1Off.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' Code 1 shows the volume filter panel.
    ''' </summary>
    Private Sub rbaoDataSource1MeasuredCfm_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbaoDataSource1MeasuredCfm.CheckedChanged
        If rbaoDataSource1MeasuredCfm.Checked = True Then
            aoDataSource1Temp = 1
            rbaoDataSource1MeasuredCfm.BackColor = Color.Yellow

            Call OutputFilterVolume()
            If DeviceAvailable = True Then
                cmdUpdateScreen.Visible = True
                cmdUpdateController.Visible = True
            End If
        Else
            rbaoDataSource1MeasuredCfm.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' Code 2 shows the velocity filter panel.
    ''' </summary>
    Private Sub rbaoDataSource1FaceVelocity_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbaoDataSource1FaceVelocity.CheckedChanged
        If rbaoDataSource1FaceVelocity.Checked = True Then
            aoDataSource1Temp = 2
            rbaoDataSource1FaceVelocity.BackColor = Color.Yellow
            Call OutputFilterVelocity()
            If DeviceAvailable = True Then
                cmdUpdateScreen.Visible = True
                cmdUpdateController.Visible = True
            End If
        Else
            rbaoDataSource1FaceVelocity.BackColor = Color.Transparent
        End If
    End Sub

    Private Sub rbaoDataSource1FaceOpenArea_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbaoDataSource1FaceOpenArea.CheckedChanged
        If rbaoDataSource1FaceOpenArea.Checked = True Then
            ' Open area gets "%" units in the refresh, so the full scale is filled with 100.
            txtAnalogOutput1FullScaleOutput.Text = "100"
            aoDataSource1Temp = 3
            rbaoDataSource1FaceOpenArea.BackColor = Color.Yellow
            Call OutputFilterOpenArea()
            If DeviceAvailable = True Then
                cmdUpdateScreen.Visible = True
                cmdUpdateController.Visible = True
            End If
        Else
            rbaoDataSource1FaceOpenArea.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' Actuator feedback is also a percentage: full scale 100 and no filter panel.
    ''' </summary>
    Private Sub rbaoDataSource1ActuatorFeedback_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbaoDataSource1ActuatorFeedback.CheckedChanged
        If rbaoDataSource1ActuatorFeedback.Checked = True Then
            txtAnalogOutput1FullScaleOutput.Text = "100"
            aoDataSource1Temp = 4
            rbaoDataSource1ActuatorFeedback.BackColor = Color.Yellow
            Call OutputFilterNone()
            If DeviceAvailable = True Then
                cmdUpdateScreen.Visible = True
                cmdUpdateController.Visible = True
            End If
        Else
            rbaoDataSource1ActuatorFeedback.BackColor = Color.Transparent
        End If
    End Sub
    ''' <summary>
    ''' Output 2 handlers use the same codes and panels as output 1, storing into aoDataSource2Temp.
    ''' </summary>
    Private Sub rbaoDataSource2Off_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbaoDataSource2Off.CheckedChanged
        If rbaoDataSource2Off.Checked = True Then
            aoDataSource2Temp = 0
            rbaoDataSource2Off.BackColor = Color.Yellow

            Call OutputFilterNone()
            If DeviceAvailable = True Then
                cmdUpdateScreen.Visible = True
                cmdUpdateController.Visible = True
            End If
        Else
            rbaoDataSource2Off.BackColor = Color.Transparent
        End If
    End Sub

    Private Sub rbaoDataSource2MeasuredCfm_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbaoDataSource2MeasuredCfm.CheckedChanged
        If rbaoDataSource2MeasuredCfm.Checked = True Then
            aoDataSource2Temp = 1
            rbaoDataSource2MeasuredCfm.BackColor = Color.Yellow

            Call OutputFilterVolume()
            If DeviceAvailable = True Then
                cmdUpdateScreen.Visible = True
                cmdUpdateController.Visible = True
            End If
        Else
            rbaoDataSource2MeasuredCfm.BackColor = Color.Transparent
        End If
    End Sub

    Private Sub rbaoDataSource2FaceVelocity_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbaoDataSource2FaceVelocity.CheckedChanged
        If rbaoDataSource2FaceVelocity.Checked = True Then
            aoDataSource2Temp = 2
            rbaoDataSource2FaceVelocity.BackColor = Color.Yellow
            Call OutputFilterVelocity()
            If DeviceAvailable = True Then
                cmdUpdateScreen.Visible = True
                cmdUpdateController.Visible = True
            End If
        Else
            rbaoDataSource2FaceVelocity.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' As for output 1, the open-area source fills output 2's full scale with 100.
    ''' </summary>
    Private Sub rbaoDataSource2FaceOpenArea_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbaoDataSource2FaceOpenArea.CheckedChanged
        If rbaoDataSource2FaceOpenArea.Checked = True Then
            txtAnalogOutput2FullScaleOutput.Text = "100"
            aoDataSource2Temp = 3
            rbaoDataSource2FaceOpenArea.BackColor = Color.Yellow

            Call OutputFilterOpenArea()
            If DeviceAvailable = True Then
                cmdUpdateScreen.Visible = True
                cmdUpdateController.Visible = True
            End If
        Else
            rbaoDataSource2FaceOpenArea.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' As for output 1, actuator feedback fills output 2's full scale with 100.
    ''' </summary>
    Private Sub rbaoDataSource2ActuatorFeedback_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbaoDataSource2ActuatorFeedback.CheckedChanged
        If rbaoDataSource2ActuatorFeedback.Checked = True Then
            txtAnalogOutput2FullScaleOutput.Text = "100"
            aoDataSource2Temp = 4
            rbaoDataSource2ActuatorFeedback.BackColor = Color.Yellow

            Call OutputFilterNone()
            If DeviceAvailable = True Then
                cmdUpdateScreen.Visible = True
                cmdUpdateController.Visible = True
            End If
        Else
            rbaoDataSource2ActuatorFeedback.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' Discards unsaved edits by reading the controller again.
    ''' </summary>
    Private Sub cmdUpdateScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateScreen.Click
        ' ****   Reset the Select Variables
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False
        RefreshScreenData()
    End Sub

    ''' <summary>
    ''' This also fires when RefreshScreenData sets Value, which is why that method clears the
    ''' highlight afterwards. Unlike ShowUpdate, it shows the buttons whether or not a device is
    ''' available.
    ''' </summary>
    Private Sub tbfiltc_analog_out_fv_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbfiltc_analog_out_fv.ValueChanged
        lblfiltc_analog_out_fv.Text = tbfiltc_analog_out_fv.Value.ToString & "%"
        lblfiltc_analog_out_fv.BackColor = Color.Yellow
        cmdUpdateScreen.Visible = True
        cmdUpdateController.Visible = True
    End Sub

    ''' <summary>
    ''' Same highlighting for the open-area filter slider.
    ''' </summary>
    Private Sub tbfiltc_analog_out_face_open_area_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbfiltc_analog_out_face_open_area.ValueChanged
        lblfiltc_analog_out_face_open_area.Text = tbfiltc_analog_out_face_open_area.Value.ToString & "%"
        lblfiltc_analog_out_face_open_area.BackColor = Color.Yellow
        cmdUpdateScreen.Visible = True
        cmdUpdateController.Visible = True
    End Sub

    ''' <summary>
    ''' Same highlighting for the CFM filter slider.
    ''' </summary>
    Private Sub tbfiltc_analog_out_cfm_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbfiltc_analog_out_cfm.ValueChanged
        lblfiltc_analog_out_cfm.Text = tbfiltc_analog_out_cfm.Value.ToString & "%"
        lblfiltc_analog_out_cfm.BackColor = Color.Yellow
        cmdUpdateScreen.Visible = True
        cmdUpdateController.Visible = True
    End Sub

    ''' <summary>
    ''' Losing focus hands focus back to the main form and closes this one.
    ''' </summary>
    Private Sub frmConfigOutputs_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        frmAVC_Main.Focus()
        Me.Close()
    End Sub
    ''' <summary>
    ''' The four OutputFilter methods each leave at most one of the three filter panels visible;
    ''' this one hides all three.
    ''' </summary>
    Private Sub OutputFilterNone()

        pnlAnalogOutFaceOpenAreaFilter.Visible = False
        pnlAnalogOutFaceVelocity.Visible = False
        pnlAnalogOutCFM.Visible = False
    End Sub
    ''' <summary>
    ''' Shows only the volume filter panel.
    ''' </summary>
    Private Sub OutputFilterVolume()
        pnlAnalogOutCFM.Visible = True

        pnlAnalogOutFaceOpenAreaFilter.Visible = False
        pnlAnalogOutFaceVelocity.Visible = False

    End Sub
    ''' <summary>
    ''' Shows only the velocity filter panel.
    ''' </summary>
    Private Sub OutputFilterVelocity()
        pnlAnalogOutFaceVelocity.Visible = True

        pnlAnalogOutFaceOpenAreaFilter.Visible = False
        pnlAnalogOutCFM.Visible = False
    End Sub
    ''' <summary>
    ''' Shows only the open-area filter panel.
    ''' </summary>
    Private Sub OutputFilterOpenArea()
        pnlAnalogOutFaceOpenAreaFilter.Visible = True

        pnlAnalogOutFaceVelocity.Visible = False
        pnlAnalogOutCFM.Visible = False
    End Sub

    ''' <summary>
    ''' The two range combos for output 1 copy each other's index, so their item lists must be in
    ''' the same order. Setting an index a combo already has raises no second event, so the copying
    ''' does not loop.
    ''' </summary>
    Private Sub cmboAnalogOutput1ModeInEnglish_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmboAnalogOutput1ModeInEnglish.SelectedIndexChanged
        cmboAnalogOutput1Mode.SelectedIndex = cmboAnalogOutput1ModeInEnglish.SelectedIndex

    End Sub

    ''' <summary>
    ''' SelectionChangeCommitted fires only on a user choice, not when the refresh sets the index,
    ''' so loading the screen does not mark the combo.
    ''' </summary>
    Private Sub cmboAnalogOutput1ModeInEnglish_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cmboAnalogOutput1ModeInEnglish.SelectionChangeCommitted
        ShowUpdate(sender)
    End Sub

    Private Sub cmboAnalogOutput1Mode_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmboAnalogOutput1Mode.SelectedIndexChanged
        cmboAnalogOutput1ModeInEnglish.SelectedIndex = cmboAnalogOutput1Mode.SelectedIndex
    End Sub
    Private Sub cmboAnalogOutput1Mode_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cmboAnalogOutput1Mode.SelectionChangeCommitted
        ShowUpdate(sender)

    End Sub
    ''' <summary>
    ''' Any key in the output 1 full-scale box marks it as edited.
    ''' </summary>
    Private Sub txtAnalogOutput1FullScaleOutput_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtAnalogOutput1FullScaleOutput.KeyDown
        ShowUpdate(sender)

    End Sub
    ''' <summary>
    ''' Same index mirroring for output 2's two range combos.
    ''' </summary>
    Private Sub cmboAnalogOutput2ModeInEnglish_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmboAnalogOutput2ModeInEnglish.SelectedIndexChanged
        cmboAnalogOutput2Mode.SelectedIndex = cmboAnalogOutput2ModeInEnglish.SelectedIndex
    End Sub
    Private Sub cmboAnalogOutput2ModeInEnglish_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cmboAnalogOutput2ModeInEnglish.SelectionChangeCommitted
        ShowUpdate(sender)
    End Sub
    Private Sub cmboAnalogOutput2Mode_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmboAnalogOutput2Mode.SelectedIndexChanged
        cmboAnalogOutput2ModeInEnglish.SelectedIndex = cmboAnalogOutput2Mode.SelectedIndex
    End Sub
    Private Sub cmboAnalogOutput2Mode_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cmboAnalogOutput2Mode.SelectionChangeCommitted
        ShowUpdate(sender)
    End Sub
    Private Sub txtAnalogOutput2FullScaleOutput_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtAnalogOutput2FullScaleOutput.KeyDown
        ShowUpdate(sender)
    End Sub
    ''' <summary>
    ''' sender is late bound, so it must be a control with a BackColor property. The buttons appear
    ''' only when a device is available.
    ''' </summary>
    Friend Sub ShowUpdate(sender As Object)
        sender.BackColor = Color.Yellow

        If DeviceAvailable = True Then
            cmdUpdateScreen.Visible = True
            cmdUpdateController.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' AccuNet feedback, code 5, hides every filter panel and leaves the full-scale text unchanged.
    ''' </summary>
    Private Sub rbaoDataSource2AccuNetFeedback_CheckedChanged(sender As Object, e As System.EventArgs) Handles rbaoDataSource2AccuNetFeedback.CheckedChanged
        If rbaoDataSource2AccuNetFeedback.Checked = True Then
            aoDataSource2Temp = 5
            rbaoDataSource2AccuNetFeedback.BackColor = Color.Yellow
            Call OutputFilterNone()
            If DeviceAvailable = True Then
                cmdUpdateScreen.Visible = True
                cmdUpdateController.Visible = True
            End If
        Else
            rbaoDataSource2AccuNetFeedback.BackColor = Color.Transparent

        End If
    End Sub

    ''' <summary>
    ''' Output 1 counterpart of the AccuNet handler above.
    ''' </summary>
    Private Sub rbaoDataSource1AccuNetFeedback_CheckedChanged(sender As Object, e As System.EventArgs) Handles rbaoDataSource1AccuNetFeedback.CheckedChanged
        If rbaoDataSource1AccuNetFeedback.Checked = True Then
            aoDataSource1Temp = 5
            rbaoDataSource1AccuNetFeedback.BackColor = Color.Yellow

            Call OutputFilterNone()

            If DeviceAvailable = True Then
                cmdUpdateScreen.Visible = True
                cmdUpdateController.Visible = True
            End If
        Else
            rbaoDataSource1AccuNetFeedback.BackColor = Color.Transparent

        End If
    End Sub

    ''' <summary>
    ''' Each tick polls only one output: output 2 when its group is visible, otherwise output 1. The
    ''' mode is the string from the last AVC5_AoCfg read, not an unsaved radio choice. Each mode
    ''' requests its live value and waits 10. The value and full scale, both through
    ''' ConvertCfmToUiUnits, and the English range item then go to CalcActiveOutput.
    ''' </summary>
    Private Sub tmrActiveOutput_Tick(sender As System.Object, e As System.EventArgs) Handles tmrActiveOutput.Tick

        If UpdateInProgress Then Exit Sub


        If gbAnalogOut2.Visible Then
            Select Case AVC5_AoCfg2Mode
                ' Mode "0" reads the configuration again so the current user setting is shown.
                Case "0"
                    AVC5_AoCfg_2()
                    Call WaitTicker(10)
                    lblActiveOutput2.Text = CalcActiveOutput(ConvertCfmToUiUnits(AVC5_AoCfg2UserSetting), ConvertCfmToUiUnits(AVC5_aoScale2FullScaleOutput), cmboAnalogOutput2ModeInEnglish.SelectedItem)

                Case "1"
                    AVC5_flow()
                    Call WaitTicker(10)
                    lblActiveOutput2.Text = CalcActiveOutput(ConvertCfmToUiUnits(AVC5_flowValue), ConvertCfmToUiUnits(AVC5_aoScale2FullScaleOutput), cmboAnalogOutput2ModeInEnglish.SelectedItem)

                Case "2"
                    AVC5pidFlow()
                    Call WaitTicker(10)
                    lblActiveOutput2.Text = CalcActiveOutput(ConvertCfmToUiUnits(AVC5_pidFlowFv2), ConvertCfmToUiUnits(AVC5_aoScale2FullScaleOutput), cmboAnalogOutput2ModeInEnglish.SelectedItem)

                Case "3"
                    AVC5pidFlow()
                    Call WaitTicker(10)
                    lblActiveOutput2.Text = CalcActiveOutput(ConvertCfmToUiUnits(AVC5_pidFlowSahaOpenPercent), ConvertCfmToUiUnits(AVC5_aoScale2FullScaleOutput), cmboAnalogOutput2ModeInEnglish.SelectedItem)

                Case "4"
                    AVC5_AiPoll_4()
                    Call WaitTicker(10)
                    lblActiveOutput2.Text = CalcActiveOutput(ConvertCfmToUiUnits(AVC5AiPoll4_Scaled), ConvertCfmToUiUnits(AVC5_aoScale2FullScaleOutput), cmboAnalogOutput2ModeInEnglish.SelectedItem)

                Case "5"

                    AimSum()
                    Call WaitTicker(10)
                    lblActiveOutput2.Text = CalcActiveOutput(ConvertCfmToUiUnits(AccuNetTotalFlowCfm), ConvertCfmToUiUnits(AVC5_aoScale2FullScaleOutput), cmboAnalogOutput2ModeInEnglish.SelectedItem)

            End Select
        ElseIf gbAnalogOut1.Visible Then
            ' Output 1 is polled only when output 2's group is hidden, using the same
            ' mode-to-request mapping.
            Select Case AVC5_AoCfg1Mode

                Case "0"
                    AVC5_AoCfg_1()
                    Call WaitTicker(10)
                    lblActiveOutput1.Text = CalcActiveOutput(ConvertCfmToUiUnits(AVC5_AoCfg1UserSetting), ConvertCfmToUiUnits(AVC5_aoScale1FullScaleOutput), cmboAnalogOutput1ModeInEnglish.SelectedItem)

                Case "1"
                    AVC5_flow()
                    Call WaitTicker(10)
                    lblActiveOutput1.Text = CalcActiveOutput(ConvertCfmToUiUnits(AVC5_flowValue), ConvertCfmToUiUnits(AVC5_aoScale1FullScaleOutput), cmboAnalogOutput1ModeInEnglish.SelectedItem)

                Case "2"
                    AVC5pidFlow()
                    Call WaitTicker(10)
                    lblActiveOutput1.Text = CalcActiveOutput(ConvertCfmToUiUnits(AVC5_pidFlowFv2), ConvertCfmToUiUnits(AVC5_aoScale1FullScaleOutput), cmboAnalogOutput1ModeInEnglish.SelectedItem)

                Case "3"
                    AVC5pidFlow()
                    Call WaitTicker(10)
                    lblActiveOutput1.Text = CalcActiveOutput(ConvertCfmToUiUnits(AVC5_pidFlowSahaOpenPercent), ConvertCfmToUiUnits(AVC5_aoScale1FullScaleOutput), cmboAnalogOutput1ModeInEnglish.SelectedItem)

                Case "4"
                    AVC5_AiPoll_4()
                    Call WaitTicker(10)
                    lblActiveOutput1.Text = CalcActiveOutput(ConvertCfmToUiUnits(AVC5AiPoll4_Scaled), ConvertCfmToUiUnits(AVC5_aoScale1FullScaleOutput), cmboAnalogOutput1ModeInEnglish.SelectedItem)

                Case "5"

                    AimSum()
                    Call WaitTicker(10)
                    lblActiveOutput1.Text = CalcActiveOutput(ConvertCfmToUiUnits(AccuNetTotalFlowCfm), ConvertCfmToUiUnits(AVC5_aoScale1FullScaleOutput), cmboAnalogOutput1ModeInEnglish.SelectedItem)

            End Select
        End If
    End Sub
End Class
