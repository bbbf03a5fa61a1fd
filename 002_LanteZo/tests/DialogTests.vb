Imports System.Reflection
Imports System.Windows.Forms
Imports App = LanteZo.My
Imports LanteZo
Imports Xunit

Public Class DialogTests
    Const PortName As String = "/dev/ttyUSB35"

    ' Dialogs opened from the controller dashboard show the device's values, write a change back
    ' that shows again after a refresh, and give the program's own message for a value it checks;
    ' factory defaults from System Utilities close the dashboard for a reconnect.
    <Fact>
    Public Sub ControllerDialogsReadWriteAndCheckValues()
        Using d As New Device("controller.avc6", PortName)
            ' The actuator fault alarm is at 25 % and the actuator in manual override at 30 %.
            d.SetValues("actLimit=0,100,25,30", "actOvr=1,30")
            Dim main = Connect(d)
            ' With this setting off, the dialogs stay open after an update, so the same form can
            ' be checked again after each write.
            App.MySettings.Default.CloseWindowAfterUpdate = False

            Dialog(Of frmAVC_Airflow)(Sub() main.AirflowToolStripMenuItem1.PerformClick(),
                Sub(f)
                    Assert.Equal(1000, Val(f.txtCh1HighCfm.Text))
                    Assert.Equal(1500, Val(f.txtSensorPair1FullScaleCfm.Text))
                    ' Type raises the key events, after which an edited box shows yellow.
                    Type(f.txtCh1HighCfm, "1100")
                    Assert.Equal(Drawing.Color.Yellow, f.txtCh1HighCfm.BackColor)
                    f.cmdUpdateControllerView.PerformClick()
                    Assert.Equal(1100, Val(f.txtCh1HighCfm.Text))
                    ' The new high point is read straight from the device, so the check is on what
                    ' was written rather than on the box.
                    Assert.Contains(",1100", CStr(App.MyProject.Forms.frmCommunications.PollData("cfmCal=0", "cfmCal=0")))
                    ' An empty full scale fails the form's own check, and its message text lands
                    ' in Questions.
                    Type(f.txtSensorPair1FullScaleCfm, "")
                    f.cmdUpdateControllerView.PerformClick()
                    Assert.Contains("AVC Full Scale must be greater than the High CFM Calibration Point", Questions)
                End Sub)

            Dialog(Of frmAVC_SelectSetpointInput)(Sub() main.cmdAirflowSetpointSource.PerformClick(),
                Sub(f)
                    ' The sample starts on the dry-contact input, and switching to analog swaps
                    ' the two panels. A low of 900 above a high of 100 must then be refused.
                    Assert.True(f.rbDryContactInput.Checked)
                    Assert.True(f.pnlDigitalInputs.Visible)
                    f.rbAnalogInput.Checked = True
                    Assert.True(f.pnlAnalogInput.Visible)
                    Assert.False(f.pnlDigitalInputs.Visible)
                    f.txtEuLow.Text = "900"
                    f.txtEuHigh.Text = "100"
                    f.UpdateController.PerformClick()
                    Assert.Contains("The Airflow Volume Min Airflow setting must be less than Airflow Volume Max Airflow setting", Questions)
                End Sub)
            Dialog(Of frmAVC_Alarms)(Sub() main.cmdConfigAlarms.PerformClick(),
                Sub(f)
                    Assert.Equal(1200, Val(f.txtFlowAlarmUpperThreshold.Text))
                    Assert.Equal("Relay Not Energized", f.cmboFlowAlarmPolarity.Text)
                    Assert.Equal("25", f.txtActuatorFaultDev.Text)
                    Type(f.txtFlowAlarmUpperThreshold, "1300")
                    f.cmdUpdateController.PerformClick()
                    Assert.Contains(",1300,0,", CStr(App.MyProject.Forms.frmCommunications.PollData("cfmAlrm", "cfmAlrm=")))
                    ' Writing the alarms must leave the actuator limits set at the start
                    ' untouched.
                    Assert.Equal("actLimit=0,100,25,30", Ask("actLimit"))
                    f.RefreshToolStripMenuItem.PerformClick()
                    Assert.Equal(1300, Val(f.txtFlowAlarmUpperThreshold.Text))
                    ' An empty deviation percent goes out as no band, and polling is back after the write
                    ' (the actuator fault goes back to the sample's 10 % for the PID write below).
                    Type(f.txtActuatorFaultDev, "10")
                    Type(f.txtDevAlarmPercentSetPoint, "")
                    f.cmdUpdateController.PerformClick()
                    Assert.False(DisableControllerDataRequests)
                    Assert.True(AutopollEnable)
                    Assert.Equal("devAlrm=10,10,0,0,0,1,0", Ask("devAlrm"))
                End Sub)
            ' In manual override a typed percent stays through Refresh until Cancel.
            Dialog(Of frmAVC_Actuator)(Sub() main.cmdControlOutputOverride.PerformClick(),
                Sub(f)
                    Assert.Equal("30", f.txtActuatorOverridePercent.Text)
                    Type(f.txtActuatorOverridePercent, "55")
                    ' In override, a typed 55 survives Refresh, while Update Screen reloads the
                    ' device's 30 and clears the edit colour.
                    f.RefreshToolStripMenuItem.PerformClick()
                    Assert.Equal("55", f.txtActuatorOverridePercent.Text)
                    f.cmdUpdateScreen.PerformClick()
                    Assert.Equal("30", f.txtActuatorOverridePercent.Text)
                    Assert.Equal(Drawing.Color.White, f.txtActuatorOverridePercent.BackColor)
                    ' An edited limit is written with the override, then set back for the PID dialog below.
                    Type(f.txtActuatorMaxControlOut, "90")
                    f.cmdUpdateController.PerformClick()
                    ' The third field, 10, is the fault percent the alarms dialog wrote. The
                    ' maximum goes back to 100 so the PID dialog starts from that limit.
                    Assert.Equal("actLimit=0,90,10,30", Ask("actLimit"))
                    Type(f.txtActuatorMaxControlOut, "100")
                    f.cmdUpdateController.PerformClick()
                End Sub)
            ' After a calibration step the window shows the valve position the device measures again.
            Dialog(Of frmAVC_ActuatorPositionFeedbackAdjust)(Sub() main.ActuatorToolStripMenuItem.PerformClick(),
                Sub(f)
                    ' Under Xvfb no window manager activates the window, and activation starts its position timer.
                    GetType(Form).GetMethod("OnActivated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {EventArgs.Empty})
                    f.btnCalibrateOpenPosition.PerformClick()
                    f.btnRaiseMaximumVoltageSetting.PerformClick()
                    ' The device now reports 20.0 %, and the label must follow within 10 s. The
                    ' form's timer is then stopped so it cannot change the label before the
                    ' assertion.
                    d.SetValues("aiPoll=4,1000,20.0")
                    WaitFor(Function() f.lblValvePosition.Text = "20.0 %", 10000)
                    f.tmrUpdateData.Stop()
                    Assert.Equal("20.0 %", f.lblValvePosition.Text)
                End Sub)
            ' Shows all gauge panels first, so the airflow output button is on screen to be
            ' clicked.
            main.ResetGaugesToolStripMenuItem.PerformClick()
            Dialog(Of frmAVC_AoConfig)(Sub() main.cmdAirflowOutputConfig.PerformClick(),
                Sub(f)
                    Assert.Equal("CFM", f.Label16.Text)
                    Assert.False(f.PanelAoConfigConfigParms1.Visible)
                End Sub)
            ' Closing the dialog must leave dashboard polling on.
            Assert.True(PollForData)
            Dialog(Of frmAVC_AoConfig)(Sub() main.cmdAnalogOutput1Config.PerformClick(),
                Sub(f)
                    ' These fields fill from device replies after the form opens, hence the waits.
                    WaitFor(Function() f.txtAnalogOutput1FullScaleOutput.Text = "1200")
                    Assert.Equal("4-20mA", f.cmboAnalogOutput1ModeInEnglish.Text)
                    WaitFor(Function() f.lblActiveOutput1.Text.EndsWith(" mA"))
                    Assert.Equal("4.00 mA", f.lblActiveOutput1.Text)
                    Type(f.txtAnalogOutput1FullScaleOutput, "1300")
                    f.cmdUpdateController.PerformClick()
                    ' The dialog's output timer is stopped before the direct PollData read, so its
                    ' ticks cannot meet that read.
                    f.tmrActiveOutput.Stop()
                    Assert.Contains("aoScale=1,1300,", CStr(App.MyProject.Forms.frmCommunications.PollData("aoScale", "aoScale=1")))
                    f.RefreshScreenToolStripMenuItem.PerformClick()
                    Assert.Equal("1300", f.txtAnalogOutput1FullScaleOutput.Text)
                    ' A second write keeps the device's second face-velocity filter flag in filtc.
                    Type(f.txtAnalogOutput1FullScaleOutput, "1200")
                    f.cmdUpdateController.PerformClick()
                    Assert.Equal("filtc=0.25,0.25,0.25,0.25,0.25,0.25,0", Ask("filtc"))
                End Sub)
            ' A filter below the sliders' 5 % shows at that limit, and the filters after it show the device's values.
            d.SetValues("filtc=0.02,0.40,0.25,0.25,0.25,0.25,0")
            Dialog(Of frmAVC_DisplayAndIoFilters)(Sub() main.DisplayValueFiltersToolStripMenuItem.PerformClick(),
                Sub(f)
                    ' The expected labels are 100 minus the filter in percent: 0.40 shows 60 %,
                    ' and 0.02, raised to the 0.05 floor, shows 95 %.
                    Assert.Equal("60%", f.lblfiltc_analog_out_cfm.Text)
                    Assert.Equal("95%", f.lblfiltc_displayed_cfm.Text)
                End Sub)
            Dialog(Of frmAVC_CfmAdjust)(Sub() main.VolumeMeasurementAdjustToolStripMenuItem1.PerformClick(),
                Sub(f)
                    Assert.Equal("5", f.txtCfmAdjust.Text)
                    Type(f.txtCfmAdjust, "7")
                    f.cmdUpdateController.PerformClick()
                    ' The percent goes out as a fraction, 7 as .07, while the second value stays
                    ' .05.
                    Assert.Contains("adjCfm=.07,.05", CStr(App.MyProject.Forms.frmCommunications.PollData("adjCfm", "adjCfm=")))
                    Assert.Equal("7", f.txtCfmAdjust.Text)
                End Sub)
            Dialog(Of frmAVC_Identification)(Sub() main.ControllerIdentificationToolStripMenuItem.PerformClick(),
                Sub(f)
                    Assert.Equal("VLV-A101", f.txtValve1Id.Text)
                    Assert.Equal("FH-101", f.txtTagName.Text)
                    Type(f.txtValve1Id, "VLV-C101")
                    f.cmdUpdateController.PerformClick()
                    Assert.Equal("vlvId=1,VLV-C101", CStr(App.MyProject.Forms.frmCommunications.PollData("vlvId", "vlvId=1")))
                    ' Writing the valve id must leave the units record as it was.
                    Assert.Equal("flUnits=0,0,0,0,0", Ask("flUnits"))
                    f.RefreshToolStripMenuItem.PerformClick()
                    Assert.Equal("VLV-C101", f.txtValve1Id.Text)
                End Sub)
            Dialog(Of frmAVC_PIDControlInput)(Sub() main.AirflowVolumeControlToolStripMenuItem.PerformClick(),
                Sub(f)
                    Assert.Equal("80", f.txtPidP.Text)
                    Assert.Equal("100", f.txtUpperLimit.Text)
                    Type(f.txtPidP, "90")
                    Type(f.txtControlDeadband, "5")
                    Type(f.txtUpperLimit, "95")
                    f.cmdUpdateController.PerformClick()
                    ' P 90 goes out as .9 and the deadband 5 as .05. The upper limit 95 lands in
                    ' the actuator limits, beside the fault 10 written earlier.
                    Assert.Equal("flPid=.9,.2,0,0,.05,8,50", Ask("flPid"))
                    Assert.Equal("actLimit=0,95,10,30", Ask("actLimit"))
                    f.RefreshScreenData()
                    Assert.Equal("90", f.txtPidP.Text)
                    Assert.Equal("95", f.txtUpperLimit.Text)
                End Sub)
            Dialog(Of frmAVC_BACnetCommunicationsTools)(Sub() main.BACnetCommunicationsToolStripMenuItem.PerformClick(),
                Sub(f)
                    Assert.Equal("12012", f.txtbacDevId.Text)
                    Type(f.txtbacDevId, "12013")
                    Type(f.txtbacDevObjName, "AVC-0013")
                    f.txtRelinquish.Checked = True
                    ' Questions is cleared so Single sees only this update's question.
                    Questions.Clear()
                    f.cmdUpdateController.PerformClick()
                    Assert.Contains("The BACnet Device Object Instance Number will be changed from 12012 to 12013", Questions.Single())
                    Assert.Equal("bacDevId=12013", Ask("bacDevId"))
                    Assert.Equal("bacBaud=38400,AVC-0013,Fume Hood 101", Ask("bacBaud"))
                    ' With Relinquish checked, the 8 the PID dialog wrote comes back as -8.
                    Assert.Equal("flPid=.9,.2,0,0,.05,-8,50", Ask("flPid"))
                End Sub)
            Dialog(Of frmAVC_Airflow)(Sub() main.AirflowToolStripMenuItem1.PerformClick(),
                Sub(a)
                    a.csmConfigLFECLowThresholdValues.PerformClick()
                    Dim f = App.MyProject.Forms.frmLFECLowThresholdConfig
                    ' The threshold form fills after it opens, so the test waits for its first
                    ' value.
                    WaitFor(Function() f.txtSensor1_2LfecOnAt.Text <> "")
                    Assert.Equal("2", f.txtSensor1_2LfecOnAt.Text)
                    Type(f.txtSensor1_2LfecOnAt, "2.5")
                    f.cmdUpdateControllerView.PerformClick()
                    Assert.Equal("lfecCut=1.5,2.5,1.5,2,10,5", Ask("lfecCut"))
                    f.RefreshScreen.PerformClick()
                    Assert.Equal("2.5", f.txtSensor1_2LfecOnAt.Text)
                    ' The reply's "." is the decimal point whatever the culture.
                    Dim culture = Threading.Thread.CurrentThread.CurrentCulture
                    ' Under de-DE a comma is the decimal separator, so a culture-bound parse would
                    ' misread "2.5". The culture is restored in Finally even if Refresh throws.
                    Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
                    Try
                        f.RefreshScreen.PerformClick()
                    Finally
                        Threading.Thread.CurrentThread.CurrentCulture = culture
                    End Try
                    Assert.Equal(2.5, LFECCutEnable1_2)
                    f.Close()
                End Sub)
            Dialog(Of frmAVC_System)(Sub() main.SystemUtilitiesToolStripMenuItem.PerformClick(),
                Sub(f)
                    Questions.Clear()
                    f.cmdSaveAllParms.PerformClick()
                    ' Pump gives the confirmation and the result message time to come up and be
                    ' answered; the two texts must arrive in this order.
                    Modal.Pump(500)
                    Assert.Equal({"Save Controller Memory to Flash", "Controller Memory Saved to Flash"}, Questions)
                    Assert.Equal("flshCnt=28", CStr(App.MyProject.Forms.frmCommunications.PollData("flshCnt", "flshCnt=")))
                    ' Ask is given a full record as the request here, which puts 1500 into the
                    ' device's memory. Restore must then bring back the 1300 saved to flash just
                    ' before.
                    Ask("cfmAlrm", "cfmAlrm=10,10,200,1500,0,1,0")
                    Questions.Clear()
                    f.cmdRestoreOperatingParms.PerformClick()
                    Modal.Pump(500)
                    Assert.Equal({"Restore Controller Memory from Flash?", "Controller Memory Restored from Flash"}, Questions)
                    Assert.Contains(",1300,", Ask("cfmAlrm"))
                End Sub)
            ' A fume hood: the setpoint source sends the chosen sash mode, a blank sash size as 0,
            ' row 2's own face-velocity alarm record and rows 1 and 3 their own sash lower limits.
            d.SetValues("avSet=3,10,300", "vavCfg=1,sashalrm,10,10,7,18,1,0", "vavCfg=3,sashalrm,10,10,9,18,0,0")
            ' The fume-hood values must be polled in before the dialog opens, or it would show the
            ' old mode.
            WaitFor(Function() Val(AVC5_avSet1_Mode) = 3)
            Dialog(Of frmAVC_SelectSetpointInput)(Sub() main.cmdAirflowSetpointSource.PerformClick(),
                Sub(f)
                    Assert.True(f.rbFumehoodMode.Checked)
                    f.rbVertSash.Checked = True
                    f.txtAirfoilSlotHeight.Text = ""
                    f.UpdateController.PerformClick()
                    Dim sash = Ask("sashDef").Split(","c)
                    Assert.Equal({"0", "1"}, {sash(2), sash(6)})
                    ' The second argument is the request text, so each row is asked for
                    ' separately. Row 2's reply has a space after the equals sign.
                    Assert.StartsWith("vavCfg= 2,60,", Ask("vavCfg", "vavCfg=2"))
                    Assert.Equal("7", Ask("vavCfg", "vavCfg=1").Split(","c)(26))
                    Assert.Equal("9", Ask("vavCfg", "vavCfg=3").Split(","c)(26))
                End Sub)
            ' Sash calibration shows a stored count of more than five vertical sashes as "5+".
            d.SetValues("sashDef=5.0,2.5,0.08,0.10,0,0,1,1.00,1,3900,200,0,0,7")
            Dialog(Of frmAVC_CalibrateSash)(Sub() main.CalibrateSashInputToolStripMenuItem.PerformClick(),
                Sub(f) Assert.Equal("5+", f.cmboNumberOfVertSashes.Text))
            ' Leaving fume-hood mode, No to the save and Cancel to the file choice close the dialog by itself.
            Dialog(Of frmAVC_SelectSetpointInput)(Sub() main.cmdAirflowSetpointSource.PerformClick(),
                Sub(f)
                    Questions.Clear()
                    AnswerWithLastButton = True
                    f.chkSetpointModeSelect.Checked = True
                    AnswerWithLastButton = False
                    ' Both questions, the save and the file choice, must have come up, and the
                    ' longer limit gives the dialog time to close by itself.
                    Assert.Equal(2, Questions.Count)
                End Sub, closesItselfWithin:=20000)
            Dialog(Of frmSystemInfo)(Sub() main.HardwareStatusToolStripMenuItem.PerformClick(),
                Sub(f)
                    ' The power flags are filled from the device after the form opens.
                    WaitFor(Function() f.chkAcPowerAttached.Checked)
                    Assert.True(f.chkUSBPowerSelected.Checked)
                    Assert.True(f.chkAcPowerAttached.Checked)
                End Sub)
            Dialog(Of frmAVC_System)(Sub() main.SystemUtilitiesToolStripMenuItem.PerformClick(),
                Sub(f)
                    Questions.Clear()
                    f.cmdRestoreConfigurationParms.PerformClick()
                    ' Restoring the configuration asks for a reconnect and hides the dashboard,
                    ' which is checked just after.
                    Assert.Contains("You MUST RECONNECT to the controller.", Questions)
                End Sub)
            Assert.False(main.Visible)
            ' Dashboard polling is switched off first so no poll uses the port while it closes;
            ' Disconnect is raised through its protected OnClick.
            main.tmrPollForActiveData.Enabled = False
            PollForData = False
            GetType(Button).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(App.MyProject.Forms.frmCommunications.btnDisconnect, {EventArgs.Empty})
            Modal.Pump()
            main.Hide()
        End Using
    End Sub

    ' A tag change in controller identification closes the dashboard, and communications is back.
    <Fact>
    Public Sub TagChangeClosesTheDashboard()
        Using d As New Device("controller.avc6", PortName)
            Dim main = Connect(d)
            Dialog(Of frmAVC_Identification)(Sub() main.ControllerIdentificationToolStripMenuItem.PerformClick(),
                Sub(f)
                    Type(f.txtTagName, "FH-102")
                    f.cmdUpdateController.PerformClick()
                End Sub)
            ' The dashboard closes by itself after the tag write, and communications must be shown
            ' and enabled again.
            WaitFor(Function() main.IsDisposed)
            Assert.True(main.IsDisposed)
            Assert.True(App.MyProject.Forms.frmCommunications.Visible AndAlso App.MyProject.Forms.frmCommunications.Enabled)
            PollForData = False
            GetType(Button).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(App.MyProject.Forms.frmCommunications.btnDisconnect, {EventArgs.Empty})
            Modal.Pump()
        End Using
    End Sub

    ' Rules: airflow entries and the PID output limits are held to their ranges as typed; the
    ' setpoint-input radio buttons set the input units and which sash dimensions can be entered.
    <Fact>
    Public Sub EntriesKeepTheirRangesAndRadioButtonsSwitchTheirParts()
        Using f As New frmAVC_Airflow()
            Type(f.txtSensor1AmplitudeThreshold, "300")
            ' The amplitude threshold is held to 1 to 255: 300 becomes 255 and an empty box
            ' becomes 1.
            Assert.Equal("255", f.txtSensor1AmplitudeThreshold.Text)
            Type(f.txtSensor4AmplitudeThreshold, "")
            Assert.Equal("1", f.txtSensor4AmplitudeThreshold.Text)
            Type(f.txtSensorPair1CfmAdjust, "-35")
            ' The pair adjustments are held to -20 to 20 but may stay empty.
            Assert.Equal("-20", f.txtSensorPair1CfmAdjust.Text)
            Type(f.txtSensorPair2CfmAdjust, "25")
            Assert.Equal("20", f.txtSensorPair2CfmAdjust.Text)
            Type(f.txtSensorPair2CfmAdjust, "")
            Assert.Equal("", f.txtSensorPair2CfmAdjust.Text)
        End Using
        Using f As New frmAVC_Alarms()
            f.txtFlowAlarmInDelay.Text = "700"
            ' Setting Text alone clamps the delay, turning 700 into 600.
            Assert.Equal("600", f.txtFlowAlarmInDelay.Text)
        End Using
        Using f As New frmAVC_PIDControlInput()
            f.txtUpperLimit.Text = "90"
            f.txtLowerLimit.Text = "95"
            Validate(f.txtLowerLimit)
            ' The lower limit is kept below the upper: 95 against 90 becomes 89. The upper limit
            ' is capped at 100, and an upper of 40 against a lower of 50 becomes 51.
            Assert.Equal("89", f.txtLowerLimit.Text)
            f.txtUpperLimit.Text = "120"
            Validate(f.txtUpperLimit)
            Assert.Equal("100", f.txtUpperLimit.Text)
            f.txtUpperLimit.Text = "40"
            f.txtLowerLimit.Text = "50"
            Validate(f.txtUpperLimit)
            Assert.Equal("51", f.txtUpperLimit.Text)
        End Using
        Using f As New frmAVC_SelectSetpointInput()
            f.rbCurrent.Checked = True
            ' Current input shows mA and resistive input shows Ohm. Horizontal sashes enable only
            ' the horizontal dimensions, and no sash input disables the whole group.
            Assert.Equal("mA", f.lblMinInputUnits.Text)
            f.rbResitive.Checked = True
            Assert.Equal("Ohm", f.lblMaxInputUnits.Text)
            f.rbHorzSash.Checked = True
            Assert.True(f.gbSashDimensions.Enabled)
            Assert.False(f.gbVertDim.Enabled)
            Assert.True(f.gbHorzDim.Enabled)
            f.rbNoSashInputs.Checked = True
            Assert.False(f.gbSashDimensions.Enabled)
        End Using
    End Sub

    ' --- helpers: connect as the communications form does (answering question boxes from then on), ask the device for a value, validate and type into a box ---

    Private Shared Function Connect(d As Device) As frmAVC_Main
        ' Differs from the dashboard tests' connect: it starts the question answering first, pumps
        ' for only 1.5 s, and itself asserts that the dashboard is visible.
        Modal.Reset()
        AnswerQuestions()
        App.MySettings.Default.AcceptUserAgreement = True
        App.MySettings.Default.SoftwareProductKeysConfirmed = True
        ForceCloseFromMainUI = False
        Dim comm = App.MyProject.Forms.frmCommunications
        comm.Show()
        Modal.WaitFor(Function() comm.lbUSBDevices.Items.Contains(d.Port))
        comm.lbUSBDevices.SelectedItem = d.Port
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(comm.lbUSBDevices, {EventArgs.Empty})
        Modal.Pump(1500)
        Dim main = App.MyProject.Forms.frmAVC_Main
        Assert.True(main.Visible)
        Return main
    End Function

    ' A dashboard poll tick inside PollData's wait would take the reply; while PollForData is off a tick polls nothing, as during the program's own reads.
    Private Shared Function Ask(key As String, Optional request As String = Nothing) As String
        ' The current PollForData is put back in Finally, so a failing read leaves polling as it
        ' was. The request text defaults to the key followed by "=".
        Dim polling As Boolean = PollForData
        PollForData = False
        Try
            Return CStr(App.MyProject.Forms.frmCommunications.PollData(key, If(request, key & "=")))
        Finally
            PollForData = polling
        End Try
    End Function

    Private Shared Sub Validate(box As TextBox)
        ' A fresh CancelEventArgs is passed and its Cancel flag is never read, so a refused value
        ' does not stop the test.
        GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {New System.ComponentModel.CancelEventArgs()})
    End Sub

    ''' <summary>Types text into a box as a user would: the box's KeyDown and KeyUp events follow.</summary>
    Private Shared Sub Type(box As TextBox, text As String)
        ' Both key events share one argument object for the D0 key; only the Text assignment
        ' changes the box's contents.
        box.Focus()
        box.Text = text
        Dim args As New KeyEventArgs(Keys.D0)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {args})
        GetType(Control).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {args})
    End Sub
End Class
