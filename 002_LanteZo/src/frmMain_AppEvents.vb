' Drives the main dashboard's device polling through form events and timers. When the form becomes
' active, it raises process priority, restarts the poll, display and flash timers, reads device
' identity and limits into the status strip, sizes the airflow gauges and shows one or two channel
' panels. Losing activation stops those timers again. Each poll tick reads a fixed series of
' device values with a WaitTicker pause between reads, and uses PollForDataCompleted to notice a
' pass that did not finish. Menu handlers for configuration dialogs stop the timers, show the
' dialog modally with this form disabled, then restart the timers.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub frmMain_Activated(ByVal sender As Object, e As EventArgs) Handles Me.Activated
        ' Activated fires every time the form regains focus, so this whole refresh reruns each
        ' time. The ForceCloseFromMainUI check keeps a closing form from restarting its timers.
        If ForceCloseFromMainUI = False Then
            Dim Pid As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
            Pid.PriorityClass = ProcessPriorityClass.High

            Dim intActiveChannelsPriorTo As Integer
            'Restart the polling and data refreshing! 0
            tmrPollForActiveData.Interval = CInt(Val(frmCommunications.txtMainPollTimerInterval.Text))
            tmrPollForActiveData.Enabled = True
            tmrUpdateDisplayData.Enabled = True
            tmrCommFlash.Enabled = True
            Timer500.Enabled = True
            lblDebugMode.Visible = DebugModeFlag
            lblDebugModeV.Visible = DebugModeVFlag
            ' Polling stays off while the identity reads below run, so any tick that fires
            ' meanwhile returns at once. It is switched back on only after the panels are set up.
            PollForData = False
            frmCommunications.chkPull.Checked = False
            'get info back to screen
            eSn()
            ' Every device request in this method and in the tick is followed by a short
            ' WaitTicker pause before the next one.
            WaitTicker(10)
            tagString()
            WaitTicker(10)
            macAddr()
            WaitTicker(10)
            sysInfo1GARVIDEX()
            WaitTicker(10)
            maxCfm()
            WaitTicker(10)
            modelString()
            WaitTicker(10)
            'check for active and aimNETIp addresses
            AimAccunetId()
            WaitTicker(10)
            ' Line-break characters are stripped so the serial number stays on one status-strip
            ' line.
            tssl1Sn.Text = "S/N: " & ElecSerialNumber.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, "")
            tssl1Sn.TextAlign = ContentAlignment.MiddleCenter
            tssl1TagName.Text = "TAG: " & DevTagString.Replace(vbCr, "")
            ' The MAC value is shown both in decimal and in hex. For example, a macAddress of
            ' "255" displays as DEC= 255 HEX= FF.
            tssl1MacAddress.Text = "MAC: (DEC= " & Val(macAddress) & " HEX= " & Hex(Val(macAddress)) & ")"
            TSSLAccuNetId.Visible = AccunetBoardStatus
            TSSLAccuNetId.Text = "Connected To AccuNet ID: " & Val(AccuNetId)
            TSSLAccuNetId.Visible = AccunetBoardStatus
            'check for channels
            actCh()
            WaitTicker(10)
            'scale-setup so it will run
            If ActiveChannels > 2 Then
                intActiveChannelsPriorTo = (Val(maxCfm1_2) + Val(maxCfm3_4))
            Else
                intActiveChannelsPriorTo = maxCfm1_2
            End If
            ' Each gauge range uses its device limit only when that limit is above 1. Otherwise it
            ' falls back to 0..ConvertCfmToUiUnits(9999).
            If Val(maxCfmLocal) > 1 Then
                ' A full-scale output below 1 gives a 0..1 range, which keeps the gauge from
                ' getting a zero-width range.
                If aoScale1FullScaleOutput < 1 Then
                    gaugeOutputValveAirflow.Range = New NationalInstruments.UI.Range(0, 1)
                Else
                    gaugeOutputValveAirflow.Range = New NationalInstruments.UI.Range(0, Val(ConvertCfmToUiUnits(Val(aoScale1FullScaleOutput))))
                End If
            Else
                gaugeOutputValveAirflow.Range = New NationalInstruments.UI.Range(0, ConvertCfmToUiUnits(9999))
            End If
            If Val(maxCfmSystem) > 1 Then
                gaugeOutputAccuNetAirflow.Range = New NationalInstruments.UI.Range(0, Val(ConvertCfmToUiUnits(Val(maxCfmSystem))))
            Else
                gaugeOutputAccuNetAirflow.Range = New NationalInstruments.UI.Range(0, ConvertCfmToUiUnits(9999))
            End If
            If Val(maxCfm1_2) > 1 Then
                ' The test uses maxCfm1_2, but the range uses the combined value from above.
                Meter1.Range = New NationalInstruments.UI.Range(0, Val(ConvertCfmToUiUnits(Val(intActiveChannelsPriorTo))))
            Else
                Meter1.Range = New NationalInstruments.UI.Range(0, ConvertCfmToUiUnits(9999))
            End If
            'check for cell heads or roc on and display
            actCh()
            WaitTicker(10)
            ' The first channel panel is always shown. The second appears only when three or more
            ' channels are reported.
            If ActiveChannels < 3 Then
                Me.pnlGARVIDEX1.Show()
                Me.pnlGARVIDEX2.Hide()
            Else
                Me.pnlGARVIDEX1.Show()
                Me.pnlGARVIDEX2.Show()
            End If
            'start the polling and data refreshing! 1
            PollForData = True
            'disable accunetmenu if no accunet board
            If AccunetBoardStatus = 1 Then
                Me.ACCUNETToolStripMenuItem.Enabled = True
            Else
                Me.ACCUNETToolStripMenuItem.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' This stops all four timers that Activated starts, so no device polling runs while another
    ''' window has focus.
    ''' </summary>
    Private Sub frmMain_Deactivate(ByVal sender As Object, e As EventArgs) Handles Me.Deactivate
        'stop the polling and data refreshing 9
        tmrPollForActiveData.Enabled = False
        tmrUpdateDisplayData.Enabled = False
        tmrCommFlash.Enabled = False
        Timer500.Enabled = False
        WaitTicker(10)
    End Sub

    Private Sub tmrPollForActiveData_Tick(ByVal sender As Object, e As EventArgs) Handles tmrPollForActiveData.Tick
        Try
            ' Every early return marks the pass as completed. Otherwise the next tick would treat
            ' the skipped pass as an unfinished one.
            If Not PollForData Then
                PollForDataCompleted = True

                Exit Sub
            End If

            ' protect against crash when window resized
            If FormIsResizing Then
                PollForDataCompleted = True

                Exit Sub
            End If

            If ForceCloseFromMainUI Then
                ' Timer500 is not among the timers stopped here.
                tmrPollForActiveData.Enabled = False
                tmrUpdateDisplayData.Enabled = False
                tmrCommFlash.Enabled = False
                PollForDataCompleted = True

                'close out forms open
                WaitTicker(10)
                Me.Close()

                Exit Sub
            End If

            Dim pid As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
            pid.PriorityClass = ProcessPriorityClass.High

            'block others from getting in here until done, CTL8 Done
            If PollForDataCompleted = False Then
                'allow big break
                WaitTicker(50)
                ' Reaching this point means the previous pass never set PollForDataCompleted back
                ' to True. Pending serial data is discarded in both directions, and the interval
                ' grows by 20 ms (for example, 200 becomes 220). The new rate is shown on the
                ' status strip and stored in the communications text box.
                frmCommunications.SerialPort1.DiscardOutBuffer()
                WaitTicker(50)
                frmCommunications.SerialPort1.DiscardInBuffer()
                tmrPollForActiveData.Interval += 20
                frmCommunications.txtMainPollTimerInterval.Text = tmrPollForActiveData.Interval
                ttsl1ScanRate.Text = "Rate: " & tmrPollForActiveData.Interval
            End If

            ' This marks a pass as in progress. It is reset only at the end of the method or by
            ' the early returns above.
            PollForDataCompleted = False

            '==============get device diagnostics CTL8 Done
            If tssCommTxCounter.Visible = True Then
                ' Diagnostics are requested only while the transmit counter label is visible.
                usbStatus()
            End If
            ' A click handled in a wait of this tick may close the dashboard (its FormClosed
            ' disconnects); the tick then ends without another device read.
            If IsDisposed Then Exit Sub
            '==============get local frequency
            lfecOn()
            WaitTicker(10)
            If IsDisposed Then Exit Sub
            lfecOff()
            WaitTicker(10)
            If IsDisposed Then Exit Sub
            rawHz()
            WaitTicker(10)
            If IsDisposed Then Exit Sub
            '==============get flow status
            flowStatus()
            WaitTicker(10)
            If IsDisposed Then Exit Sub
            '==============get computer calculated sum
            AimSum()
            WaitTicker(10)
            If IsDisposed Then Exit Sub
            '==============aoScale
            aoScale()
            WaitTicker(10)
            If IsDisposed Then Exit Sub
            '==============get flDirty
            flDirty()
            WaitTicker(10)
            If IsDisposed Then Exit Sub

            '==============get device name via sysInfo1GARVIDEX
            sysInfo1GARVIDEX()
            WaitTicker(10)
            ' The label shows the analog full-scale output converted to display units, as read
            ' during this pass.
            lblDeviceFullScale.Text = Val(ConvertCfmToUiUnits(aoScale1FullScaleOutput))

        Catch ex As Exception
            ' In debug mode the full exception is shown, and the user may force the application to
            ' end. End stops the process straight after Application.Exit. Declining lets the tick
            ' finish normally.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    Windows.Forms.Application.Exit()
                    End
                End If
            End If

            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If

        End Try

        ' This is reached after a successful pass and after a caught exception, so one failed read
        ' does not count as an unfinished pass on the next tick.
        PollForDataCompleted = True
    End Sub

    ''' <summary>
    ''' Timers are stopped and this form is disabled while the modal dialog is open, so no polling
    ''' competes with the dialog for the device. Timer500 is left running.
    ''' </summary>
    Private Sub AirflowAdjustToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AirflowAdjustToolStripMenuItem.Click
        'stop the polling and data refreshing 9
        tmrPollForActiveData.Enabled = False
        tmrUpdateDisplayData.Enabled = False
        tmrCommFlash.Enabled = False
        WaitTicker(10)
        Me.Enabled = False
        frmAirflowAdjustments.ShowDialog()
        Me.Enabled = True
        'Restart the polling and data refreshing! 0
        tmrPollForActiveData.Enabled = True
        tmrUpdateDisplayData.Enabled = True
        tmrCommFlash.Enabled = True
    End Sub

    Private Sub TransmitterIdentificationToolStripMenuItem_Click(sender As Object, e As EventArgs)
        'stop the polling and data refreshing 9
        tmrPollForActiveData.Enabled = False
        tmrUpdateDisplayData.Enabled = False
        tmrCommFlash.Enabled = False
        WaitTicker(10)
        Me.Enabled = False
        ' This handler has no Handles clause, so it runs only if it is wired up elsewhere.
        frmTransmitterIdentification.ShowDialog()
        Me.Enabled = True
        'Restart the polling and data refreshing! 0
        tmrPollForActiveData.Enabled = True
        tmrUpdateDisplayData.Enabled = True
        tmrCommFlash.Enabled = True
    End Sub

    Private Sub BACnetConfigurationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BACnetConfigurationToolStripMenuItem.Click
        'stop the polling and data refreshing 9
        tmrPollForActiveData.Enabled = False
        tmrUpdateDisplayData.Enabled = False
        tmrCommFlash.Enabled = False
        WaitTicker(10)
        Me.Enabled = False
        frmBacNetConfiguration.ShowDialog()
        Me.Enabled = True
        'Restart the polling and data refreshing! 0
        tmrPollForActiveData.Enabled = True
        tmrUpdateDisplayData.Enabled = True
        tmrCommFlash.Enabled = True
    End Sub

    Private Sub AnalogOutputToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AnalogOutputToolStripMenuItem.Click
        Try

            'stop the polling and data refreshing 9
            tmrPollForActiveData.Enabled = False
            tmrUpdateDisplayData.Enabled = False
            tmrCommFlash.Enabled = False
            WaitTicker(10)
            Me.Enabled = False
            frmConfigAnalogOutput1.ShowDialog()
            Me.Enabled = True
            'Restart the polling and data refreshing! 0
            tmrPollForActiveData.Enabled = True
            tmrUpdateDisplayData.Enabled = True
            tmrCommFlash.Enabled = True
        Catch ex As Exception
            ' On failure, the form and timers are restored first so the dashboard does not stay
            ' frozen.
            Me.Enabled = True
            tmrPollForActiveData.Enabled = True
            tmrUpdateDisplayData.Enabled = True
            tmrCommFlash.Enabled = True
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    Windows.Forms.Application.Exit()
                    End
                End If
                ' When a debug user declines to exit, the timers restored above are switched off
                ' again, leaving polling stopped until the next activation.
                tmrPollForActiveData.Enabled = False
                tmrUpdateDisplayData.Enabled = False
                tmrCommFlash.Enabled = False
                WaitTicker(10)
            End If
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If

        End Try
    End Sub

    Private Sub ToControllerFlashMemoryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ToControllerFlashMemoryToolStripMenuItem.Click
        ' This runs straight from the click, without the timer stop and restart the dialog
        ' handlers use.
        SaveToFlash()
    End Sub

End Class
