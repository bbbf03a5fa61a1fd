' Refreshes the main form's status indicators, airflow gauges and analog-output panel each time
' the display timer ticks. The handler first shows, hides or moves device-specific indicators
' based on DeviceType, then raises the process priority, stops early while the form is resizing,
' and updates the flash and communication counters. TotalFlowCfm and AccuNetTotalFlowCfm are set
' elsewhere; this handler only converts them with ConvertCfmToUiUnits, parses the result with Val
' and clamps it to each gauge's range. AoCfg1Mode picks the airflow that drives the analog-output
' panel, and AoCfg1Units picks how its signal level is written. Exceptions are caught and reported
' only when a debug flag is set.
Option Explicit On
Imports System.Threading
Imports System.IO.Ports
Imports System.ComponentModel
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Deployment.Application
Imports System.Management
Imports DirectShowLib

Imports Microsoft.VisualBasic.Devices
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every control property below is rewritten on every tick, so a change made to these controls
    ''' elsewhere lasts only until the next tick.
    ''' </summary>
    Private Sub tmrUpdateDisplayData_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrUpdateDisplayData.Tick
        'UPDATE:
        '       power supply
        '       gauges
        '       general display variables

        'DESCRIPTION:

        'This subroutine is called continuously by the display update timer.


        If DeviceType = "GARVIDEX4000" Then
            ' This model hides the USB power, AccuNet board and display-connected indicators along
            ' with two menu items.
            pnlledUSBPowerSelected.Visible = False
            lblUsbPowerSelected.Visible = False
            ledAccuNetBoardInstalledBlack.Visible = False
            ledAccuNetBoardInstalledGreen.Visible = False
            ledAccuNetBoardInstalledRed.Visible = False
            lblAccuNetBoardInstalled.Visible = False
            ledDisplayConnectedBlack.Visible = False
            ledDisplayConnectedGreen.Visible = False
            ledDisplayConnectedRed.Visible = False
            lblDisplayConnected.Visible = False
            SystemInfoToolStripMenuItem1.Visible = False
            ACCUNETToolStripMenuItem.Visible = False

            ' For this model the BACnet and Bluetooth indicators move up to y 37 and y 56. The
            ' Else branch does not set these locations or show ACCUNETToolStripMenuItem again, so
            ' both keep their GARVIDEX4000 state if DeviceType later changes.
            ledBACnetBoardAttachedBlack.Location = New System.Drawing.Point(5, 37)
            ledBACnetBoardAttachedGreen.Location = New System.Drawing.Point(5, 37)
            ledBACnetBoardAttachedRed.Location = New System.Drawing.Point(5, 37)
            Label2.Location = New System.Drawing.Point(24, 37)

            ledBluetoothConnectedBlack.Location = New System.Drawing.Point(5, 56)
            ledBluetoothConnectedGreen.Location = New System.Drawing.Point(5, 56)
            ledBluetoothConnectedRed.Location = New System.Drawing.Point(5, 56)
            lblBluetoothConnected.Location = New System.Drawing.Point(24, 56)


        Else
            ' Runs on every tick for any other DeviceType, so these controls are made visible
            ' again even if other code hid them between ticks.
            pnlledUSBPowerSelected.Visible = True
            lblUsbPowerSelected.Visible = True
            ledAccuNetBoardInstalledBlack.Visible = True
            ledAccuNetBoardInstalledGreen.Visible = True
            ledAccuNetBoardInstalledRed.Visible = True
            lblAccuNetBoardInstalled.Visible = True
            ledDisplayConnectedBlack.Visible = True
            ledDisplayConnectedGreen.Visible = True
            ledDisplayConnectedRed.Visible = True
            lblDisplayConnected.Visible = True
            SystemInfoToolStripMenuItem1.Visible = True
        End If


        ' This sits before the Try and before the resize check, so priority is raised to High on
        ' every tick, including ticks that exit early. An exception from this line or from the
        ' DeviceType block above is not caught by either handler below.
        Dim thisProcess As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess
        thisProcess.PriorityClass = System.Diagnostics.ProcessPriorityClass.High

        Try
            'Return if form is resizing
            If FormIsResizing Then
                ' While resizing, the whole refresh is skipped and gauges and labels keep their
                ' last values until a tick where FormIsResizing is false.
                Exit Sub
            End If


            ' Any nonzero flashDirty value, negative included, shows the flash-update label.
            If Mod1_PublicVars.flashDirty <> 0 Then
                lblUpdateFlash.Visible = True
            Else
                lblUpdateFlash.Visible = False
            End If

            ' The valid and invalid frame counters are copied only while the status strip counter
            ' is visible, so hidden counters cost nothing per tick.
            If tssCommTxCounter.Visible Then
                tssCommTxCounter.Text = UsbValidFrames
                tssCommErrorCounter.Text = UsbInvalidFrames
            End If

            'UPDATE FLOW, AIR SPEED
            '----------------------------------------------------------------------------------------------------------------------------
            'Note that totalVolFlowCfm has already been calculated by the bluetooth parsing routines
            '(it has not been calculated by this subroutine).


            lblValve1DriverHz.Text = ""
            ' All four frequency labels are cleared at the start of every tick, before
            ' ActiveSensorTest runs; no later line in this handler writes them.
            lblValve1FollowerHz.Text = ""
            lblValve2DriverHz.Text = ""
            lblValve2FollowerHz.Text = ""

            ' ActiveSensorTest and WaitTicker run on the timer's thread inside the tick, so any
            ' time they take delays every gauge update below.
            ActiveSensorTest()

            Call WaitTicker(10)

            'ALL FLOW (AIRFLOW, AIRSPEED, BACNET AIRFLOW, BACNET AIRSPEED) "TEXTBOX" VARIABLES ARE UPDATED BY THE CODE IN 'COMMPORT.VB'
            'BACNET AIRFLOW AND BACNET AIRSPEED CONVERT FROM CFM TO UI UNITS BEFORE DISPLAY...SO NO CONVERSION IS NEEDED
            'AIRFLOW AND AIRSPEED CONVERT FROM CFM TO UI UNITS BEFORE DISPLAY...SO NO CONVERSION IS NEEDED
            'AIRSPEED CONVERTS TO FPM IF SET IN UI BEFORE GOING TO MAIN SCREEN.

            '*NOTE CfmToFpmRatio (from field sensor) may change if a differencrt area jet is installed (see cfm-to-fpm ratio calculation code)
            '      and field flow probe serial number changes.

            ' UPDATE GAUGES

            'UPDATE GAUGE 1

            'the needle of the main gauge tends to jump around a lot because airflow updates come in ~1/second.  These quick jumps tend to throw the user off
            'position the needle only turn in the UI unit that has been selected by the user
            If Val(ConvertCfmToUiUnits(TotalFlowCfm)) > Meter1.Range.Maximum Then

                ' Only the upper bound is checked for the main gauge. For example, with a maximum
                ' of 2000 and a flow that converts to 2500, both the needle and the label show
                ' 2000. Val reads only the leading number of the converted string and gives 0 if
                ' there is none.
                Meter1.Value = Meter1.Range.Maximum
                lblGauge1VolDisplay.Text = Meter1.Range.Maximum

            Else

                ' Otherwise the needle and the label both show the converted value. The label
                ' receives a Double, so any formatting in the converted string is lost.
                Meter1.Value = Val(ConvertCfmToUiUnits(TotalFlowCfm))
                lblGauge1VolDisplay.Text = Val(ConvertCfmToUiUnits(TotalFlowCfm))

            End If

            ' These two labels are not clamped, so they can show values above the gauge maximum.
            lblValveAirflow.Text = Val(ConvertCfmToUiUnits(TotalFlowCfm))
            lblAccuNetAirflow.Text = Val(ConvertCfmToUiUnits(AccuNetTotalFlowCfm))

            'UPDATE ANALOG OUT A  GAUGES

            'note lblanaolgoutput value will be set to valve or accunet airflow depending on selection

            If Val(maxCfmLocal) > 1 Then
                ' The valve output gauge range is rebuilt on every tick before the mode Select
                ' below clamps against it. When maxCfmLocal parses above 1, the range runs from 0
                ' to the full-scale output in UI units; otherwise it runs from 0 to 9999 CFM
                ' converted. The AccuNet gauge range is not set in this handler.
                gaugeOutputValveAirflow.Range = New NationalInstruments.UI.Range(0, Val(ConvertCfmToUiUnits(Val(aoScale1FullScaleOutput))))
            Else
                gaugeOutputValveAirflow.Range = New NationalInstruments.UI.Range(0, ConvertCfmToUiUnits(9999))
            End If

            ' The modes are matched here as the strings "0", "1" and "2".
            Select Case AoCfg1Mode
                ' Manual mode shows the converted user setting without a units suffix, colours the
                ' source label and dial orange-red and hides both source arrows.
                Case "0" 'manual output
                    'display the manual setting in the output box
                    lblAnalogOutputValue.Text = (Val(ConvertCfmToUiUnits(AoCfg1UserSetting)))
                    Label7.Text = "Manual Value:"
                    lblAnalogOutputSignalSource.Text = "Manual Output"

                    lblAnalogOutputSignalSource.ForeColor = ColorTranslator.FromHtml("#FF4500")
                    gaugeOutputValveAirflow.DialColor = ColorTranslator.FromHtml("#FF4500")

                    pnlAccuNetAirflowArrow.Visible = False
                    pnlValveAirflowArrow.Visible = False

                    ' The panel sits at x 617 for manual and valve modes and at x 823 for AccuNet
                    ' mode.
                    pnlAnalogOutputConfiguration.Location = New System.Drawing.Point(617, 305)


                Case "1" 'set analog out to alpha valve airflow
                    ' In modes 1 and 2 the units text is appended to the value. Val still reads
                    ' the leading number later when the signal level is computed.
                    lblAnalogOutputValue.Text = (Val(ConvertCfmToUiUnits(TotalFlowCfm))) & " " & UiUnitsText
                    'mode label is set to valve airflow
                    Label7.Text = "Valve Airflow:"

                    ' Clamps to both ends of the range. For example, with a range of 0 to 2000, a
                    ' flow of 2500 sets the needle to 2000 and a flow of -5 sets it to 0.
                    If Val(ConvertCfmToUiUnits(TotalFlowCfm)) > gaugeOutputValveAirflow.Range.Maximum Then
                        gaugeOutputValveAirflow.Value = gaugeOutputValveAirflow.Range.Maximum
                    ElseIf Val(ConvertCfmToUiUnits(TotalFlowCfm)) < gaugeOutputValveAirflow.Range.Minimum Then
                        gaugeOutputValveAirflow.Value = gaugeOutputValveAirflow.Range.Minimum
                    Else
                        gaugeOutputValveAirflow.Value = Val(ConvertCfmToUiUnits(TotalFlowCfm))
                    End If
                    lblAnalogOutputSignalSource.Text = "Valve Airflow"

                    lblAnalogOutputSignalSource.ForeColor = Color.Black
                    pnlValveAirflowArrow.Visible = True
                    pnlAccuNetAirflowArrow.Visible = False
                    ' Setting the dial back to white undoes the orange-red colour that manual mode
                    ' applied.
                    gaugeOutputValveAirflow.DialColor = Color.White

                    pnlAnalogOutputConfiguration.Location = New System.Drawing.Point(617, 305)


                Case "2" 'set analog out to AccuNet airflow
                    lblAnalogOutputValue.Text = (Val(ConvertCfmToUiUnits(AccuNetTotalFlowCfm))) & " " & UiUnitsText
                    Label7.Text = "AccuNet Airflow:"

                    If Val(ConvertCfmToUiUnits(AccuNetTotalFlowCfm)) > gaugeOutputAccuNetAirflow.Range.Maximum Then
                        gaugeOutputAccuNetAirflow.Value = gaugeOutputAccuNetAirflow.Range.Maximum
                    ElseIf Val(ConvertCfmToUiUnits(AccuNetTotalFlowCfm)) < gaugeOutputAccuNetAirflow.Range.Minimum Then
                        gaugeOutputAccuNetAirflow.Value = gaugeOutputAccuNetAirflow.Range.Minimum
                    Else
                        gaugeOutputAccuNetAirflow.Value = Val(ConvertCfmToUiUnits(AccuNetTotalFlowCfm))
                    End If
                    lblAnalogOutputSignalSource.Text = "AccuNet Airflow"

                    lblAnalogOutputSignalSource.ForeColor = Color.Black
                    pnlAccuNetAirflowArrow.Visible = True
                    pnlValveAirflowArrow.Visible = False
                    ' AccuNet mode also resets the valve gauge's dial to white, because that is
                    ' the only gauge whose colour manual mode changes.
                    gaugeOutputValveAirflow.DialColor = Color.White

                    pnlAnalogOutputConfiguration.Location = New System.Drawing.Point(823, 305)

                Case Else
                    If DebugModeFlag Then

                        ' The message box appears only in debug mode. Otherwise an unknown mode
                        ' leaves the panel labels as the previous tick left them.
                        MessageResponse = MsgBox("INVALID AoCfg1Mode = " & AoCfg1Mode, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "OOPS! Something went wrong")

                    End If

            End Select


            #Region "Update analog out a gauges"

            'update gauge1
            If Val(ConvertCfmToUiUnits(TotalFlowCfm)) > gaugeOutputValveAirflow.Range.Maximum Then
                ' This region runs for every mode after the Select, so each needle follows its own
                ' airflow on every tick whichever source is selected.
                gaugeOutputValveAirflow.Value = gaugeOutputValveAirflow.Range.Maximum

            ElseIf Val(ConvertCfmToUiUnits(TotalFlowCfm)) < gaugeOutputValveAirflow.Range.Minimum Then
                gaugeOutputValveAirflow.Value = gaugeOutputValveAirflow.Range.Minimum
            Else
                gaugeOutputValveAirflow.Value = Val(ConvertCfmToUiUnits(TotalFlowCfm))
            End If


            'update gauge 2

            If Val(ConvertCfmToUiUnits(AccuNetTotalFlowCfm)) > gaugeOutputAccuNetAirflow.Range.Maximum Then
                ' The AccuNet needle is clamped against whatever range that gauge already holds.
                gaugeOutputAccuNetAirflow.Value = gaugeOutputAccuNetAirflow.Range.Maximum
            ElseIf Val(ConvertCfmToUiUnits(AccuNetTotalFlowCfm)) < gaugeOutputAccuNetAirflow.Range.Minimum Then
                gaugeOutputAccuNetAirflow.Value = gaugeOutputAccuNetAirflow.Range.Minimum
            Else
                gaugeOutputAccuNetAirflow.Value = Val(ConvertCfmToUiUnits(AccuNetTotalFlowCfm))
            End If
            #End Region


            ' Each configuration code maps to the electrical range shown to the user; an unknown
            ' code leaves the previous label text in place.
            Select Case AoCfg1Units

                Case "I0to20"
                    lblAnalogOutputSignalType.Text = "0-20mA"
                Case "I4to20"
                    lblAnalogOutputSignalType.Text = "4-20mA"
                Case "V0to5"
                    lblAnalogOutputSignalType.Text = "0-5VDC"
                Case "V1to5"
                    lblAnalogOutputSignalType.Text = "1-5VDC"
                Case "V0to10"
                    lblAnalogOutputSignalType.Text = "0-10VDC"
                Case "V2to10"
                    lblAnalogOutputSignalType.Text = "2-10VDC"
                Case Else
                    If DebugModeFlag Then
                        MessageResponse = MsgBox("INVALID AoCfg1Units = " & AoCfg1Units, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "OOPS! Something went wrong")
                    End If
            End Select

            ' The full-scale value is shown in UI units and reads 0 if aoScale1FullScaleOutput has
            ' no leading number.
            lblDeviceFullScale.Text = Val(ConvertCfmToUiUnits(Val(aoScale1FullScaleOutput)))


            ' This inner Try means a failure in the signal calculation is reported here, and the
            ' outer handler does not also run for it.
            Try
                Dim absoluteValue As Double
                ' The displayed output value is parsed back from its label and capped at the
                ' full-scale setting, so the computed signal never passes the top of its range.
                If Val(lblAnalogOutputValue.Text) > Val(aoScale1FullScaleOutput) Then
                    absoluteValue = Val(aoScale1FullScaleOutput)
                Else
                    absoluteValue = Val(lblAnalogOutputValue.Text)
                End If

                ' Here the modes are matched against numbers, so the mode string is converted to a
                ' number. A non-numeric mode throws an InvalidCastException, which the Catch below
                ' handles.
                Select Case AoCfg1Mode

                    Case 0

                        Select Case AoCfg1Units
                            Case "I0to20"
                                ' Signal = offset + (value / full scale) x span. For example, with
                                ' a full scale of 2000 and a value of 500, the ratio is 0.25,
                                ' which gives 5.00 mA for 0-20, 8.00 mA for 4-20, 1.25 VDC for
                                ' 0-5, 2.00 VDC for 1-5, 2.50 VDC for 0-10 and 4.00 VDC for 2-10.
                                ' The division is done in Double, so a zero full scale gives
                                ' Infinity or NaN rather than an exception.
                                lblAnalogOutputSignal.Text = Format(Val(absoluteValue) / Val(aoScale1FullScaleOutput) * 20, "#0.00") & " mA"
                            Case "I4to20"
                                lblAnalogOutputSignal.Text = Format(4 + (Val(absoluteValue) / Val(aoScale1FullScaleOutput) * 16), "#0.00") & " mA"
                            Case "V0to5"
                                lblAnalogOutputSignal.Text = Format(Val(absoluteValue) / Val(aoScale1FullScaleOutput) * 5, "#0.00") & " VDC"
                            Case "V1to5"
                                lblAnalogOutputSignal.Text = Format(1 + (Val(absoluteValue) / Val(aoScale1FullScaleOutput) * 4), "#0.00") & " VDC"
                            Case "V0to10"
                                lblAnalogOutputSignal.Text = Format(Val(absoluteValue) / Val(aoScale1FullScaleOutput) * 10, "#0.00") & " VDC"
                            Case "V2to10"
                                lblAnalogOutputSignal.Text = Format(2 + (Val(absoluteValue) / Val(aoScale1FullScaleOutput) * 8), "#0.00") & " VDC"
                            Case Else

                                If DebugModeFlag Then
                                    MessageResponse = MsgBox("INVALID AoCfg1Units = " & AoCfg1Units, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "OOPS! Something went wrong")
                                End If

                        End Select


                    ' Uses the same formulas as mode 0, so any change to a formula must be
                    ' repeated in all three mode branches.
                    Case 1


                        Select Case AoCfg1Units
                            Case "I0to20"
                                lblAnalogOutputSignal.Text = Format(Val(absoluteValue) / Val(aoScale1FullScaleOutput) * 20, "#0.00") & " mA"
                            Case "I4to20"
                                lblAnalogOutputSignal.Text = Format(4 + (Val(absoluteValue) / Val(aoScale1FullScaleOutput) * 16), "#0.00") & " mA"
                            Case "V0to5"
                                lblAnalogOutputSignal.Text = Format(Val(absoluteValue) / Val(aoScale1FullScaleOutput) * 5, "#0.00") & " VDC"
                            Case "V1to5"
                                lblAnalogOutputSignal.Text = Format(1 + (Val(absoluteValue) / Val(aoScale1FullScaleOutput) * 4), "#0.00") & " VDC"
                            Case "V0to10"
                                lblAnalogOutputSignal.Text = Format(Val(absoluteValue) / Val(aoScale1FullScaleOutput) * 10, "#0.00") & " VDC"
                            Case "V2to10"
                                lblAnalogOutputSignal.Text = Format(2 + (Val(absoluteValue) / Val(aoScale1FullScaleOutput) * 8), "#0.00") & " VDC"
                            Case Else
                                If DebugModeFlag Then
                                    MessageResponse = MsgBox("INVALID AoCfg1Units = " & AoCfg1Units, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "OOPS! Something went wrong")
                                End If

                        End Select

                    Case 2

                        Select Case AoCfg1Units
                            Case "I0to20"
                                lblAnalogOutputSignal.Text = Format(Val(absoluteValue) / Val(aoScale1FullScaleOutput) * 20, "#0.00") & " mA"
                            Case "I4to20"
                                lblAnalogOutputSignal.Text = Format(4 + (Val(absoluteValue) / Val(aoScale1FullScaleOutput) * 16), "#0.00") & " mA"
                            Case "V0to5"
                                lblAnalogOutputSignal.Text = Format(Val(absoluteValue) / Val(aoScale1FullScaleOutput) * 5, "#0.00") & " VDC"
                            Case "V1to5"
                                lblAnalogOutputSignal.Text = Format(1 + (Val(absoluteValue) / Val(aoScale1FullScaleOutput) * 4), "#0.00") & " VDC"
                            Case "V0to10"
                                lblAnalogOutputSignal.Text = Format(Val(absoluteValue) / Val(aoScale1FullScaleOutput) * 10, "#0.00") & " VDC"
                            Case "V2to10"
                                lblAnalogOutputSignal.Text = Format(2 + (Val(absoluteValue) / Val(aoScale1FullScaleOutput) * 8), "#0.00") & " VDC"
                            Case Else
                                If DebugModeFlag Then
                                    MessageResponse = MsgBox("INVALID AoCfg1Units = " & AoCfg1Units, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "OOPS! Something went wrong")
                                End If

                        End Select

                    ' Any other numeric mode leaves lblAnalogOutputSignal unchanged.
                    Case Else
                        If DebugModeFlag Then
                            MessageResponse = MsgBox("INVALID AoCfg1Units = " & AoCfg1Units, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "OOPS! Something went wrong")
                        End If

                End Select

            Catch ex As Exception
                ' In debug mode the full exception is shown, and answering Yes sets
                ' ForceCloseFromMainUI, calls Application.Exit, and then End stops the process at
                ' once.
                If DebugModeFlag Then
                    MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                    MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                    If (MessageResponse = MsgBoxResult.Yes) Then
                        ForceCloseFromMainUI = True
                        Application.Exit()
                        End
                    End If
                End If

                ' This flag is checked separately from DebugModeFlag, so when both are set both
                ' sets of message boxes appear.
                If DebugModeVFlag = True Then
                    MsgBox(ex.Message)
                    MsgBox(ex.StackTrace)
                End If

            End Try


        Catch ex As Exception
            ' This handles exceptions from the part of the Try outside the inner block. With
            ' neither debug flag set the exception is dropped silently, and the next tick runs the
            ' whole refresh again.
            If DebugModeFlag Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If (MessageResponse = MsgBoxResult.Yes) Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If

            ' These boxes show the message and stack trace separately, after any DebugModeFlag
            ' prompt above.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If

        End Try

    End Sub


End Class
