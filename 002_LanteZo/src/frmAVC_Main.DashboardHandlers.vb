Imports System.ComponentModel

Partial Public Class frmAVC_Main
    Inherits System.Windows.Forms.Form

#Region "Form Events"

    Private Sub frmAVC_Main_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Restarts the three timers on each activation, but not while a close is under way
        ' (ForceCloseFromMainUI or WindowClosing) and not while FirstLoad is still True;
        ' tmrUpdateData_Tick clears FirstLoad at the end of a tick that runs through or fails into
        ' its Catch.
        If ForceCloseFromMainUI = False And WindowClosing = False And FirstLoad = False Then
            tmrPollForActiveData.Enabled = True
            tmrUpdateData.Enabled = True
            tmrUpdateStripChart.Enabled = True
        End If
    End Sub

    Private Sub frmAVC_Main_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Shown is raised once, the first time the form is displayed, so CaptureVideo runs once
        ' per form instance rather than on every activation.
        CaptureVideo()
    End Sub

    Private Sub frmAVC_Main_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        ' Saves the layout on leaving the window only while UserDashboard is False. SaveDashboard
        ' sets UserDashboard True, so after the first save here, later layout changes are saved
        ' only by FormClosed.
        If My.Settings.UserDashboard = False And DashboardConfigurationChanged Then SaveDashboard()
    End Sub

    Private Sub frmAVC_Main_GotFocus(sender As Object, e As EventArgs) Handles Me.GotFocus
        ' Refreshes the debug marker when focus returns; tmrUpdateData_Tick also sets it on every
        ' tick that gets past its incomplete-data and minimized checks.
        lblDebugModeActive.Visible = DebugModeFlag
    End Sub

    Private Sub frmAVC_Main_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        ' Mouse movement over the form itself, outside any panel, ends a drag, so a drag that
        ' slips off a panel stops instead of resuming later.
        PanelCaptured = False
    End Sub

    Private Sub frmAVC_Main_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Set first and never cleared here, so frmCommunications sees mainClosing True even when
        ' the user later cancels the close.
        frmCommunications.mainClosing = True
        Try
            ' A forced close skips the flash prompt and the Bluetooth disconnect entirely;
            ' WindowClosing is then set from e.Cancel alone.
            If ForceCloseFromMainUI = False Then
                ' The timers and polling are stopped before the flash check so no tick redraws or
                ' polls while the dialog is up.
                tmrPollForActiveData.Enabled = False
                tmrUpdateData.Enabled = False
                tmrUpdateStripChart.Enabled = False
                WaitTicker(10)
                PollForData = False
                Application.DoEvents()
                TotalSeconds = 0

                ' flashDirty is read only after flDirty and a short WaitTicker; a zero or
                ' non-numeric value gives Val 0 and the form closes without any prompt.
                flDirty()
                WaitTicker(10)
                If Val(flashDirty) > 0 Then
                    ' Yes, No and Cancel lead three ways: No restores the controller from flash,
                    ' Cancel keeps the form open, and Yes (the Else branch) writes flash if the
                    ' write count allows.
                    Dim MessageResponse As DialogResult = MessageBox.Show(vbCrLf & "Changes Made HAVE NOT Been Saved To Flash." & vbCrLf & vbCrLf & vbCrLf & "Save Changes To Flash?",
                               "UPDATE FLASH", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning)
                    If MessageResponse = Windows.Forms.DialogResult.No Then
                        ' After the restore, flDirty is called again and a longer wait follows
                        ' before the message is shown.
                        Write_flshRest()
                        WaitTicker(10)
                        flDirty()
                        WaitTicker(200)
                        openMessageForm("CURRENT CHANGES WERE NOT SAVED. CONTROLLER RESET FROM FLASH", Nothing, "")
                    ElseIf MessageResponse = Windows.Forms.DialogResult.Cancel Then
                        ' Cancelling undoes the stop above: timers and polling restart, and
                        ' WindowClosing ends up False at the bottom so Activated can restart them
                        ' later too.
                        e.Cancel = True
                        tmrPollForActiveData.Enabled = True
                        tmrUpdateData.Enabled = True
                        tmrUpdateStripChart.Enabled = True
                        PollForData = True
                    Else
                        flshCnt()
                        WaitTicker(10)
                        ' Writes only while FlashCount is below 9999, so 9998 still writes and
                        ' 9999 shows the critical message with nothing written; a non-numeric
                        ' count gives Val 0 and writes.
                        If Val(FlashCount) < 9999 Then
                            Write_flshWrite()
                            WaitTicker(10)
                            flDirty()
                            WaitTicker(200)
                            openMessageForm("Changes Saved, Flash Updated", Nothing, "")
                        Else
                            openMessageForm("The Number Of Controller Flash Writes Has Been Exceeded", PublicMessageOptions.CRITICAL, "FLASH WRITES EXCEEDED")
                        End If
                    End If
                End If

                ' Skipped when the close was cancelled, so a cancelled close leaves the Bluetooth
                ' link up; the click handler is called directly with Nothing for both arguments.
                If e.Cancel = False And frmCommunications.BleUserStatus = True Then
                    frmCommunications.btnBluetoothDisconnect_Click(Nothing, Nothing)
                End If
            End If
        Catch ex As Exception
            ' Without DebugModeVFlag the exception is swallowed, and the close continues unless
            ' e.Cancel was already set before the failure.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
        ' WindowClosing records whether the form is really closing; Activated reads it so a
        ' closing form does not restart its timers.
        WindowClosing = Not e.Cancel
    End Sub

    Private Sub frmAVC_Main_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Stops the timers again because a forced close skips the stop in FormClosing.
            tmrPollForActiveData.Enabled = False
            tmrUpdateData.Enabled = False
            tmrUpdateStripChart.Enabled = False
            WaitTicker(10)
            ' Unlike Deactivate, this saves any changed layout even after UserDashboard is True.
            If DashboardConfigurationChanged Then SaveDashboard()
            ' Camera choices, visibility and picture box bounds are copied into settings and
            ' written with one Save call, which also persists the band colours chosen in this
            ' session.
            My.Settings.Camera1Index = cam1Index
            My.Settings.Camera2Index = cam2Index
            My.Settings.Camera1Hide = cam1Hidden
            My.Settings.Camera2Hide = cam2Hidden
            My.Settings.Camera1Position = pbCam1.Location
            My.Settings.Camera1Size = pbCam1.Size
            My.Settings.Camera2Position = pbCam2.Location
            My.Settings.Camera2Size = pbCam2.Size
            My.Settings.Save()

            ' Hands control back to frmCommunications: its port text is cleared, its command
            ' buttons and main-screen menu items are disabled, this form is hidden and
            ' frmCommunications is shown.
            frmCommunications.cmboComPort.Text = Nothing
            frmCommunications.gbCommandButtons.Enabled = False
            frmCommunications.MainDisplayToolStripMenuItem.Enabled = False
            frmCommunications.AllParametersToolStripMenuItem.Enabled = False
            Visible = False
            frmCommunications.Visible = True
            ' Cleared so the next close of this form goes through the flash prompt again.
            ForceCloseFromMainUI = False
            WaitTicker(75)
        Catch ex As Exception
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

#End Region

#Region "Movable Panels"

    Private Function SavedPanels() As Panel()
        ' The same eight panels as the drag handlers and SaveDashboard;
        ' ClosedGaugeSelection_ItemClicked searches only this list, so a panel missing here cannot
        ' be restored from the menu.
        Return {PanelAirflowVolume, Panel11, Panel1, PanelAirflowSetpoint, PanelControlOutput, PanelValvePosition, PanelAirflowOutput, PanelAlarmControl}
    End Function

    ''' <summary>
    ''' Writes each panel's location and visibility and the form size, then saves. Setting
    ''' UserDashboard True stops Deactivate from saving again, and clearing
    ''' DashboardConfigurationChanged means only later edits trigger another save.
    ''' </summary>
    Private Sub SaveDashboard()
        My.Settings.PanelAirflowVolumeLocation = PanelAirflowVolume.Location
        My.Settings.Panel11Location = Panel11.Location
        My.Settings.Panel1Location = Panel1.Location
        My.Settings.PanelAirflowSetpointLocation = PanelAirflowSetpoint.Location
        My.Settings.PanelControlOutputLocation = PanelControlOutput.Location
        My.Settings.PanelValvePositionLocation = PanelValvePosition.Location
        My.Settings.PanelAirflowOutputLocation = PanelAirflowOutput.Location
        My.Settings.PanelAlarmControlLocation = PanelAlarmControl.Location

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
        My.Settings.UserDashboard = True
        My.Settings.Save()
        DashboardConfigurationChanged = False
    End Sub

    Private Sub Panel_MouseDown(sender As Object, e As MouseEventArgs) Handles PanelAirflowVolume.MouseDown, Panel11.MouseDown, Panel1.MouseDown,
        PanelAirflowSetpoint.MouseDown, PanelControlOutput.MouseDown, PanelValvePosition.MouseDown, PanelAirflowOutput.MouseDown, PanelAlarmControl.MouseDown
        ' Only the left button starts a drag. e.Location is in the panel's own coordinates, so
        ' PanelGrabbed is the cursor's offset inside the panel; BringToFront keeps the dragged
        ' panel above overlapping ones.
        If e.Button = MouseButtons.Left Then
            PanelCaptured = True
            PanelGrabbed = e.Location
            DirectCast(sender, Panel).BringToFront()
        End If
    End Sub

    Private Sub Panel_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelAirflowVolume.MouseMove, Panel11.MouseMove, Panel1.MouseMove,
        PanelAirflowSetpoint.MouseMove, PanelControlOutput.MouseMove, PanelValvePosition.MouseMove, PanelAirflowOutput.MouseMove, PanelAlarmControl.MouseMove
        If PanelCaptured And e.Button = MouseButtons.Left Then
            Dim p As Panel = DirectCast(sender, Panel)
            ' New position is old position plus cursor movement from the grab point: a panel at
            ' (100, 50) grabbed at (10, 10) with the cursor now at (25, 4) moves to (115, 44).
            ' Math.Max stops it at the left and top edges only.
            p.Location = New Point(Math.Max(0, p.Left + e.X - PanelGrabbed.X), Math.Max(0, p.Top + e.Y - PanelGrabbed.Y))
            DashboardConfigurationChanged = True
        End If
    End Sub

    Private Sub Panel_MouseUp(sender As Object, e As MouseEventArgs) Handles PanelAirflowVolume.MouseUp, Panel11.MouseUp, Panel1.MouseUp,
        PanelAirflowSetpoint.MouseUp, PanelControlOutput.MouseUp, PanelValvePosition.MouseUp, PanelAirflowOutput.MouseUp, PanelAlarmControl.MouseUp
        ' Releasing any button on a panel ends the drag.
        PanelCaptured = False
    End Sub

    Private Sub CloseGauge_Click(sender As Object, e As EventArgs) Handles CloseValvePositionGauge.Click, CloseAirflowOutputGauge.Click
        ' The close buttons sit directly on their panels, so Parent is the panel to hide.
        Dim p As Control = DirectCast(sender, Control).Parent
        p.Visible = False
        ' The menu item gets the panel's Name as both text and Name, which
        ' ClosedGaugeSelection_ItemClicked matches against SavedPanels. GaugeMinCount follows the
        ' item count so the data timer shows RecalGauges while any panel is closed.
        ClosedGaugeSelection.Items.Add(p.Name).Name = p.Name
        GaugeMinCount = ClosedGaugeSelection.Items.Count
        DashboardConfigurationChanged = True
    End Sub

    Private Sub RecalGauges_Click(sender As Object, e As EventArgs) Handles RecalGauges.Click
        ' Opens the closed-gauge menu just below the RecalGauges button.
        ClosedGaugeSelection.Show(RecalGauges, New Point(0, RecalGauges.Height))
    End Sub

    Private Sub ClosedGaugeSelection_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles ClosedGaugeSelection.ItemClicked
        For Each p As Panel In SavedPanels()
            ' Matching is by control Name, the same string stored when the panel was closed.
            If p.Name = e.ClickedItem.Name Then
                p.Visible = True
                p.BringToFront()
            End If
        Next
        ' The item is removed even if no panel matched; the new count lets the next data tick hide
        ' RecalGauges once none are left.
        ClosedGaugeSelection.Items.Remove(e.ClickedItem)
        GaugeMinCount = ClosedGaugeSelection.Items.Count
        DashboardConfigurationChanged = True
    End Sub

#End Region

#Region "Gauge Band Colors"

    Private Function DefaultColor(SettingName As String) As Color
        ' Looks up the setting's declared default string and converts it with the Color type
        ' converter using invariant culture, so the result does not depend on the user's regional
        ' settings.
        Return CType(TypeDescriptor.GetConverter(GetType(Color)).ConvertFromInvariantString(CStr(My.Settings.Properties(SettingName).DefaultValue)), Color)
    End Function

    Private Function PickColor(Current As Color) As Color
        Using dlg As New ColorDialog
            dlg.Color = Current
            ' Returns the picked colour only on OK; cancelling returns Current unchanged, and
            ' Using disposes the dialog either way.
            If dlg.ShowDialog() = DialogResult.OK Then Return dlg.Color
        End Using
        Return Current
    End Function

    Private Sub CFMAlarmBandColorSelect_Click(sender As Object, e As EventArgs) Handles CFMAlarmBandColorSelect.Click
        ' Each Select/Default pair updates the field the data timer draws with and the matching
        ' setting; the settings reach disk only when My.Settings.Save runs, as in FormClosed.
        CfmHiLoAlarmBandColor = PickColor(CfmHiLoAlarmBandColor)
        My.Settings.CfmHiLoAlarmBandColorSelect = CfmHiLoAlarmBandColor
    End Sub

    Private Sub CFMAlarmBandColorDefault_Click(sender As Object, e As EventArgs) Handles CFMAlarmBandColorDefault.Click
        CfmHiLoAlarmBandColor = DefaultColor("CfmHiLoAlarmBandColorSelect")
        My.Settings.CfmHiLoAlarmBandColorSelect = CfmHiLoAlarmBandColor
    End Sub

    Private Sub SetpointDeviationBandColorSelect_Click(sender As Object, e As EventArgs) Handles SetpointDeviationBandColorSelect.Click
        SetpointDeviationAlarmColor = PickColor(SetpointDeviationAlarmColor)
        My.Settings.SetpointDeviationAlarmColorSelect = SetpointDeviationAlarmColor
    End Sub

    Private Sub SetpointDeviationBandColorDefault_Click(sender As Object, e As EventArgs) Handles SetpointDeviationBandColorDefault.Click
        SetpointDeviationAlarmColor = DefaultColor("SetpointDeviationAlarmColorSelect")
        My.Settings.SetpointDeviationAlarmColorSelect = SetpointDeviationAlarmColor
    End Sub

    Private Sub SetpointMarkerBandColorSelect_Click(sender As Object, e As EventArgs) Handles SetpointMarkerBandColorSelect.Click
        SetpointMarkerColor = PickColor(SetpointMarkerColor)
        My.Settings.SetpointMarkerColorSelect = SetpointMarkerColor
    End Sub

    Private Sub SetpointMarkerBandColorDefault_Click(sender As Object, e As EventArgs) Handles SetpointMarkerBandColorDefault.Click
        SetpointMarkerColor = DefaultColor("SetpointMarkerColorSelect")
        My.Settings.SetpointMarkerColorSelect = SetpointMarkerColor
    End Sub

    Private Sub NeedleColorSelect_Click(sender As Object, e As EventArgs) Handles SelectToolStripMenuItem.Click
        MainGaugeNeedleOverRangeColor = PickColor(MainGaugeNeedleOverRangeColor)
        My.Settings.MainGaugeNeedleOverRangeColor = MainGaugeNeedleOverRangeColor
    End Sub

    Private Sub NeedleColorDefault_Click(sender As Object, e As EventArgs) Handles DefaultToolStripMenuItem.Click
        MainGaugeNeedleOverRangeColor = DefaultColor("MainGaugeNeedleOverRangeColor")
        My.Settings.MainGaugeNeedleOverRangeColor = MainGaugeNeedleOverRangeColor
    End Sub

    Private Sub DigitalFlowColorSelect_Click(sender As Object, e As EventArgs) Handles SelectToolStripMenuItem1.Click
        MainGaugeDigitalFlowMeasurementOverRangeColor = PickColor(MainGaugeDigitalFlowMeasurementOverRangeColor)
        My.Settings.MainGaugeDigitalFlowMeasurementOverRangeColor = MainGaugeDigitalFlowMeasurementOverRangeColor
    End Sub

    Private Sub DigitalFlowColorDefault_Click(sender As Object, e As EventArgs) Handles DefaultToolStripMenuItem1.Click
        MainGaugeDigitalFlowMeasurementOverRangeColor = DefaultColor("MainGaugeDigitalFlowMeasurementOverRangeColor")
        My.Settings.MainGaugeDigitalFlowMeasurementOverRangeColor = MainGaugeDigitalFlowMeasurementOverRangeColor
    End Sub

    Private Sub DefaultBandColorsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DefaultBandColorsToolStripMenuItem.Click
        ' Calls the five Default handlers in turn, so all band, needle and digital reading colours
        ' return to their declared defaults.
        CFMAlarmBandColorDefault_Click(sender, e)
        SetpointDeviationBandColorDefault_Click(sender, e)
        SetpointMarkerBandColorDefault_Click(sender, e)
        NeedleColorDefault_Click(sender, e)
        DigitalFlowColorDefault_Click(sender, e)
    End Sub

#End Region

#Region "Strip Chart"

    Private Sub tmrUpdateStripChart_Tick(sender As Object, e As EventArgs) Handles tmrUpdateStripChart.Tick
        ' Nothing is appended while Run is unchecked, so the chart freezes rather than clearing.
        If rbStripChartRun.Checked = False Then Exit Sub
        ' Row 0 carries the setpoint and row 1 the measured value, one new column per tick; in
        ' velocity mode the setpoint is ActiveFaceVelocitySetpoint, which the data timer picks
        ' from the digital-input configuration.
        If rbStripChartVel.Checked Then
            Plot1Y(0, 0) = ConvertFpmToUiVelUnits(ActiveFaceVelocitySetpoint)
            Plot1Y(1, 0) = ConvertFpmToUiVelUnits(Val(AVC5_pidFlowFv2))
        Else
            Plot1Y(0, 0) = ConvertCfmToUiUnits(Val(AVC5_pidFflowSetpoint))
            Plot1Y(1, 0) = ConvertCfmToUiUnits(Val(AVC5_pidFflowCfm))
        End If
        Graph1.PlotYAppendMultiple(Plot1Y)
    End Sub

    Private Sub chkAutoYaxisScale_CheckedChanged(sender As Object, e As EventArgs) Handles chkAutoYaxisScale.CheckedChanged
        ' Checking the box shows the min and max labels and fixes the axis to them; unchecking
        ' returns the axis to loose autoscale.
        lblYaxisScaleMax.Visible = chkAutoYaxisScale.Checked
        lblYaxisScaleMin.Visible = chkAutoYaxisScale.Checked
        If chkAutoYaxisScale.Checked Then
            ' If the labels do not form a valid range, for example both empty so Val gives 0 and
            ' 0, they are seeded from the axis's current range rounded to whole numbers.
            If Val(lblYaxisScaleMax.Text) <= Val(lblYaxisScaleMin.Text) Then
                lblYaxisScaleMin.Text = Format(YAxis1.Range.Minimum, "0")
                lblYaxisScaleMax.Text = Format(YAxis1.Range.Maximum, "0")
            End If
            YAxis1.Mode = NationalInstruments.UI.AxisMode.Fixed
            YAxis1.Range = New NationalInstruments.UI.Range(Val(lblYaxisScaleMin.Text), Val(lblYaxisScaleMax.Text))
        Else
            YAxis1.Mode = NationalInstruments.UI.AxisMode.AutoScaleLoose
        End If
        Graph1.Invalidate()
    End Sub

    Private Sub lblYaxisScaleMax_Click(sender As Object, e As EventArgs) Handles lblYaxisScaleMax.Click
        Dim tmp As String = InputBox("Flow Scale Maximum", "Strip Chart", lblYaxisScaleMax.Text)
        ' A new maximum is kept only if it is numeric and above the current minimum; a cancelled
        ' InputBox returns an empty string, which IsNumeric rejects. The check-changed handler is
        ' then rerun to apply the range, which it does only while the box is checked.
        If IsNumeric(tmp) AndAlso Val(tmp) > Val(lblYaxisScaleMin.Text) Then
            lblYaxisScaleMax.Text = tmp
            chkAutoYaxisScale_CheckedChanged(sender, e)
        End If
    End Sub

    Private Sub lblYaxisScaleMin_Click(sender As Object, e As EventArgs) Handles lblYaxisScaleMin.Click
        Dim tmp As String = InputBox("Flow Scale Minimum", "Strip Chart", lblYaxisScaleMin.Text)
        ' Mirrors the maximum editor: the minimum must stay below the current maximum.
        If IsNumeric(tmp) AndAlso Val(tmp) < Val(lblYaxisScaleMax.Text) Then
            lblYaxisScaleMin.Text = tmp
            chkAutoYaxisScale_CheckedChanged(sender, e)
        End If
    End Sub

    Private Sub lblStripChartSeconds_Click(sender As Object, e As EventArgs) Handles lblStripChartSeconds.Click
        Dim tmp As String = InputBox("Strip Chart Seconds", "Strip Chart", lblStripChartSeconds.Text)
        ' At least one second; CInt rounds halves to even, so 2.5 becomes 2 and 3.5 becomes 4, and
        ' the X axis then runs from 0 to that count.
        If IsNumeric(tmp) AndAlso Val(tmp) >= 1 Then
            lblStripChartSeconds.Text = CStr(CInt(Val(tmp)))
            XAxis1.Range = New NationalInstruments.UI.Range(0, CInt(Val(tmp)))
            Graph1.Invalidate()
        End If
    End Sub

#End Region

#Region "Dialogs"

    Private Sub cmdAirflowSetpointSource_Click(sender As Object, e As EventArgs) Handles cmdAirflowSetpointSource.Click, lblDisplaySetpoint.DoubleClick, GaugeControlSetpoint.DoubleClick
        ' These handlers open a dialog by form name through ShowUiWindow and store the result in
        ' windowReturn; several controls share one handler through its Handles list.
        windowReturn = ShowUiWindow("frmAVC_SelectSetpointInput", 0, 0)
    End Sub

    Private Sub cmdConfigAlarms_Click(sender As Object, e As EventArgs) Handles cmdConfigAlarms.Click, PanelAlarmControl.DoubleClick, Panel2.DoubleClick,
        pbAlarmRelayStateCo.DoubleClick, pbAlarmRelayStateOc.DoubleClick, pbCfmLEDblack.DoubleClick, pbCfmLEDgreen.DoubleClick, pbCfmLEDred.DoubleClick
        windowReturn = ShowUiWindow("frmAVC_Alarms", 0, 0)
    End Sub

    Private Sub switchAlarm_MouseUp(sender As Object, e As MouseEventArgs) Handles switchAlarm.MouseUp
        windowReturn = ShowUiWindow("frmAVC_Alarms", 0, 0)
    End Sub

    Private Sub cmdControlOutputOverride_Click(sender As Object, e As EventArgs) Handles cmdControlOutputOverride.Click
        windowReturn = ShowUiWindow("frmAVC_Actuator", 1, 0)
    End Sub

    Private Sub cmdAirflowOutputConfig_Click(sender As Object, e As EventArgs) Handles cmdAirflowOutputConfig.Click
        ' The AoConfig form is opened with the argument pair (0, 1) here, (0, 0) for output 1 and
        ' (1, 0) for output 2.
        windowReturn = ShowUiWindow("frmAVC_AoConfig", 0, 1)
    End Sub

    Private Sub cmdAnalogOutput1Config_Click(sender As Object, e As EventArgs) Handles cmdAnalogOutput1Config.Click, ConfigureSourceToolStripMenuItem.Click
        windowReturn = ShowUiWindow("frmAVC_AoConfig", 0, 0)
    End Sub

    Private Sub cmdAnalogOutput2Config_Click(sender As Object, e As EventArgs) Handles cmdAnalogOutput2Config.Click, ConfigureSourceToolStripMenuItem1.Click
        windowReturn = ShowUiWindow("frmAVC_AoConfig", 1, 0)
    End Sub

    Private Sub ConfigureFumehoodTypeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConfigureFumehoodTypeToolStripMenuItem.Click
        windowReturn = ShowUiWindow("frmAVC_ConfigureFumehoodType", 0, 0)
    End Sub

    Private Sub CalibrateSashInputToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CalibrateSashInputToolStripMenuItem.Click
        windowReturn = ShowUiWindow("frmAVC_CalibrateSash", 0, 0)
    End Sub

    Private Sub ConfigureControlSetpointsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConfigureControlSetpointsToolStripMenuItem.Click, lblDisplayFVSetpoint.DoubleClick
        windowReturn = ShowUiWindow("frmAVC_ConfigureControlSetpoints", 0, 0)
    End Sub

    Private Sub ConfigurePurgeModeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConfigurePurgeModeToolStripMenuItem.Click
        windowReturn = ShowUiWindow("frmAVC_ConfigurePurgeMode", 0, 0)
    End Sub

    Private Sub ConfigureAlarmsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConfigureAlarmsToolStripMenuItem.Click
        windowReturn = ShowUiWindow("frmAVC_ConfigureAlarms", 0, 0)
    End Sub

    Private Sub Label9_DoubleClick(sender As Object, e As EventArgs) Handles Label9.DoubleClick, Label25.DoubleClick
        windowReturn = ShowUiWindow("frmAVC_UnitsSelect", 0, 0)
    End Sub

    Private Sub lblPriorityLevelRelinquished_DoubleClick(sender As Object, e As EventArgs) Handles lblPriorityLevelRelinquished.DoubleClick
        windowReturn = ShowUiWindow("frmAVC_BACnetCommunicationsTools", 0, 0)
    End Sub

    Private Sub lblHibernateModeActiveWarning_DoubleClick(sender As Object, e As EventArgs) Handles lblHibernateModeActiveWarning.DoubleClick
        windowReturn = ShowUiWindow("frmAVC_DiConfig", 0, 0)
    End Sub

    Private Sub Label17_Click(sender As Object, e As EventArgs) Handles Label17.Click
        ' Label17 is shown by the data timer while flashDirty is above zero, so clicking it is the
        ' shortcut to SaveToFlash.
        SaveToFlash()
    End Sub

    Private Sub Label18_Click(sender As Object, e As EventArgs) Handles Label18.Click
        ' Hidden only until the next data tick, which sets Label18 visible again while AVC_reboot
        ' stays above 1.
        Label18.Visible = False
    End Sub

    Private Sub lblDemoMode_Click(sender As Object, e As EventArgs) Handles lblDemoMode.Click
        CallButtomCommand("demoMode")
    End Sub

    Private Sub ResetCameraSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ResetCameraSettingsToolStripMenuItem.Click
        ' Each camera setting is set back to its declared default by converting the default string
        ' with the converter for that property's own type; the fields are then copied from
        ' settings and the cameras reloaded. Nothing is saved here.
        For Each name As String In {"Camera1Index", "Camera1Position", "Camera1Size", "Camera1Hide", "Camera2Index", "Camera2Position", "Camera2Size", "Camera2Hide"}
            My.Settings(name) = TypeDescriptor.GetConverter(My.Settings.Properties(name).PropertyType).ConvertFromInvariantString(CStr(My.Settings.Properties(name).DefaultValue))
        Next
        Cam1Position = My.Settings.Camera1Position
        cam1Size = My.Settings.Camera1Size
        Cam2Position = My.Settings.Camera2Position
        cam2Size = My.Settings.Camera2Size
        cam1Hidden = My.Settings.Camera1Hide
        cam2Hidden = My.Settings.Camera2Hide
        cam1Index = My.Settings.Camera1Index
        cam2Index = My.Settings.Camera2Index
        loadCameras(cam1Index, cam2Index)
    End Sub

    Private Sub SupressMessagesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SupressMessagesToolStripMenuItem.Click
        frmCommunications.chkDebugMode.CheckState = SupressMessagesToolStripMenuItem.CheckState
        ' The CheckState converts to Boolean: Unchecked gives False, while Checked and
        ' Indeterminate both give True.
        DebugModeFlag = SupressMessagesToolStripMenuItem.CheckState
    End Sub

    Private Sub tscbCommPortSelect_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tscbCommPortSelect.SelectedIndexChanged
        ' Mirrors the toolbar port choice into frmCommunications' device list.
        frmCommunications.lbUSBDevices.SelectedItem = tscbCommPortSelect.SelectedItem
    End Sub

    Private Sub tsbConnect_Click(sender As Object, e As EventArgs) Handles tsbConnect.Click
        OpenCommPort()
    End Sub

#End Region

#Region "Edit Boxes"

    Private Sub lblSetpointSource_TextChanged(sender As Object, e As EventArgs) Handles lblSetpointSource.TextChanged
        ' OkTc flags decide whether the data timer may overwrite an edit box from the device.
        ' OkTc(0) becomes True whenever the setpoint source text changes, which the data timer
        ' rewrites in modes 0 to 3; nothing here sets it False.
        OkTc(0) = True
    End Sub

    Private Sub txtControlDeadband_GotFocus(sender As Object, e As EventArgs) Handles txtControlDeadband.GotFocus, txtControlDeadband.MouseClick
        ' While the deadband box has focus, OkTc(1) is False so the data timer leaves the user's
        ' typing alone; LostFocus lets it refresh again.
        OkTc(1) = False
    End Sub

    Private Sub txtControlDeadband_LostFocus(sender As Object, e As EventArgs) Handles txtControlDeadband.LostFocus
        OkTc(1) = True
    End Sub

    Private Sub txtPidD_GotFocus(sender As Object, e As EventArgs) Handles txtPidD.GotFocus, txtPidD.MouseClick
        ' Same focus guard for the derivative box, using OkTc(4).
        OkTc(4) = False
    End Sub

    Private Sub txtPidD_LostFocus(sender As Object, e As EventArgs) Handles txtPidD.LostFocus
        OkTc(4) = True
    End Sub

    Private Sub txtNumeric_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtControlDeadband.KeyPress, txtPidD.KeyPress
        ' Only digits, Enter (13) and Backspace (8) get through; any other key, including a
        ' decimal point or minus sign, beeps and is discarded because such a single character is
        ' not numeric.
        If (Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8) AndAlso Not IsNumeric(e.KeyChar) Then
            Beep()
            e.Handled = True
        End If
    End Sub

    Private Sub txtFilterPercent_KeyUp(sender As Object, e As KeyEventArgs) Handles txtFilterPercent.KeyUp
        ' On Enter the entry becomes its absolute value with two decimals: -0.1 becomes 0.10, and
        ' text that is not numeric becomes 0.00. The data timer compares this value directly with
        ' the velocity error fraction.
        If e.KeyCode = Keys.Enter Then txtFilterPercent.Text = Format(Math.Abs(Val(txtFilterPercent.Text)), "0.00")
    End Sub

#End Region

End Class
