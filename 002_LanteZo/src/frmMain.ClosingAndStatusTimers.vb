' Handles the main form's shutdown and several of its timer and menu events. On closing, the three
' polling and display timers are stopped and AimFlshWrite runs; when flashDirty is nonzero the
' user chooses to discard (Write_flshRest), keep the form open (Cancel) or save (Write_flshWrite,
' limited by FlashCount). FormClosed then hides this form, shows frmCommunications and calls its
' Bluetooth disconnect handler. Timer500 redraws status LEDs and status-strip text from shared
' variables and toggles DisplayMsgCondition so mode labels blink, while tmrCommFlash alternates
' the comm status color. The dialog handlers pause polling or timers around a modal ShowDialog and
' turn them back on afterward.
Imports System.Drawing.Imaging
Imports NationalInstruments.UI
Imports System.Drawing.Drawing2D
Imports System.Management
Imports System.IO.Ports
Imports System.Runtime.InteropServices

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets mainClosing on frmCommunications before any flash work, so it is already set even when
    ''' the user cancels or an exception is caught below.
    ''' </summary>
    Private Sub frmMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        frmCommunications.mainClosing = True

        Try
            ' The error handlers set ForceCloseFromMainUI to True just before Application.Exit, so
            ' a close raised that way skips the flash prompt and the disconnect; FormClosed sets
            ' it back to False.
            If ForceCloseFromMainUI = False Then

                ' The timers are stopped before any flash command so their ticks cannot run
                ' between the writes below, and PollForData is cleared before DoEvents lets
                ' pending messages run.
                tmrPollForActiveData.Enabled = False
                tmrUpdateDisplayData.Enabled = False
                tmrCommFlash.Enabled = False
                WaitTicker(10)

                PollForData = False
                Application.DoEvents()

                TotalSeconds = 0

                AimFlshWrite()    ' default storage for any changes 
                WaitTicker(10)

                'message box that changes to flash haven't been saved then if yes, update FLDIRTY flg 
                If Val(flashDirty) = 0 Then
                    ' Val turns flashDirty into a number, so "0" or text that does not start with
                    ' a digit takes this branch and closes with no prompt.
                    PollForData = False
                    WaitTicker(200)

                Else

                    ' Yes falls into the Else branch below. Closing the box with its close button
                    ' returns Cancel, so that also keeps the form open.
                    Dim MessageResponse As DialogResult = MessageBox.Show(vbCrLf & "Changes Made HAVE NOT Been Saved To Flash." & vbCrLf & vbCrLf & vbCrLf & "Save Changes To Flash?",
                               "UPDATE FLASH", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning)

                    'YES to Dirty Flag question RESETS FLASHDIRTY = TRUE from the falses saved when variables were in current display mode.   
                    If MessageResponse = Windows.Forms.DialogResult.No Then

                        ' Discarding: polling and the timers are stopped again, then
                        ' Write_flshRest and flDirty run in that order with pauses before the user
                        ' is told nothing was saved.
                        PollForData = False

                        tmrPollForActiveData.Enabled = False
                        tmrUpdateDisplayData.Enabled = False
                        tmrCommFlash.Enabled = False
                        WaitTicker(10)

                        Write_flshRest()    ' write flash reset
                        WaitTicker(10)
                        flDirty()        ' read FLDRTY
                        WaitTicker(200)


                        openMessageForm("CURRENT CHANGES WERE NOT SAVED. TRANSMITTER RESET FROM FLASH", Nothing, "")


                    ElseIf MessageResponse = Windows.Forms.DialogResult.Cancel Then
                        ' Only this answer keeps the form open. The timers and polling stopped
                        ' above start again, and the Bluetooth disconnect below is skipped.
                        e.Cancel = True
                        PollForData = True
                        tmrPollForActiveData.Enabled = True
                        tmrUpdateDisplayData.Enabled = True
                        tmrCommFlash.Enabled = True
                    Else


                        PollForData = False

                        ' Saving: flshCnt is called before FlashCount is tested, so the test uses
                        ' whatever it leaves there. For example "9998" passes and writes, while
                        ' "9999" or more shows the critical message instead.
                        flshCnt()

                        If Val(FlashCount) < 9999 Then
                            Write_flshWrite()

                            WaitTicker(10)
                            flDirty()

                            WaitTicker(200)

                            openMessageForm("Changes Saved, Flash Updated", Nothing, "")

                            WaitTicker(200)

                        Else
                            ' Here no write or flDirty call is made, yet e.Cancel stays False, so
                            ' the form still closes and the disconnect below still runs.
                            openMessageForm("The Number Of Transmitter Flash Writes Has Been Exceeded", PublicMessageOptions.CRITICAL, "FLASH WRITES EXCEEDED")
                        End If

                    End If

                End If

                ' Runs after every answer except a forced close or Cancel.
                If frmCommunications.BleUserStatus = True AndAlso e.Cancel = False Then
                    ' FormClosed calls this same handler again after setting UserBTDisconnect, so
                    ' a close that reaches this line calls it twice.
                    frmCommunications.btnBluetoothDisconnect_Click(Nothing, Nothing)
                End If

            End If

        Catch ex As Exception

            ' Errors in the closing steps are caught so the close continues. With the debug flag
            ' on, answering Yes sets ForceCloseFromMainUI, so a FormClosing raised by
            ' Application.Exit skips the flash steps, and End then stops the process at once.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString(), MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If

            ' Both debug flags may be on together, in which case the full text box and then these
            ' two boxes all appear.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Runs after the close is committed, so it cannot cancel. It stops the timers again, clears
    ''' the port choice, disables frmCommunications' command buttons and menu items, and swaps which
    ''' form is visible.
    ''' </summary>
    Private Sub frmMain_FormClosed(sender As System.Object, e As FormClosedEventArgs) Handles Me.FormClosed
        'shut down and open the com cls and shut down all threads - insure comms is closed - started in form load
        Try

            tmrPollForActiveData.Enabled = False
            tmrUpdateDisplayData.Enabled = False
            tmrCommFlash.Enabled = False
            WaitTicker(10)

            ' Clearing the combo text leaves no port shown as chosen on the communications form.
            frmCommunications.cmboComPort.Text = Nothing

            frmCommunications.gbCommandButtons.Enabled = False

            frmCommunications.MainDisplayToolStripMenuItem.Enabled = False
            frmCommunications.AllParametersToolStripMenuItem.Enabled = False

            'set the form to screen but behind
            Visible = False
            frmCommunications.Visible = True
            ForceCloseFromMainUI = False ' reset value

            WaitTicker(75)

        Catch ex As Exception
            ' Same error handling as FormClosing.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString(), MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If

            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try

        ' These last steps sit outside the Try, so they run even after a caught error when the
        ' user does not force exit; an exception from them is not caught here.
        frmCommunications.pnlCommForm.Enabled = True

        ' the above was added to address the bluetooth exception when the main form is closed before the 
        ' main form close completes meaning a flash command is being executed and needs to be completed
        ' it has nothing to do really with the disconnect better off on own 
        frmCommunications.UserBTDisconnect = True
        ' bring all traffic to a halt 
        frmCommunications.btnBluetoothDisconnect_Click(sender, e)

        frmCommunications.BringToFront()
    End Sub

    Private Sub Timer500_Tick(sender As Object, e As EventArgs) Handles Timer500.Tick

        ' UPDATE OF ALL PARAMETERS DERIVED FROM VARIABLES UPDATED VIA COMMUNICATIONS TRANSMISSIONS
        ' THERE IS NO OVERLAP IN UPDATING VARIABLES AND PANEL/GAUGES
        ' CONTAINED IN SEPARATE TRANSMISSION POLLING TIMERS - BOTH UPDATING ROUTINES ARE RUN OFF BY A 500MS TIMER
        Try

            ' Exit Sub leaves the whole method, so while resizing the blink toggle after the Try
            ' is skipped as well and the labels freeze in their current state.
            If FormIsResizing = True Then
                Exit Sub
            End If

            ' IF BACNET IS PRESENT  REGARDLESS OF THE DETECTED  PROTOCOL SELECTED
            If BACnetBoardStatus = 1 Then
                ' Each status uses a pair of stacked LEDs, green and black. Bringing one to the
                ' front hides the other, and only a value of exactly 1 picks green.
                ledBACnetBoardAttachedGreen.BringToFront()
            Else
                ledBACnetBoardAttachedBlack.BringToFront()
            End If
            If UsbPowerStatus = 1 Then
                ledUSBPowerSelectedGreen.BringToFront()
                ' While USB power is selected, the panel behind its LED also turns red.
                pnlledUSBPowerSelected.BackColor = Color.Red
            Else
                ledUSBPowerSelectedBlack.BringToFront()
                pnlledUSBPowerSelected.BackColor = Color.Transparent
            End If
            ' AccunetBoardStatus goes through Val, unlike the other flags, and the ACCUNET menu is
            ' enabled only while it reads 1.
            If Val(AccunetBoardStatus) = 1 Then
                ledAccuNetBoardInstalledGreen.BringToFront()
                ACCUNETToolStripMenuItem.Enabled = True
            Else
                ledAccuNetBoardInstalledBlack.BringToFront()
                ACCUNETToolStripMenuItem.Enabled = False
            End If
            If AcPowerStatus = 1 Then
                ledAcPowerAttachedGreen.BringToFront()
            Else
                ledAcPowerAttachedBlack.BringToFront()
            End If
            If DisplayStatus = 1 Then
                ledDisplayConnectedGreen.BringToFront()
            Else
                ledDisplayConnectedBlack.BringToFront()
            End If
            If BluetoothBoardStatus = 1 Then
                ledBluetoothConnectedGreen.BringToFront()
            Else
                ledBluetoothConnectedBlack.BringToFront()
            End If
            lblModelNumber.Text = DevModelString

            ' AccuNetStatus is compared as text. "0" and "1" hide the AccuNet gauge and labels
            ' with black or blue text; "2" shows them on a white dial with green text; "3" on an
            ' orange-red dial with red text. Any other value changes nothing, so the previous look
            ' stays.
            Select Case AccuNetStatus
                Case "0"
                    TSSLAccuNetId.ForeColor = Color.Black
                    gaugeOutputAccuNetAirflow.Visible = False
                    lblAccuNetTag.Visible = False
                    lblAccuNetAirflow.Visible = False
                Case "1"
                    TSSLAccuNetId.ForeColor = Color.Blue
                    gaugeOutputAccuNetAirflow.Visible = False
                    lblAccuNetTag.Visible = False
                    lblAccuNetAirflow.Visible = False
                Case "2"
                    TSSLAccuNetId.ForeColor = Color.Green

                    gaugeOutputAccuNetAirflow.DialColor = Color.White
                    gaugeOutputAccuNetAirflow.Visible = True
                    lblAccuNetTag.Visible = True
                    lblAccuNetAirflow.Visible = True
                Case "3"
                    TSSLAccuNetId.ForeColor = Color.Red

                    gaugeOutputAccuNetAirflow.DialColor = Color.OrangeRed
                    gaugeOutputAccuNetAirflow.Visible = True
                    lblAccuNetTag.Visible = True
                    lblAccuNetAirflow.Visible = True
            End Select

        Catch ex As Exception

            If DebugModeFlag = True Then
                MsgBox(ex.ToString(), MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If

            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If

        End Try

        ' DisplayMsgCondition flips each tick, so every label bound to it shows on alternate ticks
        ' and blinks. A label whose flag is off is not touched here, so it keeps whatever
        ' visibility it had.
        DisplayMsgCondition = Not (DisplayMsgCondition)
        lblVTG3InsightMode.Visible = OffLineMode

        If DebugModeFlag = True Then
            lblDebugMode.Visible = (DisplayMsgCondition)
        End If

        If DebugModeVFlag = True Then
            lblDebugModeV.Visible = (DisplayMsgCondition)
        End If
        If FactoryMode = True Then lblFactoryMode.Visible = (DisplayMsgCondition)
        If ShowAllComm = True Then lblShowAllComm.Visible = (DisplayMsgCondition)

        If UseFileEncryption = False Then lblRfe.Visible = (DisplayMsgCondition)

        ' Unlike the mode labels, these two are forced hidden when their condition is false.
        If Val(UsbPowerStatus) > 0 Then
            tssl1UsbPowerSelected.Visible = (DisplayMsgCondition)
        Else
            tssl1UsbPowerSelected.Visible = False
        End If

        If AVTupdateAvailable = True Then
            tssVTG3InsightUpdateAvailable.Visible = (DisplayMsgCondition)
        Else
            tssVTG3InsightUpdateAvailable.Visible = False
        End If

        ' CR and LF are removed for display. Val then reads the leading digits, so "0" or a number
        ' starting with a letter is below 1 and shown red with a warning tooltip.
        tssl1Sn.Text = "S/N: " + ElecSerialNumber.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, "")
        If Val(ElecSerialNumber) < 1 Then
            tssl1Sn.ForeColor = Color.Red
            tssl1Sn.ToolTipText = "Invalid Serial Number. Contact Factory"
        Else
            tssl1Sn.ForeColor = Color.Black
            tssl1Sn.ToolTipText = ""
        End If

        tssl1TagName.Text = "TAG: " + DevTagString.Replace(vbCr, "")

        ' macAddress is read with Val and shown both ways; for example 255 gives "DEC= 255 HEX=
        ' FF".
        tssl1MacAddress.Text = "MAC: (DEC= " + CStr(Val(macAddress)) + " HEX= " + Hex(Val(macAddress)) + ")"


        lblGauge1VolDisplayUnits.Text = UiUnitsText

    End Sub

    Private Sub RestoreFactoryDefaultsToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles RestoreFactoryDefaultsToolStripMenuItem1.Click
        Call RestoreFactoryDefaults()
    End Sub

    ''' <summary>
    ''' The timers stay stopped through QueryAllAimCalls and QueryAllCalls and the modal dialog, so
    ''' no polling tick runs during the reads. Afterward all three are turned on whatever state they
    ''' were in before.
    ''' </summary>
    Private Sub AllParametersToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AllParametersToolStripMenuItem.Click
        Cursor = Cursors.WaitCursor
        ViewParameterSettings = "Tab All"
        tmrPollForActiveData.Enabled = False
        tmrUpdateDisplayData.Enabled = False
        tmrCommFlash.Enabled = False
        Application.DoEvents()

        frmCommunications.QueryAllAimCalls()
        WaitTicker(10)
        frmCommunications.QueryAllCalls()
        WaitTicker(10)
        Me.Enabled = False

        frmViewTransmitterParameters.ShowDialog()

        Me.Enabled = True
        tmrPollForActiveData.Enabled = True
        tmrUpdateDisplayData.Enabled = True
        tmrCommFlash.Enabled = True
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same pause-and-restore pattern as the all-parameters item, but with a different
    ''' ViewParameterSettings value, no wait cursor and no query calls beforehand.
    ''' </summary>
    Private Sub BalancerReportToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BalancerReportToolStripMenuItem.Click
        ViewParameterSettings = "Tab Commissioning Page"
        tmrPollForActiveData.Enabled = False
        tmrUpdateDisplayData.Enabled = False
        tmrCommFlash.Enabled = False
        WaitTicker(10)

        Me.Enabled = False
        'push the commissioning page first
        frmViewTransmitterParameters.ShowDialog()

        Me.Enabled = True
        tmrPollForActiveData.Enabled = True
        tmrUpdateDisplayData.Enabled = True
        tmrCommFlash.Enabled = True
    End Sub

    Private Sub tmrCommFlash_Tick(sender As System.Object, e As EventArgs) Handles tmrCommFlash.Tick
        ' tsslCommStatus toolstrip label flashing

        If FormIsResizing = True Then Exit Sub

        ' CommFlashCount alternates the label between OldLace and the connection color on each
        ' tick. That color is stored in CommunicationsColor: blue while
        ' frmCommunications.BleUserStatus is True, green otherwise.
        If CommFlashCount = True Then
            tssl1CommStatus.BackColor = Color.OldLace
            CommFlashCount = False
        Else
            If frmCommunications.BleUserStatus = True Then
                CommunicationsColor = Color.FromArgb(69, 164, 227) 'new blue in use since this version release
            Else
                CommunicationsColor = Color.Green
            End If

            tssl1CommStatus.BackColor = CommunicationsColor

            CommFlashCount = True
        End If

    End Sub




    Private Sub lblAnalogOutputSignalType_Click(sender As System.Object, e As System.EventArgs)

        ' Only PollForData is cleared here, not the timers, while the modal dialog is open. It is
        ' set True afterward whether or not polling was on before.
        PollForData = False
        Me.Enabled = False

        frmConfigAnalogOutput1.ShowDialog()

        Me.Enabled = True
        PollForData = True

    End Sub


    Private Sub gaugeOutputValveAirflow_Click(sender As Object, e As EventArgs) Handles gaugeOutputValveAirflow.Click
        ' Same pattern as the signal type label, opening the same analog output dialog.
        PollForData = False
        Me.Enabled = False

        frmConfigAnalogOutput1.ShowDialog()

        Me.Enabled = True
        PollForData = True
    End Sub

    Private Sub gaugeOutputAccuNetAirflow_Click(sender As Object, e As EventArgs) Handles gaugeOutputAccuNetAirflow.Click
        ' Same pattern, opening the AccuNet full-scale dialog; this gauge is visible only while
        ' AccuNetStatus is "2" or "3".
        PollForData = False
        Me.Enabled = False

        frmSetAccuNetOutputGaugeFullScale.ShowDialog()

        Me.Enabled = True
        PollForData = True
    End Sub


End Class
