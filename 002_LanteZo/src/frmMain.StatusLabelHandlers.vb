' Handles clicks, double-clicks and hovers on the main form's status labels and menu items, most
' of which open a modal configuration or information dialog. Most handlers wrap the dialog in the
' same sequence: stop tmrPollForActiveData, tmrUpdateDisplayData and tmrCommFlash, call
' WaitTicker(10), show the dialog, then restart all three timers, so timed polling and display
' updates do not run while the dialog is open. Two handlers instead clear and set the PollForData
' flag. Device writes take their arguments from the shared fields v1 to v4, which are set before
' each write routine is called. ActiveSensorTest applies on/off hysteresis to four raw frequency
' readings to colour their labels.
Imports System.IO.Ports
Imports System.Threading
Imports NationalInstruments
Imports NationalInstruments.UI.WindowsForms
Imports NationalInstruments.UI
Imports NationalInstruments.Analysis
Imports System.Deployment.Application
Imports System.Math
Imports System.Runtime.Remoting.Channels
Imports System.Net.Sockets
Imports System.Management
Imports System.Resources
Imports System.Threading.Thread
Imports AV_ZedGraph

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only this handler wraps the timer sequence in Try/Catch. On any exception the Catch block
    ''' restarts the three timers before any debug reporting.
    ''' </summary>
    Private Sub lblAnalogOutputSignalSource_Click(sender As Object, e As EventArgs) Handles lblAnalogOutputSignalSource.Click
        Try
            tmrPollForActiveData.Enabled = False
            tmrUpdateDisplayData.Enabled = False
            tmrCommFlash.Enabled = False
            WaitTicker(10)
            My.Forms.frmOverrideAnalogOutput.ShowDialog()
            ' If the dialog throws, these lines are skipped and the Catch block restarts the timers.
            tmrPollForActiveData.Enabled = True
            tmrUpdateDisplayData.Enabled = True
            tmrCommFlash.Enabled = True
        Catch ex As Exception
            tmrPollForActiveData.Enabled = True
            tmrUpdateDisplayData.Enabled = True
            tmrCommFlash.Enabled = True
            ' When DebugModeFlag is set, the full exception is shown and the user may force the
            ' application to exit. If they decline, the three timers are stopped again and
            ' WaitTicker(10) is called, so the timers stay stopped when the handler returns.
            If DebugModeFlag Then
                MsgBox(ex.ToString(), MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    ' Application.Exit is followed by End, which ends the process immediately, so
                    ' nothing after this point runs.
                    Application.Exit()
                    End
                End If
                tmrPollForActiveData.Enabled = False
                tmrUpdateDisplayData.Enabled = False
                tmrCommFlash.Enabled = False
                WaitTicker(10)
            End If

            ' DebugModeVFlag is checked separately from DebugModeFlag, so both sets of message
            ' boxes can appear for one exception.
            If DebugModeVFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub
    Private Sub lblAnalogOutputSignalType_Click_1(sender As Object, e As EventArgs) Handles lblAnalogOutputSignalType.Click
        ' These two label handlers clear PollForData around the dialog instead of stopping the
        ' timers, so all three timers keep ticking while the dialog is open.
        PollForData = False
        My.Forms.frmConfigAnalogOutput1Units.ShowDialog()
        PollForData = True
    End Sub
    Private Sub lblDeviceFullScale_Click(sender As Object, e As EventArgs) Handles lblDeviceFullScale.Click
        PollForData = False
        My.Forms.frmConfigAnalogOutput1.ShowDialog()
        PollForData = True
    End Sub
    Private Sub ttsl1ScanRate_DoubleClick(sender As Object, e As EventArgs) Handles ttsl1ScanRate.DoubleClick
        ' Double-clicking the scan-rate label resets the poll timer to 500 ms. It then copies that
        ' value to the interval text box on frmCommunications and to this label, so all three show
        ' the same interval.
        tmrPollForActiveData.Interval = 500
        My.Forms.frmCommunications.txtMainPollTimerInterval.Text = CStr(tmrPollForActiveData.Interval)
        ttsl1ScanRate.Text = "Rate: " & CStr(tmrPollForActiveData.Interval)
    End Sub
    Private Sub tssVTG3InsightUpdateAvailable_DoubleClick(sender As Object, e As EventArgs) Handles tssVTG3InsightUpdateAvailable.DoubleClick
        tmrPollForActiveData.Enabled = False
        tmrUpdateDisplayData.Enabled = False
        tmrCommFlash.Enabled = False
        WaitTicker(10)
        ' The update check runs with the timers stopped. Unlike the menu-item version below, this
        ' handler does not change the cursor.
        CheckForUpdatesManualy()
        tmrPollForActiveData.Enabled = True
        tmrUpdateDisplayData.Enabled = True
        tmrCommFlash.Enabled = True
    End Sub
    Private Sub AirflowUnitsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AirflowUnitsToolStripMenuItem.Click
        tmrPollForActiveData.Enabled = False
        tmrUpdateDisplayData.Enabled = False
        tmrCommFlash.Enabled = False
        WaitTicker(10)
        My.Forms.frmUnitsSelect.ShowDialog()
        tmrPollForActiveData.Enabled = True
        tmrUpdateDisplayData.Enabled = True
        tmrCommFlash.Enabled = True
    End Sub
    Private Sub Label3_MouseHover(sender As Object, e As EventArgs) Handles lblAccuNetBoardInstalled.MouseHover
        ToolTip1.ShowAlways = True
        ' The tooltip text is rebuilt on every hover so it shows the current AccuNetId. ShowAlways
        ' lets the tooltip appear even when the form is not active.
        ToolTip1.SetToolTip(lblAccuNetBoardInstalled, "Connected To Accunet Device ID: " & AccuNetId)
    End Sub
    Private Sub tssl1Sn_Click(sender As Object, e As EventArgs) Handles tssl1Sn.Click
        tmrPollForActiveData.Enabled = False
        tmrUpdateDisplayData.Enabled = False
        tmrCommFlash.Enabled = False
        WaitTicker(10)
        My.Forms.frmTransmitterIdentification.ShowDialog()
        tmrPollForActiveData.Enabled = True
        tmrUpdateDisplayData.Enabled = True
        tmrCommFlash.Enabled = True
    End Sub
    Private Sub TSSLAccuNetId_Click(sender As Object, e As EventArgs) Handles TSSLAccuNetId.Click
        ' The wait cursor is set before the dialog opens. It is restored only after ShowDialog
        ' returns, before the timers restart.
        Cursor = Cursors.WaitCursor
        tmrPollForActiveData.Enabled = False
        tmrUpdateDisplayData.Enabled = False
        tmrCommFlash.Enabled = False
        WaitTicker(10)
        My.Forms.frmAccuNetInfo.ShowDialog()
        Cursor = Cursors.Default
        tmrPollForActiveData.Enabled = True
        tmrUpdateDisplayData.Enabled = True
        tmrCommFlash.Enabled = True
    End Sub
    ''' <summary>
    ''' The tag-name label opens the same identification dialog as the serial-number label, with the
    ''' same timer handling.
    ''' </summary>
    Private Sub tssl1TagName_Click(sender As Object, e As EventArgs) Handles tssl1TagName.Click
        tmrPollForActiveData.Enabled = False
        tmrUpdateDisplayData.Enabled = False
        tmrCommFlash.Enabled = False
        WaitTicker(10)
        My.Forms.frmTransmitterIdentification.ShowDialog()
        tmrPollForActiveData.Enabled = True
        tmrUpdateDisplayData.Enabled = True
        tmrCommFlash.Enabled = True
    End Sub
    Private Sub tssl1MacAddress_Click(sender As Object, e As EventArgs) Handles tssl1MacAddress.Click
        tmrPollForActiveData.Enabled = False
        tmrUpdateDisplayData.Enabled = False
        tmrCommFlash.Enabled = False
        WaitTicker(10)
        My.Forms.frmBacNetConfiguration.ShowDialog()
        tmrPollForActiveData.Enabled = True
        tmrUpdateDisplayData.Enabled = True
        tmrCommFlash.Enabled = True
    End Sub
    Private Sub ResetDeviceConfigurationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ResetDeviceConfigurationToolStripMenuItem.Click
        Dim MessageCaption As String = "Reset Both The Network Table And the Device ID for this Unit?"
        ' openMessageForm returns an Object. Only a reply equal to 3 carries out the reset; every
        ' other reply leads to the cancelled message.
        Dim MessageReply As Object = openMessageForm(MessageCaption, PublicMessageOptions.YESNO, "Configure Device")
        If MessageReply = 3 Then
            ' Disabling the form blocks user input for the whole write sequence. The form is
            ' re-enabled after the If block, whichever reply was given.
            Enabled = False
            tmrPollForActiveData.Enabled = False
            tmrUpdateDisplayData.Enabled = False
            tmrCommFlash.Enabled = False
            WaitTicker(10)
            Dim j As Integer
            ' Twenty delete writes are issued, one for each index from 1 to 20. Each sets v1 to
            ' "del" and v2 to the index before WriteAimTotalizer reads them, with WaitTicker(10)
            ' between writes.
            For j = 1 To 20
                v1 = "del"
                v2 = j.ToString
                WriteAimTotalizer()
                WaitTicker(10)
            Next
            ' The device ID is then written as 127 through v1, and AimFlshWrite follows, each with
            ' a WaitTicker(10) pause after it.
            v1 = "127"
            WriteAimAccunetId()
            WaitTicker(10)
            AimFlshWrite()
            WaitTicker(10)
            ' The timers are restarted before the final Write_aoCfg, so that write happens while
            ' timed polling is already running again.
            tmrPollForActiveData.Enabled = True
            tmrUpdateDisplayData.Enabled = True
            tmrCommFlash.Enabled = True
            ' Write_aoCfg takes its four arguments from v1 to v4; here they carry "1", the current
            ' AoCfg1Units, "1" and the current AoCfg1UserSetting.
            v1 = "1"
            v2 = AoCfg1Units
            v3 = "1"
            v4 = AoCfg1UserSetting
            Write_aoCfg()
            WaitTicker(10)
        End If
        Enabled = True
        ' The same reply decides whether the completion message or the cancellation message is
        ' shown.
        If MessageReply = 3 Then openMessageForm("Reset Device AccuNet Configuration Completed", PublicMessageOptions.OKONLY, "Reset Device AccuNet Configuration") Else openMessageForm("Reset Device AccuNet Configuration Canceled", PublicMessageOptions.OKONLY, "Reset Device AccuNet Configuration")
    End Sub
    Private Sub ExistingNetworkConfigurationFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExistingNetworkConfigurationFileToolStripMenuItem.Click
        ' The flag is False here and True in the generate handler below. In both handlers
        ' AccuNetNetworkFileName holds the chosen path when frmTotalizerConfiguration opens, and a
        ' cancelled file dialog exits before the timers are touched.
        GenerateNewAccunetConfigurationFile = False
        AccuNetNetworkFileName = ""
        OpenFileDialog1.Filter = "Accunet Network files|*.anc"
        OpenFileDialog1.FilterIndex = 1
        If (OpenFileDialog1.ShowDialog() = DialogResult.OK) Then
            If AccuNetNetworkFileName.Equals("OpenFileDialog1") Then Exit Sub
            AccuNetNetworkFileName = OpenFileDialog1.FileName
        Else
            Exit Sub
        End If
        tmrPollForActiveData.Enabled = False
        tmrUpdateDisplayData.Enabled = False
        tmrCommFlash.Enabled = False
        WaitTicker(10)
        ' The dialog height is set to 778 each time before it is shown, in both file handlers.
        My.Forms.frmTotalizerConfiguration.Height = 778
        My.Forms.frmTotalizerConfiguration.ShowDialog()
        My.Forms.frmTotalizerConfiguration.Close()
        tmrPollForActiveData.Enabled = True
        tmrUpdateDisplayData.Enabled = True
        tmrCommFlash.Enabled = True
    End Sub
    Private Sub GenerateNewNetworkConfigurationFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GenerateNewNetworkConfigurationFileToolStripMenuItem.Click
        GenerateNewAccunetConfigurationFile = True
        SaveFileDialog1.Filter = "Accunet Network files|*.anc"
        SaveFileDialog1.FilterIndex = 1
        ' On cancel, the file name is cleared and the handler exits. The colon puts both
        ' statements in the Else branch of the single-line If.
        If (SaveFileDialog1.ShowDialog() = DialogResult.OK) Then AccuNetNetworkFileName = SaveFileDialog1.FileName Else AccuNetNetworkFileName = "" : Exit Sub
        tmrPollForActiveData.Enabled = False
        tmrUpdateDisplayData.Enabled = False
        tmrCommFlash.Enabled = False
        WaitTicker(10)
        My.Forms.frmTotalizerConfiguration.Height = 778
        My.Forms.frmTotalizerConfiguration.ShowDialog()
        My.Forms.frmTotalizerConfiguration.Close()
        tmrPollForActiveData.Enabled = True
        tmrUpdateDisplayData.Enabled = True
        tmrCommFlash.Enabled = True
    End Sub
    ''' <summary>
    ''' Runs the same hysteresis check for each of four channels, comparing RawHzN with lfecOnN and
    ''' lfecOffN after Val turns each text into a number. SensorPriorState(N) is set when the
    ''' reading rises above the on level, cleared when it falls below the off level, and left
    ''' unchanged in between. A label is green only when the state is set and the reading is above
    ''' the off level. For on 50 and off 40, a reading of 45 is green after an earlier 55, but red
    ''' if the state was never set.
    ''' </summary>
    Private Sub ActiveSensorTest()

        If Val(RawHz1) > Val(lfecOn1) Then SensorPriorState(1) = True
        If Val(RawHz1) < Val(lfecOff1) Then SensorPriorState(1) = False
        ' A reading equal to either threshold does not change the state. A reading exactly at the
        ' off level shows red even when the state is set, because the green test uses a strict
        ' greater-than.
        If Val(RawHz1) > Val(lfecOff1) And SensorPriorState(1) Then
            lblValve1DriverHz.BackColor = Color.LightGreen
            lblValve1DriverHz.ForeColor = Color.Black
        Else
            lblValve1DriverHz.BackColor = Color.Red
            lblValve1DriverHz.ForeColor = Color.White
        End If
        '--------------------------------------------------------------------------------------------------------'
        If Val(RawHz2) > Val(lfecOn2) Then SensorPriorState(2) = True
        If Val(RawHz2) < Val(lfecOff2) Then SensorPriorState(2) = False
        If Val(RawHz2) > Val(lfecOff2) And SensorPriorState(2) Then
            lblValve1FollowerHz.BackColor = Color.LightGreen
            lblValve1FollowerHz.ForeColor = Color.Black
        Else
            lblValve1FollowerHz.BackColor = Color.Red
            lblValve1FollowerHz.ForeColor = Color.White
        End If
        '--------------------------------------------------------------------------------------------------------'
        If Val(RawHz3) > Val(lfecOn3) Then SensorPriorState(3) = True
        If Val(RawHz3) < Val(lfecOff3) Then SensorPriorState(3) = False
        If Val(RawHz3) > Val(lfecOff3) And SensorPriorState(3) Then
            lblValve2DriverHz.BackColor = Color.LightGreen
            lblValve2DriverHz.ForeColor = Color.Black
        Else
            lblValve2DriverHz.BackColor = Color.Red
            lblValve2DriverHz.ForeColor = Color.White
        End If
        '--------------------------------------------------------------------------------------------------------'
        If Val(RawHz4) > Val(lfecOn4) Then SensorPriorState(4) = True
        If Val(RawHz4) < Val(lfecOff4) Then SensorPriorState(4) = False
        If Val(RawHz4) > Val(lfecOff4) And SensorPriorState(4) Then
            lblValve2FollowerHz.BackColor = Color.LightGreen
            lblValve2FollowerHz.ForeColor = Color.Black
        Else
            lblValve2FollowerHz.BackColor = Color.Red
            lblValve2FollowerHz.ForeColor = Color.White
        End If

    End Sub
    ''' <summary>
    ''' Opens the same AccuNet information dialog as the TSSLAccuNetId label, with the same cursor
    ''' and timer handling.
    ''' </summary>
    Private Sub ListDeviceConfigurationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListDeviceConfigurationToolStripMenuItem.Click
        Cursor = Cursors.WaitCursor
        tmrPollForActiveData.Enabled = False
        tmrUpdateDisplayData.Enabled = False
        tmrCommFlash.Enabled = False
        WaitTicker(10)
        My.Forms.frmAccuNetInfo.ShowDialog()
        Cursor = Cursors.Default
        tmrPollForActiveData.Enabled = True
        tmrUpdateDisplayData.Enabled = True
        tmrCommFlash.Enabled = True
    End Sub
    Private Sub CheckForInsightUpdatesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CheckForInsightUpdatesToolStripMenuItem.Click
        ' Shows the wait cursor during the update check but, unlike the status-label handler,
        ' leaves the timers running.
        Cursor = Cursors.WaitCursor
        CheckForUpdatesManualy()
        Cursor = Cursors.Default
    End Sub
    Private Sub RetrieveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RetrieveToolStripMenuItem.Click
        saveGenericAVTandAVC6000FilesToDesktop()

    End Sub
    Private Sub FILEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FILEToolStripMenuItem.Click
    End Sub
    Private Sub frmMain_Move(sender As Object, e As EventArgs) Handles Me.Move
        ' ParentLocation is updated from DesktopLocation every time the main form moves.
        ParentLocation = Me.DesktopLocation
    End Sub
    Protected Overrides Sub WndProc(ByRef m As Message)
        ' The override adds nothing: every message goes straight to the base form's handling.
        MyBase.WndProc(m)

    End Sub
End Class
