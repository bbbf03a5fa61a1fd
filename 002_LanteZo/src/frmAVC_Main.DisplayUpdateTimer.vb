Option Explicit On
Imports Microsoft
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports System.Reflection
Partial Public Class frmAVC_Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on each tick of tmrUpdateData, about once a second, and redraws the main screen from
    ''' the values last read. Besides the screen, it writes PreviousZero, dropCount, nimMax, the
    ''' Active limits, AirflowAlarmType and a few scale values clamped to at least 1. It also calls
    ''' Write_flshCnt in one case. Every exception is caught at the bottom, so one bad value skips
    ''' the rest of that tick and the next tick starts over.
    ''' </summary>
    Private Sub tmrUpdateData_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrUpdateData.Tick
        Try

            ' V9.2.1.2
            If My.Settings.ViewDataThroughputIndicator = True Then

                ' Follows the setting on every tick and before the data check, so a change to
                ' ViewDataThroughputIndicator shows within a second even while data is still
                ' arriving.
                tsbComStatus2.Visible = True
            Else
                tsbComStatus2.Visible = False
            End If
            ' V9.2.1.2 End

            If DataReceivedComplete = False And Not FirstLoad Then
                ' Skip the tick while a read cycle is still arriving, so labels and gauges are not
                ' drawn from a mix of old and new values. On the first pass, FirstLoad lets the
                ' form fill from whatever has been read.
                Exit Sub                             ' Exit sub if 
                ' dated data has not been all received.
            End If

            ' Reached only once data is complete or on the first pass, so the cursor returns to
            ' default at that point.
            Me.Cursor = Cursors.Default

            ' Initialize variables.
            Dim macAddressHex As String
            Dim gaugeRange As NationalInstruments.UI.Range
            Dim gaugeFillStyle As NationalInstruments.UI.ScaleRangeFillStyle

            ' Set the display values, activates every ~1s.

            ' Check for DI Poll
            Select Case AVC5_diPollValue
                ' AVC5_diPollValue carries the two digital inputs as bits. Bit 0 set means DI0
                ' reads "Open", and bit 1 set means DI1 reads "Open". For example, 2 is binary 10,
                ' so DI0 is "Closed" and DI1 is "Open". Any value outside 0 to 3 leaves both
                ' labels as they were.
                Case 3
                    lblDI0OnOff.Text = "Open"
                    lblDI1OnOff.Text = "Open"
                Case 2
                    lblDI0OnOff.Text = "Closed"
                    lblDI1OnOff.Text = "Open"
                Case 1
                    lblDI0OnOff.Text = "Open"
                    lblDI1OnOff.Text = "Closed"
                Case 0
                    lblDI0OnOff.Text = "Closed"
                    lblDI1OnOff.Text = "Closed"
            End Select
            ' V4.9.0.20 End
            ' Turn off FH items if not AVC5000
            If DeviceType = "AVC4000" Then
                ' The AVC4000 and AVC2000 branches hide the same items. This runs before the
                ' minimized check, so it applies even while the window is minimized.
                ' FaceVelocityAdjustToolStripMenuItem1 and PanelAirVelocity are assigned again
                ' further down by controller mode, and the later value is the one left on screen.
                AccuNetToolStripMenuItem.Visible = False
                PanelAnalogOut2.Visible = False
                PanelAlarmControl.Visible = False
                FaceVelocityAdjustToolStripMenuItem1.Visible = False   ' V4.6.0.2L
                rbStripChartVel.Visible = False                        ' V4.6.0.2M
                PanelAirVelocity.Visible = False   ' V4.4.0.20
                PanelValvePosition.Visible = False   ' V4.4.0.20
                HardwareStatusToolStripMenuItem.Visible = False ' V4.4.0.21B
            ElseIf DeviceType = "AVC2000" Then ''V7.7.0.3 Cvt
                AccuNetToolStripMenuItem.Visible = False
                PanelAnalogOut2.Visible = False
                PanelAlarmControl.Visible = False
                FaceVelocityAdjustToolStripMenuItem1.Visible = False   ' V4.6.0.2L
                rbStripChartVel.Visible = False                        ' V4.6.0.2M
                PanelAirVelocity.Visible = False   ' V4.4.0.20
                PanelValvePosition.Visible = False   ' V4.4.0.20
                HardwareStatusToolStripMenuItem.Visible = False ' V4.4.0.21B
            End If
            ' V4.4.0.40
            If Me.WindowState = FormWindowState.Minimized Then    ' Don't waste cpu time if minimized
                ' Returns before any label or gauge work. The device-type hiding above has already
                ' run, and FirstLoad is not cleared on this path.
                Exit Sub
            End If
            ' V4.4.0.40 End

            ' V4.4.0.54
            ' Display units for display tag names.
            Label2.Text = UiUnitsText               ' V5.4.1.0
            ' Unit captions are rewritten on every tick, so a change of UiUnitsText or
            ' UiVelUnitsText appears on the next tick without reloading the form.
            Label7.Text = UiUnitsText               ' V5.4.1.0
            Label9.Text = UiUnitsText               ' V5.4.1.0
            Label25.Text = UiVelUnitsText   ' V4.3.0.2I

            ' 8.1.10.1.AdjFix
            ' Set the debug mark shown at the bottom of the main display screen.
            lblDebugModeActive.Visible = DebugModeFlag

            ' Set the address display shown at the bottom of the main display screen.
            macAddressHex = Hex(Val(macAddress))
            ' Hex of the numeric MAC, padded to two digits. "10" gives "A", then "0A"; "200" gives
            ' "C8". A non-numeric macAddress gives Val 0 and shows "00". Values of 256 and above
            ' produce three or more digits and are not padded.
            If Len(macAddressHex) < 2 Then                   ' pad the hex display if necessary. 
                macAddressHex = "0" + macAddressHex
            End If
            ' The first label shows macAddress as stored and the second shows Val(macAddress), so
            ' "007" appears as 007 in one and 7 in the other.
            tslAvcAddress.Text = "   |  MAC: ( DEC= " & macAddress & ", " & " HEX= " & macAddressHex & " ) " & "   |  S/N: " & ElecSerialNumber & " | " & "AVC Tag: " & DevTagString & " | "
            tslAvcAddress2.Text = "   MAC: ( DEC= " & Val(macAddress) & ",  HEX= " & macAddressHex & " )    |  S/N: " & ElecSerialNumber & " | AVC Tag: " & DevTagString & " "

            ' Display serial number if on the AVC2000

            If DeviceType = "AVC2000" Then
                ' On the AVC2000 the second label drops the MAC part; the first label keeps it.
                tslAvcAddress2.Text = "  S/N: " + ElecSerialNumber + " | AVC Tag: " + DevTagString + " " ' V7.2.3.0
            End If

            ' The hibernate warning blinks by flipping between red and black on each tick: one
            ' second per colour, two seconds per cycle. Resetting to black when hibernate ends
            ' makes the next activation show red on its first tick.
            If AVC_HibernateMode = False Then
                lblHibernateModeActiveWarning.ForeColor = Color.Black
                lblHibernateModeActiveWarning.Visible = False
            Else
                lblHibernateModeActiveWarning.Visible = True
                If lblHibernateModeActiveWarning.ForeColor = Color.Red Then
                    lblHibernateModeActiveWarning.ForeColor = Color.Black
                Else
                    lblHibernateModeActiveWarning.ForeColor = Color.Red  ' V7.6.0.1

                End If
            End If
            ' Only a negative numeric serial counts as invalid. An empty or non-numeric string
            ' gives Val 0 and shows as valid. Both address labels then blink the same way as the
            ' hibernate warning.
            If Val(ElecSerialNumber) < 0 Then
                tslAvcAddress.ToolTipText = "Invalid Serial Number. Please call Factory 555-555-0100"
                tslAvcAddress2.ToolTipText = "Invalid Serial Number. Please call Factory 555-555-0100"
                If tslAvcAddress.ForeColor = Color.Red Then
                    tslAvcAddress.ForeColor = Color.Black
                Else
                    tslAvcAddress.ForeColor = Color.Red
                End If
                If tslAvcAddress2.ForeColor = Color.Red Then
                    tslAvcAddress2.ForeColor = Color.Black
                Else
                    tslAvcAddress2.ForeColor = Color.Red
                End If
            Else
                tslAvcAddress.ToolTipText = "Controller Information"
                tslAvcAddress.ForeColor = Color.Black
                tslAvcAddress2.ToolTipText = "Controller Information"
                tslAvcAddress2.ForeColor = Color.Black
            End If
            ' End v8..1.10.1.AdjFix


            ' Check if the current gauge measurement is in the highlighted over-range area by checking the pointer value.
            If nimAirflow.Value >= nimMax Then
                ' nimMax is recomputed further down, so this test uses last tick's range. The
                ' needle is clamped to Range.Maximum, so any over-range reading lands exactly on
                ' nimMax. The pointer and the digital reading then swap colours once per tick.
                If nimAirflow.PointerColor = MainGaugeNeedleOverRangeColor Then
                    nimAirflow.PointerColor = Color.Lime
                    lblMeasurement.ForeColor = Color.Lime
                Else
                    nimAirflow.PointerColor = MainGaugeNeedleOverRangeColor
                    lblMeasurement.ForeColor = MainGaugeDigitalFlowMeasurementOverRangeColor
                End If
            Else
                nimAirflow.PointerColor = Color.Lime
                lblMeasurement.ForeColor = Color.Lime ' V4.6.0.2AA
            End If

            ' Check for Demo Mode
            lblDemoMode.Visible = DemoModeCurrentState    ' V4.9.0.29

            ' V8.1.4.1.CFV
            ' Automatically turn off cycling when firmware level is 5.2.005 and above
            If (Val(ElecSerialNumber) < 0) And (FirmwareLevelTest >= 5.002005E+9) Then ' V8.1.4.2.CFV
                ' AutopollEnable stays False for the whole of Write_flshCnt and WaitTicker(10),
                ' and is set back only after both return. If either throws, control goes to the
                ' Catch and AutopollEnable stays False. This repeats on every tick while
                ' FlashCount stays above 20 and the serial stays negative.
                If FlashCount > 20 Then
                    If DeviceAvailable Then
                        AutopollEnable = False
                        v1 = 1
                        Write_flshCnt()
                        WaitTicker(10)
                        AutopollEnable = True
                    End If
                End If
            End If

            ' RecalGauges stays visible as long as GaugeMinCount is above zero; nothing in this
            ' method lowers GaugeMinCount.
            If GaugeMinCount > 0 Then   ' V8.1.0.2.Rec
                RecalGauges.Visible = True
            Else
                RecalGauges.Visible = False
            End If

            ' Only the status, alarm, setpoint and PID section depends on DeviceAvailable. The
            ' limit boxes, outputs and all gauges further down are refreshed on every tick from
            ' the last values held, whether or not a device is present.
            If DeviceAvailable = True Then      ' Display only if device present.

                ' *** Show status information: Flash Dirty flag, Flash Count, Software Error Count, etc. ***
                If Val(flashDirty) > 0 Then          ' display if a flash write is needed.
                    ' Val of a non-numeric flashDirty is 0, so such a value hides the flag.
                    Label17.Visible = True
                Else
                    Label17.Visible = False
                End If
                If AVC_reboot > 1 Then
                    ' "/" is floating division, so an odd count shows a fraction: AVC_reboot 4
                    ' shows "Forced Reboot = 2" and 5 shows "2.5". Once shown, the label is never
                    ' hidden here.
                    Label18.Text = "Forced Reboot = " + (AVC_reboot / 2).ToString
                    Label18.Visible = True
                End If
                If AVC5_flPid_BacPrioLvl < 1 Then
                    ' A priority level below 1, including 0, shows the relinquished notice.
                    lblPriorityLevelRelinquished.Visible = True
                Else
                    lblPriorityLevelRelinquished.Visible = False
                End If

                ' The LED colours are separate picture boxes, and BringToFront decides which one
                ' is on top, so the last call in a tick wins. Nothing here resets the LED when the
                ' alarm is enabled; the alarm sections below do that.
                If AVC5_cfmAlrmEnabled = 0 Then
                    ''  V7.2.0.1 Cvt Comm Fault Icon when alarm is off
                    ' V5.0.2.3 End Alarm Polarity fix (2h) V5.0.1.0
                    lblCfmAlarmStatus.Text = "Off"               ' flash alarm.
                    ''  V7.2.0.2 LED Imoprovements Cvt
                    pbCfmLEDblack.BringToFront()   ' End Comm Fault ' V2.0.9j

                End If
                If AVC5_devAlrmEnabled = 0 Then
                    ''  V7.2.0.1 Cvt Comm Fault Icon when alarm is off

                    lblDevAlarmStatus.Text = "Off"               ' flash alarm.
                    ' V5.0.2.3 End Alarm Polarity fix (2h) V5.0.1.0
                    pbDevLEDblack.BringToFront()  ' V2.0.9j
                End If
                ' V4.4.0.52 Set Setpoint Offset to N/A for FHM
                If AVC5_avSet1_Mode = 4 Then     ' V4.4.0.52
                    ' Modes 3 and 4 lock the setpoint offset box and show the fume hood alarm
                    ' panel. Mode 4 leaves FaceVelocityAdjustToolStripMenuItem1, rbStripChartVel
                    ' and PanelAirVelocity as they were. Mode 3 turns them on, and every other
                    ' mode turns them off.
                    txtSetpointOffset.ReadOnly = True    ' V8.1.10.3.CR1
                    txtSetpointOffset.Enabled = False       ' V4.9.0.13
                    txtSetpointOffset.BackColor = Color.Silver        ' V4.9.0.13
                    pnlFumehoodAlarms.Visible = True  ' V4.4.0.52 show fumehood alarm settings
                    pnlSetpointModeAlarms.Visible = False     ' V4.9.0.16
                    DigitalInputConfigurationToolStripMenuItem.Enabled = True  ' Always enabled for FH Ctlr Mode
                    VelocityMeasurementAdjToolStripMenuItem.Visible = True   ' V4.6.0.2I
                ElseIf AVC5_avSet1_Mode = 3 Then    ' V4.4.0.52 Hybrid Mode
                    txtSetpointOffset.ReadOnly = True    ' V8.1.10.3.CR1
                    txtSetpointOffset.Enabled = False       ' V4.9.0.13
                    txtSetpointOffset.BackColor = Color.Silver        ' V4.9.0.13
                    pnlFumehoodAlarms.Visible = True  ' V4.4.0.52 show fumehood alarm settings
                    pnlSetpointModeAlarms.Visible = False     ' V4.9.0.16
                    DigitalInputConfigurationToolStripMenuItem.Enabled = True  ' Always enabled for FH hybrid mode
                    VelocityMeasurementAdjToolStripMenuItem.Visible = True   ' V4.6.0.2I
                    FaceVelocityAdjustToolStripMenuItem1.Visible = True   ' V4.6.0.2L
                    rbStripChartVel.Enabled = True                        ' V4.6.0.2M
                    PanelAirVelocity.Visible = True  ' V4.4.0.20
                Else
                    ' Covers modes 0 to 2 and any value above 4.
                    VelocityMeasurementAdjToolStripMenuItem.Visible = False  ' V4.6.0.2I
                    txtSetpointOffset.ReadOnly = False   ' V8.1.10.3.CR1
                    txtSetpointOffset.Enabled = True       ' V4.9.0.13
                    txtSetpointOffset.BackColor = System.Drawing.Color.WhiteSmoke       ' V4.9.0.13
                    pnlFumehoodAlarms.Visible = False  ' V4.4.0.52 avoid showing fumehood alarm settings
                    pnlSetpointModeAlarms.Visible = True     ' V4.9.0.16
                    DigitalInputConfigurationToolStripMenuItem.Enabled = False ' Enabled only in FH Only Ctlr Mode
                    FaceVelocityAdjustToolStripMenuItem1.Visible = False   ' V4.6.0.2L V6.0.1.15
                    rbStripChartVel.Enabled = False                        ' V4.6.0.2M
                    PanelAirVelocity.Visible = False  ' V4.4.0.20
                End If
                ' V4.4.0.52

                ' Display alarms if FH (V4.4.0.47)
                If (Val(FirmwareLevelTest) >= AVC5_FirmwareLevelFHMStart) And (Val(FirmwareLevelTest) <= AVC5_FirmwareLevelFHMEnd) Then  ' V2.0.8v V2.0.9b

                    ' Disable fumehood sash mode alarm if default sash mode is none

                    If AVC5_sashDefSashMode = "0" Then
                        ' A default sash mode of "0" hides the sash mode alarm panel; any other
                        ' text, including empty, shows it.
                        pnlSashModeAlarmsActive.Visible = False   ' V4.6.0.2J
                    Else
                        pnlSashModeAlarmsActive.Visible = True   ' V4.6.0.2J
                    End If

                    ' V5.3.0.42
                    TestForAlarmCondition()     ' Sets VelocityAlarmColor, SashAlarmColor and VolumeAlarmColor V5.2.0.7

                    ' Cleared each tick and set True by any alarm colour 3 below, so the relay
                    ' image reflects only this tick's three results. Colour codes are 1 black, 2
                    ' green and 3 red. Any other code leaves that label colour and picture from
                    ' the previous tick and does not count toward the relay.
                    AlarmRelayStatus = False
                    Select Case VolumeAlarmColor   ' V4.9.0.29 'V5.2.0.7
                        Case 1
                            lblCfmAlarmCondition.ForeColor = Color.Black  ' V4.6.0.2Q
                            pbVolAlarmBlack.BringToFront()         ' V4.6.0.2V

                        Case 2 ' V4.9.0.29
                            lblCfmAlarmCondition.ForeColor = Color.Green  ' V4.6.0.2Q
                            pbVolAlarmGreen.BringToFront()         ' V4.6.0.2V
                        Case 3 ' V4.9.0.29
                            lblCfmAlarmCondition.ForeColor = Color.Red  ' V4.6.0.2Q
                            AlarmRelayStatus = True
                            pbVolAlarmRed.BringToFront()         ' V4.6.0.2V

                    End Select
                    Select Case VelocityAlarmColor   ' V4.9.0.29 'V5.2.0.7
                        Case 1
                            lblFVAlarmCondition.ForeColor = Color.Black  ' V4.6.0.2Q
                            pbVelAlarmBlack.BringToFront()         ' V4.6.0.2V
                        Case 2 ' V4.9.0.29
                            lblFVAlarmCondition.ForeColor = Color.Green  ' V4.6.0.2Q
                            pbVelAlarmGreen.BringToFront()         ' V4.6.0.2V
                        Case 3 ' V4.9.0.29
                            lblFVAlarmCondition.ForeColor = Color.Red
                            AlarmRelayStatus = True ' V4.6.0.2Q
                            pbVelAlarmRed.BringToFront()         ' V4.6.0.2V

                    End Select

                    Select Case SashAlarmColor   ' V4.9.0.29 'V5.2.0.7
                        Case 1
                            lblSashAlarmCondition.ForeColor = Color.Black  ' V4.6.0.2Q
                            pbSashAlarmBlack.BringToFront()        ' V4.6.0.2V

                        Case 2 ' V4.9.0.29
                            lblSashAlarmCondition.ForeColor = Color.Green  ' V4.6.0.2Q
                            pbSashAlarmGreen.BringToFront()        ' V4.6.0.2V

                        Case 3 ' V4.9.0.29
                            lblSashAlarmCondition.ForeColor = Color.Red  ' V4.6.0.2Q
                            AlarmRelayStatus = True
                            pbSashAlarmRed.BringToFront()        ' V4.6.0.2V

                    End Select  ' V4.4.0.54

                    ' Relay image table: polarity 0 shows Co with no alarm and Oc in alarm, and
                    ' polarity 1 is the reverse. A polarity other than 0 or 1 changes nothing
                    ' here.
                    If AVC5_cfmAlrmPolarity = 0 And (AlarmRelayStatus = False) Then
                        pbAlarmRelayStateCo.BringToFront()   ' V2.0.9s
                    End If

                    If AVC5_cfmAlrmPolarity = 1 And (AlarmRelayStatus = False) Then
                        pbAlarmRelayStateOc.BringToFront()   ' V2.0.9s
                    End If

                    If AVC5_cfmAlrmPolarity = 0 And (AlarmRelayStatus = True) Then
                        pbAlarmRelayStateOc.BringToFront()   ' V2.0.9s
                    End If

                    If AVC5_cfmAlrmPolarity = 1 And (AlarmRelayStatus = True) Then
                        pbAlarmRelayStateCo.BringToFront()   ' V2.0.9s
                    End If


                End If  ' V4.4.0.40
                ' V4.4.0.60  Fix alarm check for all loops, not just 4.
                ' Note to interpret values below:
                ' 1 = Flow Low alarm within limits, no Flow deviation alarm.
                ' 2 = Flow High alarm off limits, no Flow deviation alarm.
                ' 3 = Flow Low  and Flow High alarm off limit, no Flow deviation alarm.
                ' 4 = Flow Low alarm within limits, and Flow deviation alarm off limit.
                ' 5 = Flow High alarm off limits and Flow deviation alarm off limit.
                ' 6 = Flow Low alarm off limit, Flow High alarm off limit and Flow deviation alarm off limit.
                ' Otherwise if the previous fix didn't occur and alarms off then set to 0.
                If AVC5_avSet1_Mode < 3 Then ' V4.4.0.40  V6.5.0.7
                    ' This block covers modes 0 to 2 only. The branch runs only when
                    ' AVC5_cfmAlrmEnabled or AVC5_devAlrmEnabled is above zero; otherwise the Else
                    ' branch sets the relay image from the polarity alone.
                    If (AVC5_cfmAlrmEnabled > 0) Or (AVC5_devAlrmEnabled > 0) Then ' V4.4.0.40
                        ' Volume alarm.   V4.4.0.54  4 removed
                        If AVC5_cfmAlrmEnabled > 0 And AVC5_cfmAlrmStatus > 0 Then ' V4.4.0.40
                            ' AirflowAlarmType is built as a sum: 1 for an active volume alarm
                            ' plus 2 for an active deviation alarm. The Select Case below
                            ' therefore only sees 0 to 3. It starts from 0 because it is reset
                            ' after use at the end of this block.
                            AirflowAlarmType = 1   ' V4.4.0.40a
                        End If
                        ' Velocity Alarm
                        If AVC5_devAlrmEnabled > 0 And AVC5_devAlrmStatus > 0 Then ' V4.4.0.40
                            AirflowAlarmType = AirflowAlarmType + 2   ' V4.4.0.40a
                        End If

                        ' Tooltips are always set on the red LED picture boxes. "Normal" sets an
                        ' empty tooltip to clear the "Alarm Active" text left by an earlier alarm.
                        Select Case AirflowAlarmType

                            Case 0 ' V4.4.0.40

                                '  both volume and deviation do not exceed alarm threshold and have not been triggered
                                If AVC5_cfmAlrmEnabled > 0 Then
                                    ToolTip1.SetToolTip(Me.pbCfmLEDred, "")
                                    lblCfmAlarmStatus.Text = "Normal"
                                    pbCfmLEDgreen.BringToFront()
                                End If
                                ' both volume and deviation  do not exceed alarm threshold and have not been triggered
                                If AVC5_devAlrmEnabled > 0 Then
                                    ToolTip1.SetToolTip(Me.pbDevLEDred, "")
                                    lblDevAlarmStatus.Text = "Normal"
                                    pbDevLEDgreen.BringToFront()
                                End If

                            Case 1  '' V6.5.0.7
                                ' volume Alarm
                                If AVC5_cfmAlrmEnabled > 0 Then
                                    ToolTip1.SetToolTip(Me.pbCfmLEDred, "CFM Alarm Active")
                                    lblCfmAlarmStatus.Text = "Alarm"
                                    pbCfmLEDred.BringToFront()
                                    '' V6.5.0.7 End
                                End If


                                ' both volume and deviation  do not exceed alarm threshold and have not been triggered
                                If AVC5_devAlrmEnabled > 0 Then
                                    ToolTip1.SetToolTip(Me.pbDevLEDred, "")
                                    lblDevAlarmStatus.Text = "Normal"
                                    pbDevLEDgreen.BringToFront()
                                End If

                            Case 2
                                ' Velocity Alarm
                                If AVC5_cfmAlrmEnabled > 0 Then
                                    ToolTip1.SetToolTip(Me.pbCfmLEDred, "")
                                    lblCfmAlarmStatus.Text = "Normal"

                                    pbCfmLEDgreen.BringToFront()
                                End If
                                If AVC5_devAlrmEnabled > 0 Then '' V6.5.0.7
                                    ' V4.9.0.20 it was N/A when nothing wrong

                                    ' V4.9.0.35 End V4.9.0.20
                                    ToolTip1.SetToolTip(Me.pbDevLEDred, "Setpoint Deviation Alarm Active")
                                    lblDevAlarmStatus.Text = "Alarm"
                                    pbDevLEDred.BringToFront()

                                End If


                            Case 3 ' V4.4.0.40
                                'Volume/Velocity Alarm

                                If AVC5_cfmAlrmEnabled > 0 Then
                                    ToolTip1.SetToolTip(Me.pbCfmLEDred, "CFM Alarm Active")
                                    lblCfmAlarmStatus.Text = "Alarm"

                                    pbCfmLEDred.BringToFront()
                                End If

                                ' both volume and deviation exceed alarm threshold and have been triggered
                                If AVC5_devAlrmEnabled > 0 Then ' V4.9.0.35
                                    ToolTip1.SetToolTip(Me.pbDevLEDred, "Setpoint Deviation Alarm Active")
                                    lblDevAlarmStatus.Text = "Alarm"
                                    pbDevLEDred.BringToFront()
                                End If

                        End Select
                        ' V4.4.0.54
                        lblAlarmSelect.Text = "Enabled"  ' V4.4.0.55
                        ' V4.6.2Y Modified alarm polarity display as firmware changed to match manual.
                        ' AVC5_cfmAlrmPolarity = 0 shows NO/NC off in manual means AlarmPolarity = 1 in EEPROM
                        ' AVC5_cfmAlrmPolarity = 1 shows NO/NC on in manual means AlarmPolarity = 0 in EEPROM
                        switchAlarm.Value = True       ' V4.4.0.56
                        ' Same relay table as in the fume hood section, driven by
                        ' AirflowAlarmType. Polarity 0 shows Oc while any alarm is active and Co
                        ' otherwise; polarity 1 is the reverse.
                        If (AVC5_cfmAlrmPolarity = 0) And (AirflowAlarmType > 0) Then   ' V5.0.2.3 End Alarm Polarity fix (2h) V5.0.1.0
                            pbAlarmRelayStateOc.BringToFront()
                        End If
                        If (AVC5_cfmAlrmPolarity = 0) And (AirflowAlarmType = 0) Then   ' V5.0.2.3 End Alarm Polarity fix (2h) V5.0.1.0
                            pbAlarmRelayStateCo.BringToFront()
                        End If
                        If (AVC5_cfmAlrmPolarity = 1) And (AirflowAlarmType > 0) Then   ' V5.0.2.3 End Alarm Polarity fix (2h) V5.0.1.0
                            pbAlarmRelayStateCo.BringToFront()
                        End If
                        If (AVC5_cfmAlrmPolarity = 1) And (AirflowAlarmType = 0) Then   ' V5.0.2.3 End Alarm Polarity fix (2h) V5.0.1.0
                            pbAlarmRelayStateOc.BringToFront()
                        End If
                    Else

                        ' Any polarity other than 0 is stored back as 1, so once this branch runs,
                        ' a stored value such as 2 becomes 1.
                        If AVC5_cfmAlrmPolarity = 0 Then       ' V4.4.0.40
                            pbAlarmRelayStateCo.BringToFront()
                        Else                                   ' V4.4.0.40
                            ' V7.2.7.8 Add this
                            AVC5_cfmAlrmPolarity = 1
                            pbAlarmRelayStateOc.BringToFront()              ' V4.6.2Y
                        End If
                    End If
                    ' Reset so the next tick builds the sum from 0. It is only reset in modes 0 to
                    ' 2.
                    AirflowAlarmType = 0
                End If

                Select Case AVC5_avSet1_Mode

                    Case 0

                        ' Mode 0 names the setpoint source from the analog input type. Mode 4, and
                        ' type or mode values not listed, leave the previous text.
                        Select Case AVC5_aiScale1_Type
                            Case 0
                                lblSetpointSource.Text = "DISABLED"
                            Case 1
                                lblSetpointSource.Text = "Vdc"
                            Case 2
                                lblSetpointSource.Text = "mA"
                            Case 3
                                lblSetpointSource.Text = "OHM"
                            Case 4
                                lblSetpointSource.Text = "T"
                            Case 5
                                lblSetpointSource.Text = "RAW"
                        End Select
                    Case 1
                        lblSetpointSource.Text = "DIGITAL"
                    Case 2
                        lblSetpointSource.Text = "BACNET"
                    Case 3                                                 ' V4.4.0.52
                        lblSetpointSource.Text = "HOOD"                    ' V4.4.0.52

                End Select
                ' Must run before CfmAvg is used below for the measurement label and the
                ' deviation-band test.
                CalcCfmAvg()
                'V8.9.1.3 tfq1
                ' Use calculation to get original digital setpoint from airflow setpoint
                ' This method eliminates transition rounding errors when changing digital flow setpoint values
                lblSetpointInput.Text = ConvertCfmToUiUnits(AVC5_pidFflowSetpoint) - Val(txtSetpointOffset.Text)  ' V5.2.0.7
                'End V8.9.1.3 tfq1

                ' V4.4.0.53 If StartupSetpoint OK then fill these values with current read values
                If OkTc(0) = True Then txtSetpointOffset.Text = ConvertCfmToUiUnits(AVC5_cfmBiasSetValue) ' V8.9.0.9 V5.4.0.9
                ' Each edit box is overwritten from the device only while its OkTc flag is True: 0
                ' offset, 1 deadband, 2 P, 3 I, 5 upper limit, 6 lower limit. Deadband is shown
                ' times 100, so "0.05" becomes " 5"; Str puts a leading space before non-negative
                ' numbers.
                If OkTc(1) = True Then
                    txtControlDeadband.Text = Str(Val(AVC5_flPid_DeadBand) * 100)       'V7.7.0.3 Cvt
                End If

                ' Older firmware keeps whatever tooltip lblSetpoint already had.
                If FirmwareLevelTest >= 5.002011002E+9 Then
                    ToolTip1.SetToolTip(lblSetpoint, "Airflow Setpoint Range Maximum = " & AVC5_pidFlowSetpointMax & vbCrLf & "Airflow Setpoint Range Minimum = " & AVC5_pidFlowSetpointMin)
                End If
                lblSetpoint.Text = ConvertCfmToUiUnits(AVC5_pidFflowSetpoint)
                ' The comparison includes the limits themselves, so a setpoint equal to the
                ' minimum or maximum is also highlighted yellow.
                If Val(lblSetpoint.Text) >= AVC5_pidFlowSetpointMax Or Val(lblSetpoint.Text) <= AVC5_pidFlowSetpointMin Then
                    lblSetpoint.BackColor = Color.Yellow
                Else
                    lblSetpoint.BackColor = Color.LightGray
                End If
                lblMeasured.Text = ConvertCfmToUiUnits(AVC5_pidFflowCfm)
                ' Positive when flow is below setpoint: setpoint 500 and flow 480 give 20 before
                ' unit conversion.
                lblError.Text = ConvertCfmToUiUnits(Val(AVC5_pidFflowSetpoint) - Val(AVC5_pidFflowCfm))
                lblDtuneActive.Visible = False
                If Val(AVC5_KiCalFilter) > 0 Then
                    lblDtuneActiveI.Visible = True
                Else
                    lblDtuneActiveI.Visible = False
                End If
                If Val(AVC5_KpCalFilter) > 0 Then
                    lblDtuneActiveP.Visible = True
                Else
                    lblDtuneActiveP.Visible = False
                End If

                If OkTc(2) = True Then
                    txtPidP.Text = Str(Format(Val(AVC5_flPid_P) * 100, "#.00"))       ' V6.2.0.1A     V8.9.0.9
                End If
                If OkTc(3) = True Then
                    txtPidI.Text = Str(Format(Val(AVC5_flPid_I) * 10000, "#.00"))       ' V6.2.0.1A      V8.9.0.9  
                End If
            End If

            If OkTc(6) = True Then
                ' Int rounds toward negative infinity, so 12.7 shows 12 and -0.5 shows -1.
                txtLowerLimit.Text = Int(AVC5_actLimit_lo)                           ' V4.4.0.53
            End If
            If OkTc(5) = True Then
                txtUpperLimit.Text = Int(AVC5_actLimit_hi)                           ' V4.4.0.53
            End If

            ' Control output is shown as whole numbers with the same truncation.
            lblCtrlOutput.Text = Int(AVC5_pidFlowOutput)       ' V4.4.0.41
            lblDisplaySetpoint.Text = "Setpoint: " & ConvertCfmToUiUnits(AVC5_pidFflowSetpoint)                     'V4.4.0.59     V5.4.0.10

            lblControlOutput.Text = Int(Val(AVC5_pidFlowOutput))     ' V4.4.0.41   End  V2.0.9y

            ' V4.4.0.51 Add Control Seupoint reading for Velocity comparison
            lblControlSetpoint.Text = ConvertCfmToUiUnits(AVC5_pidFflowSetpoint) 'V4.9.0.19 V5.4.0.10


            ' Display the relevant values in the labels and the gauges.

            ' V4.6.0.2M Output CheckBox
            '' V5.0.2.3 End Alarm Polarity fix (12a) V5.0.1.0
            If chkUseCfmAvg.Checked = True Then
                ' chkUseCfmAvg is checked or unchecked automatically further down in this tick.
                ' The choice made here therefore follows the deviation-band test from the previous
                ' tick.
                lblMeasurement.Text = ConvertCfmToUiUnits(CfmAvg) ' V4.9.0.19  V5.4.0.10
            Else
                lblMeasurement.Text = ConvertCfmToUiUnits(AVC5_pidFflowCfm) ' V4.9.0.19  V5.4.0.10
            End If
            lblAirflowOutput.Text = ConvertCfmToUiUnits(Val(AVC5_flowValue))
            ' Note:  Airflow value is in CFM for both IP and Metric. Airflow rate =  AVC5_flowValue * factors (see AVC5 manual)
            '  m3/h Airflow rate = AVC5_flowValue  "1 cubic meter/hour = 0.588577 cfm"
            ' L/S Airflow rate = AVC5_flowValue
            ' Note:  AVC5_AoCfg1Units designates the type of airflow rate numbers being output
            '     "0"     CFM standard
            '     "1"     L/s
            '     "2"     m3/h

            ' AVC5_AoCfg1Units: Units of AnalogOutput(0). bit7=0 for standard, 1 for extended.
            '                                        bits6,5,4=0 if airflow, 1 if face velocity.
            '                                        bits3,2,1,0 size coding: 0=none,1=CFM(M3/H),2=L/s,3-%,4=mbar,5=kpa,6=Pa,7=iwc,8=inhg,9=psi,10=in/s,11=m/s,12=fpm.
            lblAirflowOutputMode.Text = AVC5_AoCfg1Units  'V8.9.0.9
            lblValvePosition.Text = AVC5AiPoll4_Scaled
            lblAnalogOutput1Mode.Text = AVC5_AoCfg1Units 'V8.9.0.9
            lblAnalogOutput2Mode.Text = AVC5_AoCfg2Units 'V8.9.0.9

            ' Change gauge color if setpoint override locked (V6.0.1.6)
            If Val(AVC5_actOvr_Enabled) > 0 Then         ' change color if manual override locked
                GaugeControlOutput.DialColor = Color.Red
                Label12.BackColor = Color.Red
            Else
                ' V7.2.5.8
                GaugeControlOutput.DialColor = Color.White
                Label12.BackColor = Color.White
            End If

            ' Draw the color regions on the gauge.

            ' Set up the Green Gauge to detect for over ranges

            ' V5.0.1.15
            If Val(maxCfm1_2) < 1 Then   ' V5.0.1.15
                ' Max CFM strings, including non-numeric ones, are forced to at least "1", so the
                ' gauge range from 0 to nimMax always has width. The value written here persists
                ' for later ticks.
                maxCfm1_2 = "1"   '5.0.1.5
            End If  ' V5.0.1.15
            If Val(maxCfm3_4) < 1 Then   ' V5.0.1.15
                maxCfm3_4 = "1"   ' V5.0.1.5
            End If  ' V5.0.1.15

            ' From the maximum cfm values create a range of values.
            ' Find the Max Range 

            If ActiveChannels > 2 Then
                ' With more than two channels the gauge spans both channel pairs: maxCfm1_2 "800"
                ' and maxCfm3_4 "600" give 1400 CFM before conversion.
                nimMax = ConvertCfmToUiUnits(Val(maxCfm1_2) + Val(maxCfm3_4))   ' V4.4.0.41
                nimAirflow.Range = New NationalInstruments.UI.Range(0, nimMax)
            Else
                nimMax = ConvertCfmToUiUnits(Val(maxCfm1_2))  ' V4.4.0.41
                nimAirflow.Range = New NationalInstruments.UI.Range(0, nimMax)
            End If

            ' V4.3.0.2I End

            ' V4.2.0.4 Display Deviation Alarm Condition
            If AVC5_devAlrmUpperThreshold < 1 Then AVC5_devAlrmUpperThreshold = 1 ' V5.0.1.5
            ' Deviation half-width in UI units. Setpoint 1000 CFM with threshold 10 gives 100, so
            ' the band is 900 to 1100 CFM before conversion. The threshold is held at 1 or more
            ' just above, so the band has width whenever the setpoint is non-zero.
            Dim unitVelDel As Object   ' V4.3.0.9  V4.3.0.9B Cuurent Setpoint Velocity increment or decrement change
            unitVelDel = ConvertCfmToUiUnits(Val(AVC5_pidFflowSetpoint) * ((AVC5_devAlrmUpperThreshold) / 100))              'V4.4.0.41     ''V5.0.2.3 End Alarm Polarity fix (i)  V5.0.1.0 Reversed

            Dim airFlowNegUnitLoLim As Double
            Dim airFlowPosUnitHiLim As Double
            airFlowNegUnitLoLim = Val(ConvertCfmToUiUnits(AVC5_pidFflowSetpoint) - unitVelDel)
            airFlowPosUnitHiLim = Val(ConvertCfmToUiUnits(AVC5_pidFflowSetpoint) + unitVelDel)

            ' A CfmAvg inside the deviation band checks chkUseCfmAvg and shows lblCfmAvgNotActive;
            ' outside the band both are cleared. The needle below follows CfmAvg exactly when that
            ' label is visible.
            If (Val(ConvertCfmToUiUnits(CfmAvg)) > airFlowPosUnitHiLim) Or (Val(ConvertCfmToUiUnits(CfmAvg)) < airFlowNegUnitLoLim) Then    ' V4.6.0.2L
                chkUseCfmAvg.CheckState = System.Windows.Forms.CheckState.Unchecked   ' V4.6.0.2L
                lblCfmAvgNotActive.Visible = False
            Else
                chkUseCfmAvg.CheckState = System.Windows.Forms.CheckState.Checked    ' V4.6.0.2L
                lblCfmAvgNotActive.Visible = True
            End If
            ' End v3.0.9
            ' V4.4.0.38 V8.1.11.1.OB
            Dim dropdelay As Short
            ' Once flow and one of the two setpoints both read 10 or less, the needle stays where
            ' it was for three ticks. dropCount goes 1, 2 and 3 on those ticks. Only on the fourth
            ' tick, with PreviousZero still set, does the needle follow the reading again. While
            ' flow stays low, dropCount stops at 3 and the needle keeps following.
            dropdelay = 3   ' delay cycles before needle drops to 0.
            If PreviousZero = True And dropCount >= dropdelay Then
                If lblCfmAvgNotActive.Visible = True Then       ' V4.6.0.2U
                    If nimAirflow.Range.Maximum < ConvertCfmToUiUnits(Val(CfmAvg)) Then
                        nimAirflow.Value = nimAirflow.Range.Maximum
                    Else
                        nimAirflow.Value = ConvertCfmToUiUnits(Val(CfmAvg))
                    End If
                Else                                    ' V4.6.0.2U
                    If nimAirflow.Range.Maximum < ConvertCfmToUiUnits(Val(AVC5_pidFflowCfm)) Then
                        nimAirflow.Value = nimAirflow.Range.Maximum
                    Else
                        nimAirflow.Value = ConvertCfmToUiUnits(Val(AVC5_pidFflowCfm))
                    End If
                End If
            Else
                If ConvertCfmToUiUnits(Val(AVC5_pidFflowCfm)) <= 10 And (ConvertFpmToUiVelUnits(Val(AVC5_vavCfg0Setpoint)) <= 10 Or ConvertCfmToUiUnits(Val(AVC5_pidFflowSetpoint)) <= 10) Then      ' V4.6.0.2V          ' If flow or setpoint = 0, force first needle to zero.  ' V4.9.0.19
                    PreviousZero = True                         ' V4.6.0.2V  '  Used to set a flag to drop needle to zero in next cycle.
                    dropCount = dropCount + 1
                Else
                    If lblCfmAvgNotActive.Visible = True Then       ' V4.6.0.2U
                        If nimAirflow.Range.Maximum < ConvertCfmToUiUnits(Val(CfmAvg)) Then
                            nimAirflow.Value = nimAirflow.Range.Maximum
                        Else
                            nimAirflow.Value = ConvertCfmToUiUnits(Val(CfmAvg))
                        End If
                    Else                                            ' V4.6.0.2U
                        If nimAirflow.Range.Maximum < ConvertCfmToUiUnits(Val(AVC5_pidFflowCfm)) Then
                            nimAirflow.Value = nimAirflow.Range.Maximum
                        Else
                            nimAirflow.Value = ConvertCfmToUiUnits(Val(AVC5_pidFflowCfm))
                        End If
                    End If
                End If
            End If
            '' V8.1.11.0.FixImp
            'End v8.1.11..OB

            If ConvertCfmToUiUnits(Val(AVC5_pidFflowCfm)) <= 10 And (ConvertFpmToUiVelUnits(Val(AVC5_vavCfg0Setpoint)) <= 10 Or ConvertCfmToUiUnits(Val(AVC5_pidFflowSetpoint)) <= 10) Then      ' V4.6.0.2V          ' If flow or setpoint = 0, force first needle to zero.  ' V4.9.0.19
                ' This second test runs after the needle update and sets the state for the next
                ' tick. It is the only place that clears PreviousZero and resets dropCount to 0,
                ' so any tick with flow above 10 restarts the three-tick hold.
                PreviousZero = True                         ' V4.6.0.2V  '  Used to set a flag to drop needle to zero in next cycle.
            Else
                PreviousZero = False      ' Flag set off 
                dropCount = 0
            End If

            ' V8.1.4.1.adjFix   Anomolies found here

            If Val(airFlowPosUnitHiLim) <= 1 Then
                airFlowPosUnitHiLim = airFlowNegUnitLoLim + 1
            End If
            gaugeRange = New NationalInstruments.UI.Range(airFlowNegUnitLoLim, airFlowPosUnitHiLim)
            airFlowNegUnitLoLim = Val(ConvertCfmToUiUnits(AVC5_pidFflowSetpoint)) - unitVelDel
            airFlowPosUnitHiLim = Val(ConvertCfmToUiUnits(AVC5_pidFflowSetpoint)) + unitVelDel
            ' A zero setpoint gives zero half-width, so raising the top by 1 keeps the range from
            ' collapsing, for example 0 to 1.
            If airFlowPosUnitHiLim <= airFlowNegUnitLoLim Then airFlowPosUnitHiLim = airFlowNegUnitLoLim + 1
            gaugeRange = New NationalInstruments.UI.Range(airFlowNegUnitLoLim, airFlowPosUnitHiLim)
            If AVC5_devAlrmEnabled > 0 Then
                gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, SetpointDeviationAlarmColor)
            Else
                gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, Color.Gray)
            End If
            ' The four airflow gauge fills are replaced by index on every tick: 0 is the deviation
            ' band, 1 the low alarm band from 0, 2 the high alarm band up to nimMax, and 3 the
            ' setpoint marker.
            nimAirflow.RangeFills(0) = New NationalInstruments.UI.ScaleRangeFill(gaugeRange, gaugeFillStyle)
            nimAirflow.RangeFills(0).Width = 10.0F   ' V4.3.0.6 V4.2.0.1   V2.0.9bb '' V5.1.0.6 End Adjustment Gauge Color Change (e)

            ' V4.4.0.49
            ' AVC4000 must not have color regions on gauges
            If DeviceType = "AVC4000" Or DeviceType = "AVC2000" Then
                ' The bands are still computed for AVC4000 and AVC2000 and only hidden, so the
                ' calculations above run, and can throw, for every device type.
                nimAirflow.RangeFills(0).Visible = False
            Else
                nimAirflow.RangeFills(0).Visible = True
            End If
            ' V4.4.0.49 End

            ' Place the Setpoint markers on the Airflow gauge 
            Dim unitAirFlowSetptVel As Double                     ' V4.3.0.8
            Dim unitQuarterAirFlowSetptVel As Double  '' V5.4.0.15
            Dim unitFiveAirFlowSetptVel As Double    '' V5.4.0.15

            Dim unitFivePctAirFlowSetptVel As Object    '' V8.9.1.4.tfq1
            unitFivePctAirFlowSetptVel = ConvertCfmToUiUnits("1")

            If Val(airFlowPosUnitHiLim) <= 1 Then
                airFlowPosUnitHiLim = airFlowNegUnitLoLim + 1
            End If
            ' The setpoint marker spans 5% either side of the setpoint: 1000 CFM gives 950 to 1050
            ' before conversion.
            airFlowNegUnitLoLim = ConvertCfmToUiUnits(AVC5_pidFflowSetpoint - AVC5_pidFflowSetpoint * 0.05)
            airFlowPosUnitHiLim = ConvertCfmToUiUnits(AVC5_pidFflowSetpoint + AVC5_pidFflowSetpoint * 0.05)
            If airFlowPosUnitHiLim <= airFlowNegUnitLoLim Then airFlowPosUnitHiLim = airFlowNegUnitLoLim + 1
            gaugeRange = New NationalInstruments.UI.Range(airFlowNegUnitLoLim, airFlowPosUnitHiLim)
            gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, SetpointMarkerColor)
            nimAirflow.RangeFills(3) = New NationalInstruments.UI.ScaleRangeFill(gaugeRange, gaugeFillStyle)
            nimAirflow.RangeFills(3).Width = 15.0F  '' V5.3.0.28 Setpoint Marker Size w Deviation Colors (c) ' V6.1.0.1 Changed natively to 15

            ' V4.4.0.43 Change Alarm across entire CFM Gauge range to avoid confusion

            airFlowNegUnitLoLim = 0
            ' ActiveCfmLowLimit and ActiveCfmHighLimit are assigned in the digital-input Select
            ' Case further down. In modes 3 and above these bands use the values from the previous
            ' tick, or the initial values on the first pass.
            If AVC5_avSet1_Mode >= 3 Then
                airFlowPosUnitHiLim = ConvertCfmToUiUnits(ActiveCfmLowLimit)
            Else
                airFlowPosUnitHiLim = ConvertCfmToUiUnits(AVC5_cfmAlrmLowerthreshold)
            End If
            ' A low threshold of zero or below still draws a band of width 1.
            If airFlowPosUnitHiLim <= airFlowNegUnitLoLim Then airFlowPosUnitHiLim = airFlowNegUnitLoLim + 1
            gaugeRange = New NationalInstruments.UI.Range(airFlowNegUnitLoLim, airFlowPosUnitHiLim)

            If AVC5_cfmAlrmEnabled > 0 Then
                gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, CfmHiLoAlarmBandColor)
            Else
                gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, Color.Gray)
            End If
            nimAirflow.RangeFills(1) = New NationalInstruments.UI.ScaleRangeFill(gaugeRange, gaugeFillStyle)
            nimAirflow.RangeFills(1).Width = 5.0F

            ' V4.4.0.49
            ' AVC4000 must not have color regions on gauges
            If DeviceType = "AVC4000" Or DeviceType = "AVC2000" Then
                nimAirflow.RangeFills(1).Visible = False
            Else
                nimAirflow.RangeFills(1).Visible = True
            End If

            ' V4.4.0.49 End

            ' Note: Here we are using the variable airFlowPosUnitHiLim to set a large enough range. Fix in v7.
            If AVC5_avSet1_Mode >= 3 Then
                airFlowNegUnitLoLim = ConvertCfmToUiUnits(ActiveCfmHighLimit)
            Else
                airFlowNegUnitLoLim = ConvertCfmToUiUnits(AVC5_cfmAlrmUpperThreshold)
            End If
            ' If the upper threshold is at or above nimMax, the top is lifted to threshold + 1 and
            ' the band lies past the end of the scale.
            airFlowPosUnitHiLim = nimMax
            If airFlowPosUnitHiLim <= airFlowNegUnitLoLim Then airFlowPosUnitHiLim = airFlowNegUnitLoLim + 1 ''v8.1.12.1 VPN5
            gaugeRange = New NationalInstruments.UI.Range(airFlowNegUnitLoLim, airFlowPosUnitHiLim)
            If AVC5_cfmAlrmEnabled > 0 Then
                gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, CfmHiLoAlarmBandColor)
            Else
                gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, Color.Gray)
            End If
            nimAirflow.RangeFills(2) = New NationalInstruments.UI.ScaleRangeFill(gaugeRange, gaugeFillStyle)
            nimAirflow.RangeFills(2).Width = 5.0F '' V5.3.0.29 Setting Deviation Gauge Change

            ' V4.4.0.49
            ' AVC4000 must not have color regions on gauges
            If DeviceType = "AVC4000" Or DeviceType = "AVC2000" Then
                nimAirflow.RangeFills(2).Visible = False
            Else
                nimAirflow.RangeFills(2).Visible = True
            End If
            ' V4.4.0.49 End

            ' V3.0.9g
            ' Compare the Variables CFM Control Max and Gauge Control Max. Use greater in updating the Gauge's Range Value.
            ' Full Scale Setting of GC

            If maxCfm1_2 > Val(AVC5_aiScale1_MaxInput) Then         ' V4.4.0.41
                ' The setpoint gauge uses the analog input scale when maxCfm1_2 exceeds its
                ' maximum input; otherwise it spans 0 to maxCfm1_2. A maximum input below 1 is
                ' stored back as "1".
                If Val(AVC5_aiScale1_MaxInput) < 1 Then '' V5.4.0.15
                    AVC5_aiScale1_MaxInput = "1"
                End If  ' V4.4.0.58
                GCSmin = ConvertCfmToUiUnits(Val(AVC5_aiScale1_MinInput))           ' V4.4.0.41
                GCSmax = ConvertCfmToUiUnits(Val(AVC5_aiScale1_MaxInput))           ' V4.4.0.41
                GaugeControlSetpoint.Range = New NationalInstruments.UI.Range(GCSmin, GCSmax)
            Else
                GaugeControlSetpoint.Range = New NationalInstruments.UI.Range(0, ConvertCfmToUiUnits(Val(maxCfm1_2)))
            End If

            ' If Setpoint Changes Above This Point Then Adjust Needles.
            If ConvertCfmToUiUnits(AVC5_pidFflowSetpoint) > GaugeControlSetpoint.Range.Maximum Then     ' V4.4.0.41
                ' The setpoint needle is clamped at the top of the scale; values below the minimum
                ' pass through unchanged.
                GaugeControlSetpoint.Value = GaugeControlSetpoint.Range.Maximum
            Else
                GaugeControlSetpoint.Value = ConvertCfmToUiUnits(AVC5_pidFflowSetpoint)           ' V4.4.0.41
            End If

            ' A full-scale output below 1 is stored back as "1" so the output gauge range has
            ' width.
            If Val(AVC5_aoScale1FullScaleOutput) < 1 Then   ' V5.0.1.5
                AVC5_aoScale1FullScaleOutput = "1"
            End If  ' V5.0.1.5

            GAOmax = ConvertCfmToUiUnits(Val(AVC5_aoScale1FullScaleOutput))          ' V4.4.0.41
            GaugeAirflowOutput.Range = New NationalInstruments.UI.Range(0, GAOmax)

            ' If Airflow Change Above This Point Then Adjust Needles.
            If ConvertCfmToUiUnits(AVC5_flowValue) > GaugeAirflowOutput.Range.Maximum Then           ' V4.4.0.41
                GaugeAirflowOutput.Value = GaugeAirflowOutput.Range.Maximum
            Else
                GaugeAirflowOutput.Value = ConvertCfmToUiUnits(AVC5_flowValue)          ' V4.4.0.41
            End If
            ' The valve gauge is fixed at 0 to 100, and only readings above 100 are clamped.
            GaugeValvePosition.Range = New NationalInstruments.UI.Range(0, 100)
            If GaugeValvePosition.Range.Maximum < AVC5AiPoll4_Scaled Then
                GaugeValvePosition.Value = GaugeValvePosition.Range.Maximum
            Else
                GaugeValvePosition.Value = AVC5AiPoll4_Scaled
            End If

            ' The control output gauge keeps its range from the designer; only the top is clamped.
            If AVC5_pidFlowOutput > GaugeControlOutput.Range.Maximum Then   ' V4.4.0.41
                GaugeControlOutput.Value = GaugeControlOutput.Range.Maximum
            Else
                GaugeControlOutput.Value = AVC5_pidFlowOutput    ' V4.4.0.41
            End If

            ' Set the FV name and digital value. Affects main screen and airflow output screen.

            If (Val(FirmwareLevelTest) >= AVC5_FirmwareLevelFHMStart) And (Val(FirmwareLevelTest) <= AVC5_FirmwareLevelFHMEnd) Or DeviceType = "AVC4000" Or DeviceType = "AVC2000" Then

                ' VB And binds tighter than Or, so AVC4000 and AVC2000 enter this block at any
                ' firmware level. Other devices need FirmwareLevelTest inside the FHM window.
                lblMeasuredFv.Text = "Face Velocity: " + AVC5_pidFlowFv2
                lblMeasuredSashPos.Text = "Sash Open %: " + AVC5_pidFlowSahaOpenPercent
                ' CalcAverageVelocity has to run before VelAvg is read just below.
                Call AnalogOutput1GaugeCode()       ' V4.4.0.48
                Call AnalogOutput2GaugeCode()         ' V4.4.0.48
                Call GaugeAirVelocityCode()         ' V4.4.0.48
                Call CalcAverageVelocity()
                lblActVel.Text = ConvertFpmToUiVelUnits(AVC5_pidFlowFv2)
                lblAvgVel.Text = ConvertFpmToUiVelUnits(VelAvg)
                ' Above the velocity gauge maximum, the needle sits at the top and lblVelError
                ' keeps last tick's text.
                If GaugeAirVelocity.Range.Maximum < ConvertFpmToUiVelUnits(AVC5_pidFlowFv2) Then
                    GaugeAirVelocity.Value = GaugeAirVelocity.Range.Maximum   ' V4.4.0.31B V4.3.0.1C
                Else
                    Dim FVPercentErrorActual As Double   ' V4.6.0.2E
                    ' The error is a fraction of the average, not a percent. VelAvg 100 fpm with a
                    ' setpoint of 95 gives 0.05. It is compared directly with txtFilterPercent, so
                    ' an entry of 0.1 keeps the averaged needle while the error is under a tenth
                    ' of the average.
                    FVPercentErrorActual = (VelAvg - ActiveFaceVelocitySetpoint) / VelAvg              ' V4.6.0.2E
                    lblVelError.Text = Format(Math.Abs(FVPercentErrorActual), "0.00")
                    If Math.Abs(FVPercentErrorActual) < Val(txtFilterPercent.Text) Then   ' V4.6.0.2E
                        lblVelAvgActive.Visible = True   ' V4.6.0.2X
                        GaugeAirVelocity.Value = ConvertFpmToUiVelUnits(VelAvg)   ' V4.6.0.2E V4.4.0.31B V4.3.0.1C
                    Else
                        lblVelAvgActive.Visible = False   ' V4.6.0.2X
                        GaugeAirVelocity.Value = ConvertFpmToUiVelUnits(AVC5_pidFlowFv2)   ' V4.6.0.2E V4.4.0.31B V4.3.0.1C
                    End If
                End If

                ' The filtered digital input value picks one of four stored configurations. Each
                ' case loads its alarm limits, divides the deviation limits by 100 into fractions,
                ' and rebuilds the four velocity gauge fills. A value outside 0 to 3 leaves the
                ' Active values and fills from the previous tick.
                Select Case Val(AVC5_diPollValueFiltered)                                 ' V4.4.0.48 V4.6.0.2
                    Case 0
                        ActiveCfmLowLimit = Val(AVC5_vavCfg0CfmAlarmLowerLimit)            ' V2.0.9nn
                        ActiveCfmHighLimit = Val(AVC5_vavCfg0CfmAlarmUpperLimit)           ' V2.0.9nn
                        ActiveCfmDeviationLowLimit = Val(AVC5_vavCfg0CfmDevAlarmLowerLimit) / 100       ' V3.0.8v  ' V2.0.9nn
                        ActiveCfmDeviationHighLimit = Val(AVC5_vavCfg0CfmDevAlarmUpperLimit) / 100      ' V3.0.8v  ' V2.0.9nn
                        ActiveFvLowLimit = Val(AVC5_vavCfg0FvAlarmLowerLimit)            ' V2.0.8k  ' V2.0.9nn
                        ActiveFvHighLimit = Val(AVC5_vavCfg0FvAlarmUpperLimit)           ' V2.0.8k  ' V2.0.9nn
                        ActiveFvDeviationLowLimit = Val(AVC5_vavCfg0FvDevAlarmLowerLimit) / 100       ' V3.0.8v  ' V2.0.9nn    ''V5.0.2.0 Sp OverRange in Velocity Source B (38)
                        ActiveFvDeviationHighLimit = Val(AVC5_vavCfg0FvDevAlarmUpperLimit) / 100       ' V3.0.8v  ' V2.0.9nn ' v2.0.8ww    ' V6.0.1.17 Setpoint Marker Velocity V1_NAIE VNP (a)
                        ActiveFaceVelocitySetpoint = AVC5_vavCfg0Setpoint                           ' V2.0.8ww  ' V2.0.9nn
                        ' V4.9.0.19
                        lblDisplayFVSetpoint.Text = "Setpoint: " & ConvertFpmToUiVelUnits(AVC5_vavCfg0Setpoint)    '  V2.0.7v'  V5.0.1.18
                        ' The setpoint marker runs from setpoint - 1 to setpoint + 2 in fpm, so a
                        ' setpoint of 100 gives 99 to 102 before conversion. A setpoint of 0 is
                        ' held at 0 here, giving 0 to 3.
                        unitAirFlowSetptVel = AVC5_vavCfg0Setpoint - 1  ' V2.0.7v    ' V4.9.0.19 Units Changed to UiVelUnits '' V5.0.2.3 End Alarm Polarity fix (m)V5.0.1.0
                        If unitAirFlowSetptVel < 0 Then unitAirFlowSetptVel = 0          ' V2.0.7v    '' V5.0.2.3 End Alarm Polarity fix (ad)V5.0.1.0
                        unitQuarterAirFlowSetptVel = unitAirFlowSetptVel + 3   ' V2.0.7v    '' V5.3.0.29 Setoint Size V5.0.1.17
                        ' V4.4.0.43
                        If unitQuarterAirFlowSetptVel <= unitAirFlowSetptVel Then     '' V5.0.2.3 End Alarm Polarity fix (e)V5.0.1.0
                            unitQuarterAirFlowSetptVel = unitAirFlowSetptVel + 1 '' V5.3.0.29 Setoint Size V5.0.1.17
                        End If
                        unitAirFlowSetptVel = ConvertFpmToUiVelUnits(unitAirFlowSetptVel)   ' V2.0.7v   ' V4.9.0.19
                        unitQuarterAirFlowSetptVel = ConvertFpmToUiVelUnits(unitQuarterAirFlowSetptVel)   ' V2.0.7v      ' V4.9.0.19
                        ' Gage 0
                        gaugeRange = New NationalInstruments.UI.Range(unitAirFlowSetptVel, unitQuarterAirFlowSetptVel)
                        gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, SetpointMarkerColor)
                        GaugeAirVelocity.RangeFills(3) = New NationalInstruments.UI.ScaleRangeFill(gaugeRange, gaugeFillStyle)
                        GaugeAirVelocity.RangeFills(3).Width = 10.0F

                        ' The low alarm band runs from 0 to the lower alarm limit. A limit of 0 or
                        ' less is raised to 1 so the band has width.
                        unitAirFlowSetptVel = 0                    ' V2.0.9bb
                        unitFiveAirFlowSetptVel = AVC5_vavCfg0FvAlarmLowerLimit '' V5.4.0.15
                        If unitFiveAirFlowSetptVel <= unitAirFlowSetptVel Then '' V5.4.0.15
                            unitFiveAirFlowSetptVel = unitAirFlowSetptVel + 1  '' V5.4.0.15
                        End If ' V6.1.0.4       ' V3.0.8T'' V5.4.0.15
                        unitAirFlowSetptVel = ConvertFpmToUiVelUnits(unitAirFlowSetptVel)          ''v2.0.9a V4.6.0.2AB  V4.9.0.19
                        unitFiveAirFlowSetptVel = ConvertFpmToUiVelUnits(unitFiveAirFlowSetptVel)      ''v2.0.9a  V4.6.0.2AB   V4.9.0.19
                        ' V6.1.0.4A
                        gaugeRange = New NationalInstruments.UI.Range(unitAirFlowSetptVel, unitFiveAirFlowSetptVel)
                        If AVC5_vavCfg0FvAlarmEnable > 0 Then
                            gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, CfmHiLoAlarmBandColor)
                        Else
                            gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, Color.Gray)
                        End If
                        GaugeAirVelocity.RangeFills(1) = New NationalInstruments.UI.ScaleRangeFill(gaugeRange, gaugeFillStyle)
                        GaugeAirVelocity.RangeFills(1).Width = 3.0F
                        ' V6.1.0.4B
                        unitFiveAirFlowSetptVel = AVC5_vavCfg0FvAlarmUpperLimit  ' V8.9.0.9
                        ' The gauge maximum is in UI velocity units, so it is taken back to fpm to
                        ' compare with the fpm alarm limit, then converted again for the range.
                        unitQuarterAirFlowSetptVel = ConvertUiVelUnitsToFpm(GaugeAirVelocity.Range.Maximum) ' V4.9.0.19 units Changed to UiVelUnits /// V2.0.7v Change GaugeNewAirVelocity
                        If unitQuarterAirFlowSetptVel <= unitFiveAirFlowSetptVel Then
                            unitQuarterAirFlowSetptVel = unitFiveAirFlowSetptVel + 1                             ''v1.10.2.4(i) 4.4.0.41      '' V5.3.0.29 Setoint Size V5.0.1.17
                        End If
                        unitFiveAirFlowSetptVel = ConvertFpmToUiVelUnits(unitFiveAirFlowSetptVel)   ' V4.9.0.19 Changed to UIVelUnits  ''v2.0.9a V5.0.1.14
                        unitQuarterAirFlowSetptVel = ConvertFpmToUiVelUnits(unitQuarterAirFlowSetptVel) ' V4.9.0.19 Changed to UiVelUnits   ''v2.0.9a V5.0.1.14

                        gaugeRange = New NationalInstruments.UI.Range(unitFiveAirFlowSetptVel, unitQuarterAirFlowSetptVel)
                        If AVC5_vavCfg0FvAlarmEnable > 0 Then                  ' V2.0.7v
                            gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, CfmHiLoAlarmBandColor)
                        Else                                                                                                   ' V2.0.7v
                            gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, Color.Gray)
                        End If                                                                                                 ' V2.0.7v
                        GaugeAirVelocity.RangeFills(2) = New NationalInstruments.UI.ScaleRangeFill(gaugeRange, gaugeFillStyle)
                        GaugeAirVelocity.RangeFills(2).Width = 3.0F                                           ' V6.1.0.4B

                        ' Deviation band = setpoint plus setpoint times each fraction. Setpoint
                        ' 100 fpm with fractions -0.1 and 0.2 gives 90 to 120. If the top is not
                        ' above the bottom, it is set to bottom + 1.
                        unitQuarterAirFlowSetptVel = AVC5_vavCfg0Setpoint + AVC5_vavCfg0Setpoint * ActiveFvDeviationHighLimit  ' V6.1.0.4 ' V8.9.0.9
                        unitFiveAirFlowSetptVel = AVC5_vavCfg0Setpoint + AVC5_vavCfg0Setpoint * ActiveFvDeviationLowLimit  ' V6.1.0.4
                        If unitQuarterAirFlowSetptVel <= unitFiveAirFlowSetptVel Then '' V5.0.2.3 End Alarm Polarity fix (ae)  V5.0.1.0
                            unitQuarterAirFlowSetptVel = unitFiveAirFlowSetptVel + 1 '' V5.3.0.29 Setoint Size V5.0.1.17
                        End If

                        unitFiveAirFlowSetptVel = ConvertFpmToUiVelUnits(unitFiveAirFlowSetptVel) ' V2.0.7v    V4.9.0.19
                        unitQuarterAirFlowSetptVel = ConvertFpmToUiVelUnits(unitQuarterAirFlowSetptVel) ' V2.0.7v V4.9.0.19
                        ' V4.4.0.49
                        gaugeRange = New NationalInstruments.UI.Range(unitFiveAirFlowSetptVel, unitQuarterAirFlowSetptVel)
                        If AVC5_vavCfg0FvDevAlarmEnable > 0 Then
                            gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, SetpointDeviationAlarmColor)
                        Else
                            gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, Color.Gray)
                        End If
                        GaugeAirVelocity.RangeFills(0) = New NationalInstruments.UI.ScaleRangeFill(gaugeRange, gaugeFillStyle)
                        GaugeAirVelocity.RangeFills(0).Width = 8.0F

                    Case 1
                        ActiveCfmLowLimit = Val(AVC5_vavCfg1CfmAlarmLowerLimit)            ' V2.0.9nn
                        ActiveCfmHighLimit = Val(AVC5_vavCfg1CfmAlarmUpperLimit)           ' V2.0.9nn
                        ActiveCfmDeviationLowLimit = Val(AVC5_vavCfg1CfmDevAlarmLowerLimit) / 100   ' V2.0.9nn ' V3.0.8v
                        ActiveCfmDeviationHighLimit = Val(AVC5_vavCfg1CfmDevAlarmUpperLimit) / 100  ' V2.0.9nn ' V3.0.8v
                        ActiveFvLowLimit = Val(AVC5_vavCfg1FvAlarmLowerLimit)            ' V2.0.8k  ' V2.0.9nn
                        ActiveFvHighLimit = Val(AVC5_vavCfg1FvAlarmUpperLimit)           ' V2.0.8k  ' V2.0.9nn
                        ActiveFvDeviationLowLimit = Val(AVC5_vavCfg1FvDevAlarmLowerLimit) / 100    ' V2.0.8k     ' ' V2.0.9nn' V3.0.8v
                        ActiveFvDeviationHighLimit = Val(AVC5_vavCfg1FvDevAlarmUpperLimit) / 100   ' V2.0.8k    ' V2.0.9nn' V3.0.8v
                        ActiveFaceVelocitySetpoint = AVC5_vavCfg1Setpoint                          ' V2.0.9nn
                        lblDisplayFVSetpoint.Text = "Setpoint: " & ConvertFpmToUiVelUnits(AVC5_vavCfg1Setpoint)   ' V2.0.9nn   V5.0.1.18
                        ' This configuration has no clamp at zero, so a setpoint of 0 gives a
                        ' marker from -1 to 2.
                        unitAirFlowSetptVel = AVC5_vavCfg1Setpoint - 1  ' V2.0.7v '' V3.0.9b '' V5.0.2.5 End MaxWGColor&VelCtrlSetPtMarker (g)
                        unitQuarterAirFlowSetptVel = unitAirFlowSetptVel + 3   ' V2.0.7v  ' V2.0.8ee''V5.0.1.18
                        '' V5.3.0.29 Setoint Size V5.0.1.17
                        If unitQuarterAirFlowSetptVel <= unitAirFlowSetptVel Then    ' V2.0.9jj '' V5.0.2.5 End MaxWGColor&VelCtrlSetPtMarker (h)
                            unitQuarterAirFlowSetptVel = unitAirFlowSetptVel + 1 '' V5.3.0.29 Setoint Size V5.0.1.17
                        End If
                        unitAirFlowSetptVel = ConvertFpmToUiVelUnits(unitAirFlowSetptVel)   ' V2.0.7v     '' V6.5.0.3 ignorable Velocity Alarm Fix in FhLoopCtrlr Ctrlr
                        unitQuarterAirFlowSetptVel = ConvertFpmToUiVelUnits(unitQuarterAirFlowSetptVel)   ' V2.0.7v ' V4.9.0.19

                        ' Gage 0
                        gaugeRange = New NationalInstruments.UI.Range(unitAirFlowSetptVel, unitQuarterAirFlowSetptVel)
                        gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, SetpointMarkerColor)
                        GaugeAirVelocity.RangeFills(3) = New NationalInstruments.UI.ScaleRangeFill(gaugeRange, gaugeFillStyle)
                        GaugeAirVelocity.RangeFills(3).Width = 10.0F

                        unitAirFlowSetptVel = 0
                        unitFiveAirFlowSetptVel = AVC5_vavCfg1FvAlarmLowerLimit ' v2.0.9nn  '' V5.0.2.5 End MaxWGColor&VelCtrlSetPtMarker (j) V5.4.0.15
                        If unitFiveAirFlowSetptVel <= unitAirFlowSetptVel Then '' V5.0.2.5 End MaxWGColor&VelCtrlSetPtMarker (i) V5.4.0.15
                            unitFiveAirFlowSetptVel = unitAirFlowSetptVel + 1  ' v2.0.8ww V5.4.0.15
                        End If

                        unitAirFlowSetptVel = ConvertFpmToUiVelUnits(unitAirFlowSetptVel)      '' V2.0.8xx ''v2.0.9a 'V4.6.0.2AB  V4.9.0.19
                        unitFiveAirFlowSetptVel = ConvertFpmToUiVelUnits(unitFiveAirFlowSetptVel)      '' V2.0.8xx V2.0.8e 'V4.6.0.2AB   V4.9.0.19
                        gaugeRange = New NationalInstruments.UI.Range(unitAirFlowSetptVel, unitFiveAirFlowSetptVel)
                        If AVC5_vavCfg1FvAlarmEnable > 0 Then
                            gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, CfmHiLoAlarmBandColor) ' V2.0.8e V2.0.8rr
                        Else
                            gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, Color.Gray)   ' V2.0.8e V2.0.8rr
                        End If

                        GaugeAirVelocity.RangeFills(1) = New NationalInstruments.UI.ScaleRangeFill(gaugeRange, gaugeFillStyle)
                        GaugeAirVelocity.RangeFills(1).Width = 3.0F     ' V6.1.0.4
                        ' V5.0.1.21 V5.0.1.25
                        unitFiveAirFlowSetptVel = AVC5_vavCfg1FvAlarmUpperLimit  ' V8.9.0.9
                        unitQuarterAirFlowSetptVel = ConvertUiVelUnitsToFpm(GaugeAirVelocity.Range.Maximum)

                        ' V8.9.0.9
                        If unitQuarterAirFlowSetptVel <= unitFiveAirFlowSetptVel Then
                            unitQuarterAirFlowSetptVel = unitFiveAirFlowSetptVel + 1
                        End If

                        unitFiveAirFlowSetptVel = ConvertFpmToUiVelUnits(unitFiveAirFlowSetptVel) ' V4.9.0.19
                        unitQuarterAirFlowSetptVel = ConvertFpmToUiVelUnits(unitQuarterAirFlowSetptVel)    '' V5.0.2.5 End MaxWGColor&VelCtrlSetPtMarker Edits(l) V5.0.1.25  ' V4.9.0.19

                        gaugeRange = New NationalInstruments.UI.Range(unitFiveAirFlowSetptVel, unitQuarterAirFlowSetptVel)
                        If AVC5_vavCfg1FvAlarmEnable > 0 Then
                            gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, CfmHiLoAlarmBandColor) ' v2.0.8ww Add Maximum light gray V2.0.8e V2.0.8rr
                        Else
                            gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, Color.Gray)   ' v2.0.8ww Add Maximum light gray V2.0.8e V2.0.8rr
                        End If
                        GaugeAirVelocity.RangeFills(2) = New NationalInstruments.UI.ScaleRangeFill(gaugeRange, gaugeFillStyle)
                        GaugeAirVelocity.RangeFills(2).Width = 3.0F

                        'Gauge View Velocity Setting Positive/Negative Deviation Limits
                        unitQuarterAirFlowSetptVel = AVC5_vavCfg1Setpoint + AVC5_vavCfg1Setpoint * ActiveFvDeviationHighLimit  ' v2.0.9aa ' V8.9.0.9
                        unitFiveAirFlowSetptVel = AVC5_vavCfg1Setpoint + AVC5_vavCfg1Setpoint * ActiveFvDeviationLowLimit   ' v2.0.9aa
                        '' V5.0.2.0.FixMThrs
                        If unitQuarterAirFlowSetptVel <= unitFiveAirFlowSetptVel Then
                            unitQuarterAirFlowSetptVel = unitFiveAirFlowSetptVel + 1
                        End If
                        unitFiveAirFlowSetptVel = ConvertFpmToUiVelUnits(unitFiveAirFlowSetptVel)     ' V4.9.0.19
                        unitQuarterAirFlowSetptVel = ConvertFpmToUiVelUnits(unitQuarterAirFlowSetptVel) ' V4.9.0.19

                        ' gage 2
                        gaugeRange = New NationalInstruments.UI.Range(unitFiveAirFlowSetptVel, unitQuarterAirFlowSetptVel)
                        If AVC5_vavCfg1FvDevAlarmEnable > 0 Then
                            gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, SetpointDeviationAlarmColor)     ''v2.1.0.0 Velocity FV Setpoint
                        Else
                            gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, Color.Gray)
                        End If
                        GaugeAirVelocity.RangeFills(0) = New NationalInstruments.UI.ScaleRangeFill(gaugeRange, gaugeFillStyle)
                        GaugeAirVelocity.RangeFills(0).Width = 8.0F
                        '' V5.1.0.13E

                    Case 2 '' V5.1.0.13E
                        ActiveCfmLowLimit = Val(AVC5_vavCfg2CfmAlarmLowerLimit)            ' V2.0.9nn
                        ActiveCfmHighLimit = Val(AVC5_vavCfg2CfmAlarmUpperLimit)           ' V2.0.9nn
                        ActiveCfmDeviationLowLimit = Val(AVC5_vavCfg2CfmDevAlarmLowerLimit) / 100   ' V2.0.9nn ' V3.0.8v
                        ActiveCfmDeviationHighLimit = Val(AVC5_vavCfg2CfmDevAlarmUpperLimit) / 100  ' V2.0.9nn ' V3.0.8v
                        ActiveFvLowLimit = Val(AVC5_vavCfg2FvAlarmLowerLimit)            ' V2.0.8k  ' V2.0.9nn
                        ActiveFvHighLimit = Val(AVC5_vavCfg2FvAlarmUpperLimit)           ' V2.0.8k  ' V2.0.9nn
                        ActiveFvDeviationLowLimit = Val(AVC5_vavCfg2FvDevAlarmLowerLimit) / 100    ' V2.0.8k     ' ' V2.0.9nn' V3.0.8v
                        ActiveFvDeviationHighLimit = Val(AVC5_vavCfg2FvDevAlarmUpperLimit) / 100   ' V2.0.8k    ' V2.0.9nn' V3.0.8v
                        ActiveFaceVelocitySetpoint = AVC5_vavCfg2Setpoint                          ' V2.0.9nn
                        lblDisplayFVSetpoint.Text = "Setpoint: " & ConvertFpmToUiVelUnits(AVC5_vavCfg2Setpoint)   ' V2.0.9nn  V5.0.1.18
                        ' No clamp at zero here either, so a setpoint of 0 gives a marker from -1
                        ' to 2.
                        unitAirFlowSetptVel = AVC5_vavCfg2Setpoint - 1  ' V2.0.7v'' V3.0.9b '' V5.0.2.5 End MaxWGColor&VelCtrlSetPtMarker (g)
                        unitQuarterAirFlowSetptVel = unitAirFlowSetptVel + 3   ' V2.0.7v  ' V2.0.8ee''V5.0.1.18
                        '' V5.3.0.29 Setoint Size V5.0.1.17
                        If unitQuarterAirFlowSetptVel <= unitAirFlowSetptVel Then    ' V2.0.9jj '' V5.0.2.5 End MaxWGColor&VelCtrlSetPtMarker (h)
                            unitQuarterAirFlowSetptVel = unitAirFlowSetptVel + 1 '' V5.3.0.29 Setoint Size V5.0.1.17
                        End If
                        unitAirFlowSetptVel = ConvertFpmToUiVelUnits(unitAirFlowSetptVel)   ' V2.0.7v'' V6.5.0.3 ignorable Velocity Alarm Fix in FhLoopCtrlr Ctrlr
                        unitQuarterAirFlowSetptVel = ConvertFpmToUiVelUnits(unitQuarterAirFlowSetptVel)   ' V2.0.7v  ' V4.9.0.19

                        ' Gage 0
                        gaugeRange = New NationalInstruments.UI.Range(unitAirFlowSetptVel, unitQuarterAirFlowSetptVel)
                        gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, SetpointMarkerColor)  ' v2.0.8cc(3) ' V6.1.0.4
                        GaugeAirVelocity.RangeFills(3) = New NationalInstruments.UI.ScaleRangeFill(gaugeRange, gaugeFillStyle)
                        GaugeAirVelocity.RangeFills(3).Width = 10.0F

                        unitAirFlowSetptVel = 0
                        unitFiveAirFlowSetptVel = AVC5_vavCfg2FvAlarmLowerLimit ' v2.0.9nn  '' V5.0.2.5 End MaxWGColor&VelCtrlSetPtMarker (j) V5.4.0.15
                        If unitFiveAirFlowSetptVel <= unitAirFlowSetptVel Then '' V5.0.2.5 End MaxWGColor&VelCtrlSetPtMarker (i) V5.4.0.15
                            unitFiveAirFlowSetptVel = unitAirFlowSetptVel + 1  ' v2.0.8ww V5.4.0.15
                        End If

                        unitAirFlowSetptVel = ConvertFpmToUiVelUnits(unitAirFlowSetptVel)      '' V2.0.8xx 'V4.6.0.2AB  V4.9.0.19
                        unitFiveAirFlowSetptVel = ConvertFpmToUiVelUnits(unitFiveAirFlowSetptVel)      '' V2.0.8xx V2.0.8e 'V4.6.0.2AB   V4.9.0.19
                        gaugeRange = New NationalInstruments.UI.Range(unitAirFlowSetptVel, unitFiveAirFlowSetptVel)
                        If AVC5_vavCfg2FvAlarmEnable > 0 Then
                            gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, CfmHiLoAlarmBandColor) ' V2.0.8e V2.0.8rr
                        Else
                            gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, Color.Gray)   ' V2.0.8e V2.0.8rr
                        End If

                        GaugeAirVelocity.RangeFills(1) = New NationalInstruments.UI.ScaleRangeFill(gaugeRange, gaugeFillStyle)
                        GaugeAirVelocity.RangeFills(1).Width = 3.0F   ' V6.1.0.4
                        ' V5.0.1.21 V5.0.1.25
                        unitFiveAirFlowSetptVel = AVC5_vavCfg2FvAlarmUpperLimit  ' V8.9.0.9
                        unitQuarterAirFlowSetptVel = ConvertUiVelUnitsToFpm(GaugeAirVelocity.Range.Maximum)

                        ' V8.9.0.9
                        If unitQuarterAirFlowSetptVel <= unitFiveAirFlowSetptVel Then
                            unitQuarterAirFlowSetptVel = unitFiveAirFlowSetptVel + 1
                        End If

                        unitFiveAirFlowSetptVel = ConvertFpmToUiVelUnits(unitFiveAirFlowSetptVel) ' V4.9.0.19
                        unitQuarterAirFlowSetptVel = ConvertFpmToUiVelUnits(unitQuarterAirFlowSetptVel)    '' V5.0.2.5 End MaxWGColor&VelCtrlSetPtMarker Edits(l) V5.0.1.25  ' V4.9.0.19

                        gaugeRange = New NationalInstruments.UI.Range(unitFiveAirFlowSetptVel, unitQuarterAirFlowSetptVel)
                        If AVC5_vavCfg2FvAlarmEnable > 0 Then
                            gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, CfmHiLoAlarmBandColor)   ' v2.0.8ww  Add Maximum light gray V2.0.8e V2.0.8rr
                        Else
                            gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, Color.Gray)   ' v2.0.8ww  Add Maximum light gray V2.0.8e V2.0.8rr
                        End If

                        GaugeAirVelocity.RangeFills(2) = New NationalInstruments.UI.ScaleRangeFill(gaugeRange, gaugeFillStyle)
                        GaugeAirVelocity.RangeFills(2).Width = 3.0F
                        'Gauge View Velocity Setting Positive/Negative Deviation Limits

                        unitQuarterAirFlowSetptVel = AVC5_vavCfg2Setpoint + AVC5_vavCfg2Setpoint * ActiveFvDeviationHighLimit  ' v2.0.9aa  ' V8.9.0.9
                        unitFiveAirFlowSetptVel = AVC5_vavCfg2Setpoint + AVC5_vavCfg2Setpoint * ActiveFvDeviationLowLimit   ' v2.0.9aa
                        '' V5.0.2.0.FixMThrs
                        If unitQuarterAirFlowSetptVel <= unitFiveAirFlowSetptVel Then
                            unitQuarterAirFlowSetptVel = unitFiveAirFlowSetptVel + 1
                        End If
                        unitFiveAirFlowSetptVel = ConvertFpmToUiVelUnits(unitFiveAirFlowSetptVel) ' V4.9.0.19
                        unitQuarterAirFlowSetptVel = ConvertFpmToUiVelUnits(unitQuarterAirFlowSetptVel) ' V4.9.0.19

                        ' gage 2  
                        ' V5.0.2.0  Sp OverRange in Velocity Source B (38)
                        gaugeRange = New NationalInstruments.UI.Range(unitFiveAirFlowSetptVel, unitQuarterAirFlowSetptVel)
                        If AVC5_vavCfg2FvDevAlarmEnable > 0 Then
                            gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, SetpointDeviationAlarmColor)     ''v2.1.0.0 Velocity FV Setpoint
                        Else
                            gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, Color.Gray)
                        End If
                        GaugeAirVelocity.RangeFills(0) = New NationalInstruments.UI.ScaleRangeFill(gaugeRange, gaugeFillStyle)
                        GaugeAirVelocity.RangeFills(0).Width = 8.0F

                    Case 3 '' V5.1.0.13E
                        ActiveCfmLowLimit = Val(AVC5_vavCfg3CfmAlarmLowerLimit)            ' V2.0.9nn
                        ActiveCfmHighLimit = Val(AVC5_vavCfg3CfmAlarmUpperLimit)           ' V2.0.9nn
                        ActiveCfmDeviationLowLimit = Val(AVC5_vavCfg3CfmDevAlarmLowerLimit) / 100   ' V2.0.9nn ' V3.0.8v
                        ActiveCfmDeviationHighLimit = Val(AVC5_vavCfg3CfmDevAlarmUpperLimit) / 100  ' V2.0.9nn ' V3.0.8v
                        ActiveFvLowLimit = Val(AVC5_vavCfg3FvAlarmLowerLimit)            ' V2.0.8k  ' V2.0.9nn
                        ActiveFvHighLimit = Val(AVC5_vavCfg3FvAlarmUpperLimit)           ' V2.0.8k  ' V2.0.9nn
                        ActiveFvDeviationLowLimit = Val(AVC5_vavCfg3FvDevAlarmLowerLimit) / 100    ' V2.0.8k     ' ' V2.0.9nn' V3.0.8v
                        ActiveFvDeviationHighLimit = Val(AVC5_vavCfg3FvDevAlarmUpperLimit) / 100   ' V2.0.8k    ' V2.0.9nn' V3.0.8v
                        ActiveFaceVelocitySetpoint = AVC5_vavCfg3Setpoint                          ' V2.0.9nn
                        lblDisplayFVSetpoint.Text = "Setpoint: " & ConvertFpmToUiVelUnits(AVC5_vavCfg3Setpoint)   ' V2.0.9nn  V5.0.1.18
                        ' As in configuration 0, a setpoint of 0 gives a marker from 0 to 3.
                        unitAirFlowSetptVel = AVC5_vavCfg3Setpoint - 1  ' V2.0.7v '' V3.0.9b    '' V5.0.2.5 End MaxWGColor&VelCtrlSetPtMarker (f)
                        If unitAirFlowSetptVel < 0 Then unitAirFlowSetptVel = 0          ' V2.0.7v    '' V5.0.2.5 End MaxWGColor&VelCtrlSetPtMarker (i)
                        unitQuarterAirFlowSetptVel = unitAirFlowSetptVel + 3   ' V2.0.7v  ' V2.0.8ee ''V5.0.1.18
                        ' V5.3.0.29 Setoint Size V5.0.1.17
                        If unitQuarterAirFlowSetptVel <= unitAirFlowSetptVel Then    ' V2.0.9jj '' V5.0.2.5 End MaxWGColor&VelCtrlSetPtMarker (h)
                            unitQuarterAirFlowSetptVel = unitAirFlowSetptVel + 1 '' V5.3.0.29 Setoint Size V5.0.1.17
                        End If
                        unitAirFlowSetptVel = ConvertFpmToUiVelUnits(unitAirFlowSetptVel)   ' V2.0.7v ' V4.9.0.19
                        unitQuarterAirFlowSetptVel = ConvertFpmToUiVelUnits(unitQuarterAirFlowSetptVel)   ' V2.0.7v ' V4.9.0.19

                        ' Gage 0
                        gaugeRange = New NationalInstruments.UI.Range(unitAirFlowSetptVel, unitQuarterAirFlowSetptVel)
                        gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, SetpointMarkerColor)        ' v2.0.8cc(3) ' V6.1.0.4  V6.1.0.5
                        GaugeAirVelocity.RangeFills(3) = New NationalInstruments.UI.ScaleRangeFill(gaugeRange, gaugeFillStyle)
                        GaugeAirVelocity.RangeFills(3).Width = 10.0F

                        unitAirFlowSetptVel = 0
                        unitFiveAirFlowSetptVel = AVC5_vavCfg3FvAlarmLowerLimit ' v2.0.9nn  '' V5.0.2.5 End MaxWGColor&VelCtrlSetPtMarker (j) V5.4.0.15
                        If unitFiveAirFlowSetptVel <= unitAirFlowSetptVel Then     '' V5.0.2.5 End MaxWGColor&VelCtrlSetPtMarker (i) V5.4.0.15
                            unitFiveAirFlowSetptVel = unitAirFlowSetptVel + 1  ' v2.0.8ww V5.4.0.15
                        End If

                        unitAirFlowSetptVel = ConvertFpmToUiVelUnits(unitAirFlowSetptVel)      '' V2.0.8xx  'V4.6.0.2AB  V4.9.0.19
                        unitFiveAirFlowSetptVel = ConvertFpmToUiVelUnits(unitFiveAirFlowSetptVel)      '' V2.0.8xx V2.0.8e 'V4.6.0.2AB   V4.9.0.19
                        gaugeRange = New NationalInstruments.UI.Range(unitAirFlowSetptVel, unitFiveAirFlowSetptVel)
                        If AVC5_vavCfg3FvAlarmEnable > 0 Then
                            gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, CfmHiLoAlarmBandColor) ' V2.0.8e V2.0.8rr
                        Else
                            gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, Color.Gray)   ' V2.0.8e V2.0.8rr
                        End If

                        GaugeAirVelocity.RangeFills(1) = New NationalInstruments.UI.ScaleRangeFill(gaugeRange, gaugeFillStyle)
                        GaugeAirVelocity.RangeFills(1).Width = 3.0F
                        '' V5.0.1.21 V5.0.1.25
                        unitFiveAirFlowSetptVel = AVC5_vavCfg3FvAlarmUpperLimit  ' V8.9.0.9
                        unitQuarterAirFlowSetptVel = ConvertUiVelUnitsToFpm(GaugeAirVelocity.Range.Maximum)

                        ' V8.9.0.9
                        If unitQuarterAirFlowSetptVel <= unitFiveAirFlowSetptVel Then
                            unitQuarterAirFlowSetptVel = unitFiveAirFlowSetptVel + 1
                        End If

                        unitFiveAirFlowSetptVel = ConvertFpmToUiVelUnits(unitFiveAirFlowSetptVel) ' V4.9.0.19
                        unitQuarterAirFlowSetptVel = ConvertFpmToUiVelUnits(unitQuarterAirFlowSetptVel)   '' V5.0.2.5 End MaxWGColor&VelCtrlSetPtMarker Edits(l) V5.0.1.25 ' V4.9.0.19

                        gaugeRange = New NationalInstruments.UI.Range(unitFiveAirFlowSetptVel, unitQuarterAirFlowSetptVel)
                        If AVC5_vavCfg3FvAlarmEnable > 0 Then
                            gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, CfmHiLoAlarmBandColor) ' v2.0.8ww Add Maximum light gray V2.0.8e V2.0.8rr
                        Else
                            gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, Color.Gray)   ' v2.0.8ww Add Maximum light gray V2.0.8e V2.0.8rr
                        End If

                        GaugeAirVelocity.RangeFills(2) = New NationalInstruments.UI.ScaleRangeFill(gaugeRange, gaugeFillStyle)
                        GaugeAirVelocity.RangeFills(2).Width = 3.0F
                        'Gauge View Velocity Setting Positive/Negative Deviation Limits

                        ' V6.1.0.4
                        unitQuarterAirFlowSetptVel = AVC5_vavCfg3Setpoint * (AVC5_vavCfg3FvDevAlarmUpperLimit / 100 + 1)   ' V6.1.0.4'' V5.3.0.38 End
                        unitFiveAirFlowSetptVel = AVC5_vavCfg3Setpoint + AVC5_vavCfg3Setpoint * ActiveFvDeviationLowLimit   ' V6.1.0.4
                        '' V5.0.2.0.FixMThrs
                        If unitQuarterAirFlowSetptVel <= unitFiveAirFlowSetptVel Then
                            unitQuarterAirFlowSetptVel = unitFiveAirFlowSetptVel + 1
                        End If

                        unitFiveAirFlowSetptVel = ConvertFpmToUiVelUnits(unitFiveAirFlowSetptVel)        ' V4.9.0.19
                        unitQuarterAirFlowSetptVel = ConvertFpmToUiVelUnits(unitQuarterAirFlowSetptVel) ' V4.9.0.19

                        ' gage 2
                        gaugeRange = New NationalInstruments.UI.Range(unitFiveAirFlowSetptVel, unitQuarterAirFlowSetptVel)
                        If AVC5_vavCfg3FvDevAlarmEnable > 0 Then
                            gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, SetpointDeviationAlarmColor)     ''v2.1.0.0 Velocity FV Setpoint
                        Else
                            gaugeFillStyle = NationalInstruments.UI.ScaleRangeFillStyle.CreateStyleFromFillStyle(NationalInstruments.UI.FillStyle.Solid, Color.Gray)
                        End If
                        GaugeAirVelocity.RangeFills(0) = New NationalInstruments.UI.ScaleRangeFill(gaugeRange, gaugeFillStyle)
                        GaugeAirVelocity.RangeFills(0).Width = 8.0F


                End Select

                ' Check for FHM mode.
                If (AVC5_avSet1_Mode > 2 And AVC5_sashDefSashMode > 0) Then         ' 4.2.0.2  ' V2.0.9z
                    ' This is the last assignment to PanelAirVelocity in a tick, so inside this
                    ' block it overrides the device-type and mode settings above. Showing the
                    ' panel needs a mode above 2 and a non-zero default sash mode.
                    PanelAirVelocity.Visible = True   ' V4.2.0.2

                Else
                    PanelAirVelocity.Visible = False   ' V4.2.0.2
                End If
            End If

        Catch ex As Exception           ' Handle communication end errors  ' V2.0.7h V8.8.5.13.ACOK
            ' V3.0.6 Show an unspecified communication error message
            If InStr(ex.Message, "A device attached to the system") Then
                ' The match is on the message text, so a Windows message in another language does
                ' not take this path. On this path the port object is disposed, frmCommunications
                ' is closed, and the user is told to restart.
                frmCommunications.SerialPort1.Dispose()
                frmCommunications.SerialPort1.Close()

                MsgBox(ex.Message) ' V3.0.6
                MsgBox("Insight Must Be Restarted", vbCritical)   ' V3.0.6   V8.9.3.0.UniAdult
                ' V3.0.6 End
                ' V8.8.5.13.ACOK
                frmCommunications.Close()
            End If
            ' V3.0.6
            If DebugModeFlag Then     ' V4.6.0.2AA
                ' MsgBox keeps processing window messages, so a Windows Forms timer would go on
                ' ticking and open further boxes. The timer is stopped while both debug boxes are
                ' up and restarted after them.
                tmrUpdateData.Enabled = False           '  V4.0.6
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
                tmrUpdateData.Enabled = True            '  V4.0.6
            End If
        End Try

        ' The Exit Sub paths for incomplete data and for a minimized window return before this
        ' line. FirstLoad therefore stays True until a tick either runs to the end or ends in the
        ' Catch. While it is True, the incomplete-data check is bypassed.
        FirstLoad = False               ' V3.0.6

    End Sub

    ''' <summary>
    ''' Keeps the last 12 polled cfm readings and averages them without the highest and the lowest,
    ''' as CalcAverageVelocity does for the face velocity.
    ''' </summary>
    Private Sub CalcCfmAvg()
        Dim ScanCount As Integer
        CfmAvgPtHigh = 0
        CfmAvgPtLow = 100000
        CfmAvgPtTotal = 0

        For ScanCount = 12 To 2 Step -1
            CfmAvgPt(ScanCount) = CfmAvgPt(ScanCount - 1)
        Next
        CfmAvgPt(1) = Val(AVC5_pidFflowCfm)

        For ScanCount = 1 To 12
            If CfmAvgPt(ScanCount) > CfmAvgPtHigh Then CfmAvgPtHigh = CfmAvgPt(ScanCount)
            If CfmAvgPt(ScanCount) < CfmAvgPtLow Then CfmAvgPtLow = CfmAvgPt(ScanCount)
            CfmAvgPtTotal = CfmAvgPtTotal + CfmAvgPt(ScanCount)
        Next ScanCount

        CfmAvg = CInt((CfmAvgPtTotal - (CfmAvgPtHigh + CfmAvgPtLow)) / 10)
    End Sub

    ''' <summary>
    ''' The velocity gauge spans 0 to twice the active face velocity setpoint, so the setpoint sits
    ''' mid-scale; 0 to 200 fpm until a setpoint is known.
    ''' </summary>
    Private Sub GaugeAirVelocityCode()
        GFEmin = 0
        If ActiveFaceVelocitySetpoint > 0 Then
            GFEmax = ConvertFpmToUiVelUnits(2 * ActiveFaceVelocitySetpoint)
        Else
            GFEmax = ConvertFpmToUiVelUnits(200)
        End If
        If GFEmax <= GFEmin Then GFEmax = GFEmin + 1
        GaugeAirVelocity.Range = New NationalInstruments.UI.Range(GFEmin, GFEmax)
    End Sub

    Private Sub AnalogOutput1GaugeCode()
        If Val(AVC5_aoScale1FullScaleOutput) < 1 Then
            AVC5_aoScale1FullScaleOutput = "1"
        End If
        ShowAnalogOutput(AVC5_AoCfg1Mode, AVC5_AoCfg1UserSetting, AVC5_aoScale1FullScaleOutput, AVC5_AoCfg1Units, GAO1min, GAO1max,
                         GaugeAnalogOut1, txtAnalogOut1Source, Label22, lblAnalogOut1Value, lblAO1ActiveOutput)
    End Sub

    Private Sub AnalogOutput2GaugeCode()
        If Val(AVC5_aoScale2FullScaleOutput) < 1 Then
            AVC5_aoScale2FullScaleOutput = "1"
        End If
        ShowAnalogOutput(AVC5_AoCfg2Mode, AVC5_AoCfg2UserSetting, AVC5_aoScale2FullScaleOutput, AVC5_AoCfg2Units, GAO2min, GAO2max,
                         GaugeAnalogOut2, txtAnalogOut2Source, Label23, lblAnalogOut2Value, lblAO2ActiveOutput)
    End Sub

    ''' <summary>
    ''' Shows one analog output on its panel: the source its mode selects (0 manual setting,
    ''' 1 measured volume, 2 face velocity, 3 sash % open, 4 valve % open, 5 AccuNet total), the
    ''' gauge from 0 to the output full scale in the source's units, the value, and the signal
    ''' the output drives for it.
    ''' </summary>
    Private Sub ShowAnalogOutput(ByVal Mode As String, ByVal UserSetting As String, ByVal FullScale As String, ByVal SignalType As String,
                                 ByRef GaugeMin As Double, ByRef GaugeMax As Double, ByVal Gauge As NationalInstruments.UI.WindowsForms.Gauge,
                                 ByVal SourceLabel As Label, ByVal UnitsLabel As Label, ByVal ValueLabel As Label, ByVal ActiveOutputLabel As Label)
        Dim outputValue As Double
        Select Case Val(Mode)
            Case 1
                SourceLabel.Text = "MEASURED AIRFLOW"
                UnitsLabel.Text = UiUnitsText
                outputValue = ConvertCfmToUiUnits(Val(AVC5_flowValue))
                GaugeMax = ConvertCfmToUiUnits(Val(FullScale))
            Case 2
                SourceLabel.Text = "FACE VELOCITY"
                UnitsLabel.Text = UiVelUnitsText
                outputValue = ConvertFpmToUiVelUnits(Val(AVC5_pidFlowFv2))
                GaugeMax = ConvertFpmToUiVelUnits(Val(FullScale))
            Case 3
                SourceLabel.Text = "SASH % OPEN"
                UnitsLabel.Text = "%"
                outputValue = Val(AVC5_pidFlowSahaOpenPercent)
                GaugeMax = Val(FullScale)
            Case 4
                SourceLabel.Text = "VALVE % OPEN"
                UnitsLabel.Text = "%"
                outputValue = Val(AVC5AiPoll4_Scaled)
                GaugeMax = Val(FullScale)
            Case 5
                SourceLabel.Text = "ACCUNET"
                UnitsLabel.Text = UiUnitsText
                outputValue = ConvertCfmToUiUnits(AccuNetTotalFlowCfm)
                GaugeMax = ConvertCfmToUiUnits(Val(FullScale))
            Case Else
                SourceLabel.Text = "MANUAL"
                UnitsLabel.Text = UiUnitsText
                outputValue = ConvertCfmToUiUnits(Val(UserSetting))
                GaugeMax = ConvertCfmToUiUnits(Val(FullScale))
        End Select
        GaugeMin = 0
        If GaugeMax <= GaugeMin Then GaugeMax = GaugeMin + 1
        Gauge.Range = New NationalInstruments.UI.Range(GaugeMin, GaugeMax)
        If outputValue > GaugeMax Then
            Gauge.Value = GaugeMax
        Else
            Gauge.Value = outputValue
        End If
        ValueLabel.Text = Format(outputValue, "0")
        ActiveOutputLabel.Text = CalcActiveOutput(outputValue, GaugeMax, SignalType)
    End Sub

End Class
