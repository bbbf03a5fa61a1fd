' Sets up the main device dashboard and drives its periodic data polling and menu navigation. On
' load, the form chooses which panels and menu items appear from the firmware level and device
' type. It then restores the saved panel layout from My.Settings, or seeds those settings with the
' current layout, and only turns PollForData on after a firmware query. Each tick of the poll
' timer sends a fixed sequence of device commands, each followed by a WaitTicker pause, and shows
' its progress as a step number and colour in the status strip. The tick ends by setting
' PollForDataCompleted and DataReceivedComplete, which other handlers read. Menu handlers open
' child windows by name through ShowUiWindow, and the Accunet file handlers stop the three timers
' around their modal dialogs.
Imports System.Runtime.InteropServices

Partial Public Class frmAVC_Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Polling is switched off first, so any poll tick that fires during setup takes the early exit
    ''' and only sets PollForDataCompleted. PollForData is turned back on at the end of this
    ''' routine.
    ''' </summary>
    Private Sub frmAVC_Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Mod1_PublicVars.PollForData = False
        formOpen2 = formOpen2 + 1
        ' Val turns the firmware text into a number, and non-numeric text gives 0. When the level
        ' falls inside the FHM range, this branch wins over any device type and leaves both analog
        ' output panels visible and enabled.
        If Val(Mod1_AVCPublicVars.FirmwareLevelTest) >= AVC5_FirmwareLevelFHMStart And Val(Mod1_AVCPublicVars.FirmwareLevelTest) <= AVC5_FirmwareLevelFHMEnd Then
            PanelAirflowOutput.Visible = False
            PanelValvePosition.Visible = False
            PanelAnalogOut1.Visible = True
            PanelAnalogOut2.Visible = True
            VelocityMeasurementAdjToolStripMenuItem.Visible = True

        Else
            ' AVC4000 and AVC2000 get the same panels as the firmware-range case, but the second
            ' analog output panel and the velocity adjust menu item stay visible while greyed out.
            If DeviceType = "AVC4000" Then
                PanelAirflowOutput.Visible = False
                PanelValvePosition.Visible = False
                PanelAnalogOut1.Visible = True
                PanelAnalogOut2.Visible = True
                VelocityMeasurementAdjToolStripMenuItem.Visible = True

                PanelAnalogOut2.Enabled = False
                VelocityMeasurementAdjToolStripMenuItem.Enabled = False

            ElseIf DeviceType = "AVC2000" Then
                PanelAirflowOutput.Visible = False
                PanelValvePosition.Visible = False
                PanelAnalogOut1.Visible = True
                PanelAnalogOut2.Visible = True
                VelocityMeasurementAdjToolStripMenuItem.Visible = True

                PanelAnalogOut2.Enabled = False
                VelocityMeasurementAdjToolStripMenuItem.Enabled = False
            Else
                ' Any other device type shows the airflow output and valve position panels in
                ' place of the analog outputs. It also hides the display filter menu, the digital
                ' input menu, the velocity adjust menu and the air velocity panel.
                PanelAirflowOutput.Visible = True
                PanelValvePosition.Visible = True
                PanelAnalogOut1.Visible = False
                PanelAnalogOut2.Visible = False

                DisplayValueFiltersToolStripMenuItem.Visible = False
                DigitalInputConfigurationToolStripMenuItem.Visible = False
                PanelAirVelocity.Visible = False
                VelocityMeasurementAdjToolStripMenuItem.Visible = False

            End If
        End If


        'Get variables from previous run--if applicable.
        If My.Settings.UserDashboard = True Then
            ' This restore runs after the device branch above. The saved visibility for
            ' PanelValvePosition and PanelAirflowOutput therefore replaces what that branch chose
            ' for them.
            PanelAirflowVolume.Location = My.Settings.PanelAirflowVolumeLocation
            Panel11.Location = My.Settings.Panel11Location
            Panel1.Location = My.Settings.Panel1Location
            PanelAirflowSetpoint.Location = My.Settings.PanelAirflowSetpointLocation
            PanelControlOutput.Location = My.Settings.PanelControlOutputLocation
            PanelValvePosition.Location = My.Settings.PanelValvePositionLocation
            PanelAirflowOutput.Location = My.Settings.PanelAirflowOutputLocation
            PanelAlarmControl.Location = My.Settings.PanelAlarmControlLocation


            PanelAirflowVolume.Visible = My.Settings.PanelAirflowVolumevisible
            Panel11.Visible = My.Settings.Panel11visible
            Panel1.Visible = My.Settings.Panel1visible
            PanelAirflowSetpoint.Visible = My.Settings.PanelAirflowSetpointvisible
            PanelControlOutput.Visible = My.Settings.PanelControlOutputvisible
            PanelValvePosition.Visible = My.Settings.PanelValvePositionvisible
            PanelAirflowOutput.Visible = My.Settings.PanelAirflowOutputvisible
            PanelAlarmControl.Visible = My.Settings.PanelAlarmControlvisible
            ' A stored size applies only when it is above 10, so a width or height of 0 in the
            ' settings keeps the designer size. A stored width of 1093 is applied.
            If My.Settings.frmMainUiWidth > 10 Then Me.Width = My.Settings.frmMainUiWidth
            If My.Settings.frmMainUiHeight > 10 Then Me.Height = My.Settings.frmMainUiHeight
            ' Restored panels can overlap, and this keeps the airflow volume panel drawn on top of
            ' the others.
            PanelAirflowVolume.BringToFront()
        Else

            ' With no user dashboard, the current layout is copied into the settings, including
            ' the visibility the device branch set. The settings then hold the layout this session
            ' starts from.
            My.Settings.PanelControlOutputLocation = PanelControlOutput.Location
            My.Settings.PanelAirflowSetpointLocation = PanelAirflowSetpoint.Location
            My.Settings.PanelValvePositionLocation = PanelValvePosition.Location
            My.Settings.PanelAirflowOutputLocation = PanelAirflowOutput.Location
            My.Settings.PanelAlarmControlLocation = PanelAlarmControl.Location
            My.Settings.Panel11Location = Panel11.Location
            My.Settings.PanelAirflowVolumeLocation = PanelAirflowVolume.Location
            My.Settings.Panel1Location = Panel1.Location

            My.Settings.PanelAirflowVolumevisible = PanelAirflowVolume.Visible
            My.Settings.Panel11visible = Panel11.Visible
            My.Settings.Panel1visible = Panel1.Visible
            My.Settings.PanelAirflowSetpointvisible = PanelAirflowSetpoint.Visible
            My.Settings.PanelControlOutputvisible = PanelControlOutput.Visible
            My.Settings.PanelValvePositionvisible = PanelValvePosition.Visible
            My.Settings.PanelAirflowOutputvisible = PanelAirflowOutput.Visible
            My.Settings.PanelAlarmControlvisible = PanelAlarmControl.Visible

            My.Settings.frmMainUiWidth = Me.Width
            My.Settings.frmMainUiHeight = Me.Height
        End If

        Dim windowLoop As Integer
        windowLoop = 0
        ' The loop covers indexes 0 through 10 inclusive, which is eleven entries, so OkTc needs
        ' at least eleven elements. The earlier assignment of 0 is replaced by the loop start.
        For windowLoop = 0 To 10
            OkTc(windowLoop) = True
        Next
        formOpen1 = formOpen1 + 1     'Variable used to start polling for data--when condition satisfied.

        ' PollForData is set only after the firmware query and its pause. Until then, any tick
        ' that reaches its PollForData check returns without sending poll commands.
        GetFirmwareVersion()                                  'Checks AVC firmware level to choose between AIOM BTUI Revision X002 and later.
        WaitTicker(10)  'Slow Function
        PollForData = True
    End Sub


    ''' <summary>
    ''' Reopens the identification window from the status strip label, then returns focus to the
    ''' dashboard.
    ''' </summary>
    Private Sub tslAvcAddress_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tslAvcAddress.Click
        windowReturn = ShowUiWindow("frmAVC_Identification", 0, 0)
        Me.Focus()
    End Sub

    ''' <summary>
    ''' A cycle that passes the guards clears PollForDataCompleted and sends about fifteen commands
    ''' in a fixed order. PollingStep 1 to 7 and a colour per stage are shown in tsbComStatus2, so a
    ''' stalled cycle shows the stage where it stopped.
    ''' </summary>
    Private Sub tmrPollForActiveData_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrPollForActiveData.Tick

        'Note:  first check for software over ride--no active data polling. 
        'Normal or Full polling begins with the AIOD Togglez command and Accunet Aim Sum command.
        'Then a conditional is used to determine if AVC devices are networked via Accunet. 
        '   If no Accunet network, then the TOGGLEZ commands specifies the command polling destination.  
        '   Otherwise, the Accunet "sum" command addresses the flow data in the AVC's to the TOGGLEZ data.
        'In both cases, the targeted AVC data is polled and pushed into array for eventual display on the UI.
        Dim tmpAddressString As String
        Try
            ' Every early exit still sets PollForDataCompleted to True, so code that waits on that
            ' flag is not left blocked by a skipped cycle.
            If PollForData = False Then
                PollForDataCompleted = True     'The action, "PollForDataCompleted" is a conditional in the front form's Atmega2560 Data Received event. Poll For Data set to true here.
                Exit Sub                                       'Goes back to front form where the poll for data process is initiated.
            End If

            If FormIsResizing Then                      'This "if" bypasses polling for data during window resizing.
                PollForDataCompleted = True
                Exit Sub

            End If

            ' On a forced close, both timers stop before the pause and Close, so no further tick
            ' starts a poll cycle on a form that is closing.
            If ForceCloseFromMainUI = True Then
                tmrPollForActiveData.Enabled = False                'Stop polling.
                tmrUpdateData.Enabled = False
                PollForDataCompleted = True
                WaitTicker(WaitTime) 'Slow Function
                Me.Close()
                Exit Sub
            End If

            'The action, "PollForDataCompleted" is a conditional in the front form's Atmega2560 Data Received event. 
            Dim p As System.Diagnostics.Process = Process.GetCurrentProcess()

            ' Set priority 
            p.PriorityClass = ProcessPriorityClass.High  ' High can damage Accunet communications bus.

            ' The flag stays False while commands are in flight. It is set back to True after the
            ' Try block, on a normal cycle and also after a caught exception.
            PollForDataCompleted = False
            ' The numeric value of macAddress becomes hex text padded to two characters. For
            ' example, 5 gives "5" and then "05", while 26 gives "1A" unchanged.
            tmpAddressString = Hex(Val(Mod1_PublicVars.macAddress))
            If Len(tmpAddressString) < 2 Then tmpAddressString = "0" + tmpAddressString

            ' count goes up after most paced commands but not after sysInfo1AVC5, AVC5_aiScale_1
            ' or AVC5_avSet. A full cycle ends at 12, or at 13 when AccuNetStatus adds AimSum.
            count = 0
            PollingStep = 1
            tsbComStatus2.Text = PollingStep
            tsbComStatus2.BackColor = System.Drawing.Color.DarkViolet

            AVC5_flow()
            WaitTicker(WaitTime) 'Slow Function
            count = count + 1
            ' This command is followed by a fixed 10-tick pause, not WaitTime, and does not add to
            ' count.
            sysInfo1AVC5()
            WaitTicker(10) 'Slow Function
            ' The AimSum command and its pause are sent only when Accunet networking is active,
            ' which adds one step to the cycle.
            If AccuNetStatus Then            'Update AccuNet Flow Sum.
                AimSum()
                WaitTicker(WaitTime) 'Slow Function
                count = count + 1
            End If
            flDirty()
            WaitTicker(WaitTime) 'Slow Function
            count = count + 1
            AVC5_cfmBiasSet()

            WaitTicker(WaitTime) 'Slow Function
            count = count + 1
            ' Each stage writes its step number and colour before its commands are sent, so the
            ' status strip shows the stage that is currently waiting on the device.
            PollingStep = 2
            tsbComStatus2.Text = PollingStep
            tsbComStatus2.BackColor = System.Drawing.Color.DarkRed

            AVC5_AiPoll_1()
            WaitTicker(WaitTime) 'Slow Function
            count = count + 1
            AVC5_AiPoll_2()
            WaitTicker(WaitTime) 'Slow Function
            count = count + 1

            PollingStep = 3
            tsbComStatus2.Text = PollingStep
            tsbComStatus2.BackColor = System.Drawing.Color.Orange

            AVC5_AiPoll_3()
            WaitTicker(WaitTime) 'Slow Function
            count = count + 1
            AVC5_AiPoll_4()
            WaitTicker(WaitTime) 'Slow Function
            count = count + 1
            AVC5_diPoll()
            WaitTicker(WaitTime) 'Slow Function
            count = count + 1

            PollingStep = 4
            tsbComStatus2.Text = PollingStep
            tsbComStatus2.BackColor = System.Drawing.Color.LemonChiffon

            AVC5_doSet()
            WaitTicker(WaitTime) 'Slow Function
            count = count + 1
            AVC5_cfmAlrm()
            WaitTicker(WaitTime) 'Slow Function
            count = count + 1
            AVC5_devAlrm()
            WaitTicker(WaitTime) 'Slow Function
            count = count + 1

            PollingStep = 5
            tsbComStatus2.Text = PollingStep
            tsbComStatus2.BackColor = System.Drawing.Color.HotPink
            AVC5pidFlow()       'Pid Setpoint/Control Mode/Control output
            WaitTicker(WaitTime) 'Slow Function
            count = count + 1

            ' In stage 6 the label is written only after AVC5_aiScale_1 and its pause have run.
            ' Stage 7 gets no colour of its own, because the heartbeat below sets it.
            PollingStep = 6
            AVC5_aiScale_1()
            WaitTicker(WaitTime) 'Slow Function
            tsbComStatus2.Text = PollingStep
            tsbComStatus2.BackColor = System.Drawing.Color.Blue

            AVC5_avSet()
            WaitTicker(WaitTime) 'Slow Function
            PollingStep = 7
            tsbComStatus2.Text = PollingStep

            ' tsbComStatus flips between black and green once per completed cycle as a heartbeat.
            ' tsbComStatus2 then copies that colour and replaces the last stage colour.
            If tsbComStatus.BackColor = System.Drawing.Color.Black Then
                tsbComStatus.BackColor = System.Drawing.Color.Green
            Else
                tsbComStatus.BackColor = System.Drawing.Color.Black
            End If

            If tsbComStatus.BackColor = System.Drawing.Color.Green Then
                tsbComStatus2.BackColor = System.Drawing.Color.Green
            Else
                tsbComStatus2.BackColor = System.Drawing.Color.Black
            End If

            ' While BleUserStatus is True the Bluetooth button is held black. Otherwise it flips
            ' between black and green on each cycle, like the status heartbeat.
            If frmCommunications.BleUserStatus = True Then
                If btnBTSignal.BackColor <> Color.Black Then
                    btnBTSignal.BackColor = Color.Black
                End If
            Else
                If btnBTSignal.BackColor <> Color.Black Then
                    btnBTSignal.BackColor = Color.Black
                Else
                    btnBTSignal.BackColor = Color.Green
                End If
            End If
            ' Reached only when every command in the cycle ran without throwing. A cycle that
            ' fails skips the heartbeat and this restart.
            BTConnectionIndicator.Restart()


        Catch ex As Exception
            ' With DebugModeFlag set, the exception is shown and a forced exit is offered. Yes
            ' sets ForceCloseFromMainUI, asks the application to exit, and then End stops the
            ' process at once.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If

            ' With neither debug flag set, the exception is dropped silently and the cycle still
            ' reports completion below.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If

        End Try
        ' This runs after both the normal path and a caught exception, so the dashboard update is
        ' triggered even for a cycle that failed partway.
        PollForDataCompleted = True
        DataReceivedComplete = True     'This is a conditional flag that starts the data update timer2--for updating the dashboard.
        lblMeasurement.Visible = True
        lblDisplaySetpoint.Visible = True

    End Sub

    Private Sub frmAVC_Main_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.LostFocus

    End Sub

    ''' <summary>
    ''' Each menu handler here is wired to two or more menu items, so the same window opens from
    ''' both menus.
    ''' </summary>
    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click, AboutToolStripMenuItem.Click
        windowReturn = ShowUiWindow("frmAbout", 0, 0)
    End Sub

    Private Sub AirflowCalibrationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AirflowCalibrationToolStripMenuItem.Click, AirflowToolStripMenuItem.Click
        windowReturn = ShowUiWindow("frmAVC_Airflow", 0, 0)
        ' Brings the airflow form to the front after it is shown, so it does not open behind the
        ' dashboard.
        frmAVC_Airflow.BringToFront()

    End Sub

    Private Sub AirflowVolumeControlToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AirflowVolumeControlToolStripMenuItem.Click, VolumeControlToolStripMenuItem.Click
        windowReturn = ShowUiWindow("frmAVC_Controls", 0, 0)
    End Sub

    Private Sub AnalogInputToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnalogInputToolStripMenuItem1.Click, AnalogInputToolStripMenuItem.Click
        windowReturn = ShowUiWindow("frmAVC_AiConfig", 0, 0)
    End Sub

    Private Sub AnalogOutputToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnalogOutputToolStripMenuItem1.Click, AnalogOutputToolStripMenuItem.Click
        windowReturn = ShowUiWindow("frmAVC_AoConfig", 0, 0)
    End Sub

    Private Sub CFMCalibrationAdjustToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CFMCalibrationAdjustToolStripMenuItem1.Click, CFMCalibrationAdjustToolStripMenuItem.Click
        windowReturn = ShowUiWindow("frmAVC_CfmAdjust", 0, 0)

    End Sub

    Private Sub ControllerIdentificationToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControllerIdentificationToolStripMenuItem1.Click, ControllerIdentificationToolStripMenuItem.Click
        windowReturn = ShowUiWindow("frmAVC_Identification", 0, 0)
    End Sub

    Private Sub SelectWindowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectWindowToolStripMenuItem.Click, SelectFormToolStripMenuItem.Click
        windowReturn = ShowUiWindow("frmAVC_SelectFormToDisplay", 0, 0)
    End Sub

    Private Sub SystemUtilitiesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SystemUtilitiesToolStripMenuItem.Click, ControllerToolStripMenuItem.Click
        windowReturn = ShowUiWindow("frmAVC_System", 1, 0)
    End Sub

    Private Sub BeepOnPollToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeepOnPollToolStripMenuItem1.Click, BeepOnPollToolStripMenuItem.Click

    End Sub

    Private Sub CommunicationsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommunicationsToolStripMenuItem.Click, CommunicatonsToolStripMenuItem.Click

        windowReturn = ShowUiWindow("frmCommunications", 0, 0)
    End Sub

    ''' <summary>
    ''' Restores a fixed 1093 by 741 window. The left column sits at x 0 with panels at y 0, 344 and
    ''' 516, and the right columns sit at x 736 and 912.
    ''' </summary>
    Private Sub ResetGaugesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetGaugesToolStripMenuItem.Click, ResetGaugePositionsToolStripMenuItem.Click
        Me.Height = 741
        Me.Width = 1093
        PanelAirflowVolume.Location = New Point(0, 0)
        Panel11.Location = New Point(0, 344)
        Panel1.Location = New Point(0, 516)
        PanelAirflowSetpoint.Location = New Point(736, 0)
        PanelControlOutput.Location = New Point(736, 220)
        PanelValvePosition.Location = New Point(912, 220)
        PanelAirflowOutput.Location = New Point(912, 0)
        PanelAlarmControl.Location = New Point(736, 440)

        ' All eight panels are made visible here, whatever the device type chose at load.
        PanelAirflowVolume.Visible = True
        Panel11.Visible = True
        Panel1.Visible = True
        PanelAirflowSetpoint.Visible = True
        PanelControlOutput.Visible = True
        PanelValvePosition.Visible = True
        PanelAirflowOutput.Visible = True
        PanelAlarmControl.Visible = True

        ' Clears the list of closed gauges and its count. It then sets
        ' DashboardConfigurationChanged so other code knows the layout has changed.
        GaugeMinCount = 0
        ClosedGaugeSelection.Items.Clear()
        DashboardConfigurationChanged = True
    End Sub

    Private Sub ShowConflictsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowConflictsToolStripMenuItem.Click
        ' The menu check state drives both the communications form checkbox and DebugModeFlag.
        ' Unchecked converts to False and Checked to True, which decides whether the poll tick
        ' shows exceptions.
        frmCommunications.chkDebugMode.CheckState = ShowConflictsToolStripMenuItem.CheckState
        DebugModeFlag = ShowConflictsToolStripMenuItem.CheckState
    End Sub

    Private Sub AirflowMeasurementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AirflowMeasurementToolStripMenuItem.Click, AirflowToolStripMenuItem1.Click
        windowReturn = ShowUiWindow("frmAVC_Airflow", AVC_AirflowFormIndex, 0) 'Variable AVC_AirflowFormIndex pre-set in this module to select airflow setpoint index instead of flow measurement index.
    End Sub

    Private Sub AirflowUnitsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AirflowUnitsToolStripMenuItem.Click, AurflowUnitsToolStripMenuItem.Click
        windowReturn = ShowUiWindow("frmAVC_UnitsSelect", 0, 0)
    End Sub

    Private Sub BACnetCommunicationsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BACnetCommunicationsToolStripMenuItem1.Click, BACnetCommunicationsToolStripMenuItem.Click
        windowReturn = ShowUiWindow("frmAVC_BACnetCommunicationsTools", 0, 0)
    End Sub

    Private Sub AddressSwitchSettingCalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddressSwitchSettingCalculatorToolStripMenuItem.Click, AddressSwitchSettingsToolStripMenuItem.Click
        windowReturn = ShowUiWindow("frmAVC_DecHex", 0, 0)
    End Sub

    Private Sub VolumeMeasurementAdjustToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VolumeMeasurementAdjustToolStripMenuItem.Click, CalibrationAdjustToolStripMenuItem.Click
        windowReturn = ShowUiWindow("frmAVC_CfmAdjust", 0, 0)
    End Sub


    Private Sub FaceVelocityMeasurementAdjustToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FaceVelocityMeasurementAdjustToolStripMenuItem.Click, VelocityMeasurementAdjToolStripMenuItem.Click
        windowReturn = ShowUiWindow("frmAVC_VelAdjust", 0, 0)
    End Sub

    Private Sub ActuatorFeedbackCalibrationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActuatorFeedbackCalibrationToolStripMenuItem.Click, ActuatorToolStripMenuItem.Click
        ' The adjustment window opens only when the user confirms with OK. Cancel, or any other
        ' result, leaves the dashboard unchanged.
        Dim tmpMessageResponse = openMessageForm("Please complete the Actuator Adaption Routine Now:" + vbCrLf + vbCrLf +
                                       "For the Belimo Actuator:" + vbCrLf +
                                       "Press the Green Adaption Button on the actuator. Wait for the actuator to complete a full adaption cycle then click OK." + vbCrLf + vbCrLf +
                                        "For the Valdarel OEM Actuator:" + vbCrLf +
                                       "Turn the Mode Switch arrow to Adp. Wait for the actuator to complete a full adaption cycle then position the arrow to the 2-10R setting. Then click OK." + vbCrLf + vbCrLf + vbCrLf + vbCrLf +
                                       "Click the Cancel button to return to the Main Dashboard", PublicMessageOptions.OKCANCEL, "Confirm Actuator Adaption")

        If tmpMessageResponse = DialogResult.OK Then
            windowReturn = ShowUiWindow("frmAVC_ActuatorPositionFeedbackAdjust", 0, 0)
        End If

    End Sub

    Private Sub tslAvcAddress2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tslAvcAddress2.Click
        tslAvcAddress2.Enabled = False      'Disable menu item in BCL to avoid multiple windows open.
        ControllerIDToolStripMenuItem.Enabled = False   'Disable menu item in Menu Utilities to avoid multiple windows open.
        windowReturn = ShowUiWindow("frmAVC_Identification", 0, 0)
        tslAvcAddress2.Enabled = True   'Enable menu item in BCL.
        ControllerIDToolStripMenuItem.Enabled = True     'Enable menu item in Menu Utilities.
        Me.Focus()

    End Sub

    Private Sub AdjustOutputFiltersToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayValueFiltersToolStripMenuItem2.Click, DisplayValueFiltersToolStripMenuItem.Click, AdjustOutputFiltersToolStripMenuItem.Click, AdjustOutputFiltersToolStripMenuItem1.Click
        windowReturn = ShowUiWindow("frmAVC_DisplayAndIoFilters", 0, 0)
    End Sub

    Private Sub DigitalInputConfigurationToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DigitalInputConfigurationToolStripMenuItem1.Click, DigitalInputConfigurationToolStripMenuItem.Click, ConfigureDigitalInputsToolStripMenuItem.Click
        windowReturn = ShowUiWindow("frmAVC_DiConfig", 0, 0)
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The three timers stop before the modal dialog opens, so no poll cycle runs while that dialog
    ''' uses the serial link. They are switched back on after the dialog closes, whatever their
    ''' state was before.
    ''' </summary>
    Private Sub DeviceConfigurationListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeviceConfigurationListToolStripMenuItem.Click

        Cursor = Cursors.WaitCursor

        tmrPollForActiveData.Enabled = False                'Disables timers
        tmrUpdateData.Enabled = False                       'Disables timers
        tmrUpdateStripChart.Enabled = False                 'Disables timers
        ' The short pause after disabling the timers comes before the dialog opens.
        WaitTicker(10)  'Slow Function

        frmAccuNetInfo.ShowDialog()                         'Creates new form for serial com to Accunet.
        Cursor = Cursors.Default
        tmrPollForActiveData.Enabled = True
        tmrUpdateData.Enabled = True
        tmrUpdateStripChart.Enabled = True

    End Sub

    Private Sub ExistingNetworkConfigurationFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExistingNetworkConfigurationFileToolStripMenuItem.Click
        ' The file name is cleared first, so cancelling the dialog leaves it empty. The timers are
        ' not touched on cancel.
        GenerateNewAccunetConfigurationFile = False     'Do not overwrite existing .anc file.
        AccuNetNetworkFileName = ""
        OpenFileDialog1.Filter = "Accunet Network files|*.anc"
        OpenFileDialog1.FilterIndex = 1
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            If AccuNetNetworkFileName.Equals("OpenFileDialog1") = True Then
                Exit Sub
            Else
                AccuNetNetworkFileName = OpenFileDialog1.FileName()
            End If

        Else
            Exit Sub
        End If
        ' Polling and the update timers stop only after a file is chosen, and the modal
        ' configuration form then runs without poll traffic.
        tmrPollForActiveData.Enabled = False                'Disables timers
        tmrUpdateData.Enabled = False                       'Disables timers
        tmrUpdateStripChart.Enabled = False                 'Disables timers

        WaitTicker(10)  'Slow Function

        ' The height is reset on each open. ShowDialog blocks until the form closes, and only then
        ' are the timers re-enabled.
        frmTotalizerConfiguration.Height = 778
        frmTotalizerConfiguration.ShowDialog()
        frmTotalizerConfiguration.Close()
        tmrPollForActiveData.Enabled = True                'Enables timers
        tmrUpdateData.Enabled = True                       'Enables timers
        tmrUpdateStripChart.Enabled = True                 'Enables timers


    End Sub

    Private Sub GenerateNewNetworkConfigurationFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenerateNewNetworkConfigurationFileToolStripMenuItem.Click
        ' The flag is set before the dialog opens, so it stays True even when the user cancels.
        GenerateNewAccunetConfigurationFile = True       'Overwrite existing .anc file.
        ' Displays a SaveFileDialog so the user can save configuration.
        SaveFileDialog1.Filter = "Accunet Network files|*.anc"
        SaveFileDialog1.FilterIndex = 1
        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            AccuNetNetworkFileName = SaveFileDialog1.FileName()

        Else
            ' On cancel the file name is cleared and the routine returns before any timer is
            ' stopped.
            AccuNetNetworkFileName = ""
            Exit Sub
        End If

        ' This is the same pause, modal form and timer restart as opening an existing file. Only
        ' the overwrite flag and the chosen path differ.
        tmrPollForActiveData.Enabled = False                'Disables timers
        tmrUpdateData.Enabled = False                       'Disables timers
        tmrUpdateStripChart.Enabled = False                 'Disables timers

        WaitTicker(10)  'Slow Function

        frmTotalizerConfiguration.Height = 778
        frmTotalizerConfiguration.ShowDialog()
        frmTotalizerConfiguration.Close()
        tmrPollForActiveData.Enabled = True                'Enables timers
        tmrUpdateData.Enabled = True                       'Enables timers
        tmrUpdateStripChart.Enabled = True                 'Enables timers
    End Sub

End Class
