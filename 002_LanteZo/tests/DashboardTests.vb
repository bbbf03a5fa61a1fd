Imports System.Reflection
Imports System.Windows.Forms
Imports App = LanteZo.My
Imports LanteZo
Imports Xunit

Public Class DashboardTests
    Private Const Port As String = "/dev/ttyUSB33"

    Private Shared Sub Connect(d As Device)
        App.MySettings.Default.AcceptUserAgreement = True
        App.MySettings.Default.SoftwareProductKeysConfirmed = True
        ForceCloseFromMainUI = False
        Dim comm = App.MyProject.Forms.frmCommunications
        comm.Show()
        Modal.WaitFor(Function() comm.lbUSBDevices.Items.Contains(d.Port))
        comm.lbUSBDevices.SelectedItem = d.Port
        ' OnDoubleClick is protected, so it is reached through reflection on Control; this runs
        ' the list's DoubleClick handlers as a real double-click would.
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(comm.lbUSBDevices, {EventArgs.Empty})
        Modal.Pump(3000)
    End Sub

    ''' <summary>
    ''' Holds the texts of the question boxes QuestionWatch has answered. Nothing here clears the
    ''' list, so checks use Contains.
    ''' </summary>
    Private Shared ReadOnly Questions As New List(Of String)
    ''' <summary>
    ''' A Windows Forms timer ticks on the UI thread, and its ticks also arrive inside a modal
    ''' dialog's own message loop. That is how it can answer a box shown with ShowDialog while the
    ''' caller is blocked. It runs only between the Start and Stop calls around each close.
    ''' </summary>
    Private Shared WithEvents QuestionWatch As New Timer With {.Interval = 100}

    ' Answers the program's own message form (frmQuestionBox) with OK and keeps its text.
    Private Shared Sub QuestionWatch_Tick(sender As Object, e As EventArgs) Handles QuestionWatch.Tick
        ' Works on a snapshot of the open forms, so forms that close during the loop do not change
        ' the collection being walked. Only a shown box is recorded and answered.
        For Each f As frmQuestionBox In Application.OpenForms.OfType(Of frmQuestionBox)().ToList()
            If f.Visible Then
                Questions.Add(f.lblQuestionBoxQuestion.Text)
                f.DialogResult = DialogResult.OK
            End If
        Next
    End Sub

    ''' <summary>
    ''' Calls a private or protected instance method by name. With these flags, public and Shared
    ''' methods are not found, so GetMethod returns Nothing and Invoke throws. An overloaded name
    ''' throws AmbiguousMatchException. The trailing underscore is there because Call is a keyword.
    ''' </summary>
    Private Shared Function Call_(target As Object, name As String, ParamArray args As Object()) As Object
        Return target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
    End Function

    ''' <summary>
    ''' Reads an instance field whatever its access. A Shared field, or a property of that name, is
    ''' not found and the call throws.
    ''' </summary>
    Private Shared Function Field(target As Object, name As String) As Object
        Return target.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public).GetValue(target)
    End Function

    ' The controller dashboard shows and follows the device, keeps band colours, runs the strip chart,
    ' opens each dialog from its menu item or button, closing asks about flash and returns to
    ' communications, and a moved panel keeps its place when the dashboard opens again.
    <Fact>
    Public Sub DashboardFollowsTheControllerAndKeepsItsLayout()
        Using d As New Device("controller.avc6", Port)
            Modal.Reset()
            ' One OK is queued for a message box shown while connecting; the camera notice is then
            ' expected among Modal.Messages.
            Modal.Answers.Enqueue(DialogResult.OK)
            Connect(d)
            Dim main = App.MyProject.Forms.frmAVC_Main
            Assert.True(main.Visible)
            ' WaitFor only waits; the assertion after it is what fails the test if the text never
            ' came.
            Modal.WaitFor(Function() Modal.Messages.Any(Function(m) m.Contains("No Cameras were detected")))
            Assert.Contains(Modal.Messages, Function(m) m.Contains("No Cameras were detected"))
            ' Val reads the leading number and ignores trailing units, so "512 CFM" gives 512.
            ' CInt then rounds, so 511.6 would also pass.
            Modal.WaitFor(Function() CInt(Val(main.lblMeasurement.Text)) = 512)
            Assert.Equal(512, CInt(Val(main.lblMeasurement.Text)))
            d.SetValues("pidFlow=900.0,500.0,43.5,12.3,101.2,45.0,100.8,5.06,0,500.0,200.0,1200.0", "flow=900.0")
            Modal.WaitFor(Function() AVC5_pidFflowCfm = "900.0")
            Assert.Equal("900.0", AVC5_pidFflowCfm)

            ' Counts the chart's points before the new flow arrives. The wait needs both
            ' conditions: a point may be added before 900 arrives, and the last value alone would
            ' not show that the chart grew.
            Dim before = main.WaveformPlot2.HistoryCount
            Modal.WaitFor(Function() main.WaveformPlot2.HistoryCount > before AndAlso main.WaveformPlot2.GetYData().Last() = 900.0)
            Assert.True(main.WaveformPlot2.HistoryCount > before)
            Assert.Equal(900.0, main.WaveformPlot2.GetYData().Last(), 0)
            main.rbStripChartStop.Checked = True
            ' With Stop checked, 2.5 s of pumping must add no point. Run is checked again
            ' afterwards so the rest of the test sees a running chart.
            Dim stopped = main.WaveformPlot2.HistoryCount
            Modal.Pump(2500)
            Assert.Equal(stopped, main.WaveformPlot2.HistoryCount)
            main.rbStripChartRun.Checked = True

            ' Queues one answer for whatever the colour Select button brings up. Whatever Select
            ' did, Default must then put the saved band colour back to red.
            Modal.Answers.Enqueue("")
            main.CFMAlarmBandColorSelect.PerformClick()
            Modal.Pump()
            main.CFMAlarmBandColorDefault.PerformClick()
            Assert.Equal(Drawing.Color.Red.ToArgb(), App.MySettings.Default.CfmHiLoAlarmBandColorSelect.ToArgb())

            ' Reset Gauges shows every panel, also the airflow output one that the v9 firmware hides.
            main.ResetGaugesToolStripMenuItem.PerformClick()
            ' Placing the panel first makes the end point known. Down at (10, 10), then move and
            ' up at (30, 25), shifts it by (20, 15), so (700, 450) becomes (720, 465).
            main.PanelAlarmControl.Location = New Drawing.Point(700, 450)
            Call_(main, "Panel_MouseDown", main.PanelAlarmControl, New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
            Call_(main, "Panel_MouseMove", main.PanelAlarmControl, New MouseEventArgs(MouseButtons.Left, 0, 30, 25, 0))
            Call_(main, "Panel_MouseUp", main.PanelAlarmControl, New MouseEventArgs(MouseButtons.Left, 1, 30, 25, 0))
            Assert.Equal(New Drawing.Point(720, 465), main.PanelAlarmControl.Location)

            Dim opened As New List(Of String)
            Dim closer As New Timer With {.Interval = 200}
            ' Each tick records and closes every visible modal form except message boxes, so each
            ' dialog a click opens is shut again. A question box goes through its first button,
            ' any other form through Cancel.
            AddHandler closer.Tick, Sub()
                                        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                            If f.Visible AndAlso f.Modal AndAlso Not f.GetType().Name.EndsWith("MessageBoxForm") Then
                                                opened.Add(f.GetType().Name)
                                                If TypeOf f Is frmQuestionBox Then CType(f, frmQuestionBox).btn1QuestionBox.PerformClick() Else f.DialogResult = DialogResult.Cancel
                                            End If
                                        Next
                                    End Sub
            closer.Start()
            ' The keys are typed Object because menu items and buttons share no PerformClick base.
            ' Each trigger maps to the dialog it must open; frmAVC_AoConfig is expected from two
            ' triggers.
            Dim dialogs As New Dictionary(Of Object, String) From {
                {main.AboutToolStripMenuItem, "frmAbout"}, {main.AirflowToolStripMenuItem1, "frmAVC_Airflow"},
                {main.VolumeControlToolStripMenuItem, "frmAVC_PIDControlInput"}, {main.AnalogInputToolStripMenuItem, "frmAVC_SelectSetpointInput"},
                {main.AnalogOutputToolStripMenuItem, "frmAVC_AoConfig"}, {main.CFMCalibrationAdjustToolStripMenuItem, "frmAVC_CfmAdjust"},
                {main.ControllerIdentificationToolStripMenuItem, "frmAVC_Identification"}, {main.SelectFormToolStripMenuItem, "frmAVC_SelectFormToDisplay"},
                {main.ControllerToolStripMenuItem, "frmAVC_System"}, {main.AurflowUnitsToolStripMenuItem, "frmAVC_UnitsSelect"},
                {main.BACnetCommunicationsToolStripMenuItem, "frmAVC_BACnetCommunicationsTools"}, {main.AddressSwitchSettingsToolStripMenuItem, "frmAVC_DecBin"},
                {main.VelocityMeasurementAdjToolStripMenuItem, "frmAVC_VelAdjust"}, {main.ActuatorToolStripMenuItem, "frmAVC_ActuatorPositionFeedbackAdjust"},
                {main.DisplayValueFiltersToolStripMenuItem, "frmAVC_DisplayAndIoFilters"}, {main.ConfigureDigitalInputsToolStripMenuItem, "frmAVC_DiConfig"},
                {main.ConfigureFumehoodTypeToolStripMenuItem, "frmAVC_ConfigureFumehoodType"}, {main.CalibrateSashInputToolStripMenuItem, "frmAVC_CalibrateSash"},
                {main.ConfigureControlSetpointsToolStripMenuItem, "frmAVC_ConfigureControlSetpoints"}, {main.ConfigurePurgeModeToolStripMenuItem, "frmAVC_ConfigurePurgeMode"},
                {main.ConfigureAlarmsToolStripMenuItem, "frmAVC_ConfigureAlarms"}, {main.cmdAirflowOutputConfig, "frmAVC_AoConfig"},
                {main.cmdControlOutputOverride, "frmAVC_Actuator"}, {main.cmdConfigAlarms, "frmAVC_Alarms"}}
            For Each item In dialogs
                opened.Clear()
                ' PerformClick is late-bound here. A modal dialog keeps the call from returning
                ' until the closer has shut it, so the name is already in the list when the
                ' assertion runs.
                CallByName(item.Key, "PerformClick", CallType.Method)
                Assert.Contains(item.Value, opened)
            Next
            ' The closer is stopped so the close below is answered only by the queued No and by
            ' QuestionWatch.
            closer.Stop()

            ' With the device reporting unsaved changes, closing asks about saving to flash. The
            ' queued No answers that message, and QuestionWatch answers the question boxes that
            ' come up with OK, keeping their texts.
            d.SetValues("flDirty=1")
            Modal.Answers.Enqueue(DialogResult.No)
            QuestionWatch.Start()
            main.Close()
            Modal.WaitFor(Function() App.MyProject.Forms.frmCommunications.Visible)
            QuestionWatch.Stop()
            Assert.Contains(Modal.Messages, Function(m) m.Contains("Save Changes To Flash?"))
            Assert.Contains(Questions, Function(m) m.Contains("CONTROLLER RESET FROM FLASH"))
            Assert.False(main.Visible)
            Assert.True(App.MyProject.Forms.frmCommunications.Visible)
            ' Closing the dashboard has stored the dashboard flag and the dragged panel position
            ' in the settings.
            Assert.True(App.MySettings.Default.UserDashboard)
            Assert.Equal(New Drawing.Point(720, 465), App.MySettings.Default.PanelAlarmControlLocation)

            ' Reload drops the in-memory values and reads the stored settings again, so the
            ' position after reconnecting must come from what the close persisted.
            App.MySettings.Default.Reload()
            Connect(d)
            ' The form is fetched again because My.Forms hands out a new instance once the earlier
            ' one has been disposed.
            main = App.MyProject.Forms.frmAVC_Main
            Assert.True(main.Visible)
            Assert.Equal(New Drawing.Point(720, 465), main.PanelAlarmControl.Location)
            Modal.Answers.Enqueue(DialogResult.No)
            QuestionWatch.Start()
            main.Close()
            Modal.WaitFor(Function() App.MyProject.Forms.frmCommunications.Visible)
            QuestionWatch.Stop()
            Assert.True(App.MyProject.Forms.frmCommunications.Visible)
        End Using
    End Sub
    ' A click that falls inside a running poll tick opens its dialog at once, and polling goes on after it closes.
    <Fact>
    Public Sub DialogOpensFromAClickInsideAPollTick()
        Using d As New Device("controller.avc6", Port)
            Modal.Reset()
            Modal.Answers.Enqueue(DialogResult.OK)
            Connect(d)
            Dim main = App.MyProject.Forms.frmAVC_Main
            ' opened stays -1 until the dialog is seen, and clicked stays Nothing until the click
            ' is made.
            Dim clicked As Stopwatch = Nothing, opened As Double = -1
            Dim click As New Timer With {.Interval = 10}, watch As New Timer With {.Interval = 50}
            AddHandler click.Tick, Sub()
                                       ' Every 10 ms the click timer checks whether a poll is
                                       ' running. It holds the click back while
                                       ' PollForDataCompleted is True and stops before clicking,
                                       ' so exactly one click lands inside a poll.
                                       If PollForDataCompleted Then Return
                                       click.Stop()
                                       clicked = Stopwatch.StartNew()
                                       ' PerformClick returns only after the dialog closes, so the
                                       ' time is taken by the watch timer, whose ticks still run
                                       ' in the dialog's loop.
                                       main.cmdAnalogOutput1Config.PerformClick()
                                   End Sub
            AddHandler watch.Tick, Sub()
                                       Dim f = Application.OpenForms.OfType(Of frmAVC_AoConfig)().FirstOrDefault(Function(x) x.Visible)
                                       ' In a single-line If the statement after the colon is
                                       ' conditional too, so the time is taken and the dialog
                                       ' cancelled only when the dialog is found.
                                       If f IsNot Nothing Then opened = clicked.Elapsed.TotalSeconds : f.DialogResult = DialogResult.Cancel
                                       ' Before the click, clicked? yields Nothing, and a
                                       ' comparison with Nothing counts as False, so nothing
                                       ' happens until clicked is set.
                                       If clicked?.Elapsed.TotalSeconds > 10 Then PollForDataCompleted = True ' frees a click left waiting, so the test ends
                                   End Sub
            click.Start()
            watch.Start()
            Modal.WaitFor(Function() opened >= 0)
            watch.Stop()
            ' A click that waited for the poll and was freed after 10 s would give a time above 5
            ' and fail here.
            Assert.InRange(opened, 0, 5)
            ' The new flow reaching the variable shows that polling went on after the dialog
            ' closed.
            d.SetValues("pidFlow=700.0,500.0,43.5,12.3,101.2,45.0,100.8,5.06,0,500.0,200.0,1200.0", "flow=700.0")
            Modal.WaitFor(Function() AVC5_pidFflowCfm = "700.0")
            Assert.Equal("700.0", AVC5_pidFflowCfm)
            main.Close()
            Modal.WaitFor(Function() main.IsDisposed)
        End Using
    End Sub

    ' Rules: the cfm average is over the last 12 readings without the highest and the lowest.
    <Fact>
    Public Sub CfmAverageDropsTheHighestAndLowestOfTwelve()
        Dim form As New frmAVC_Main()
        ' There are fourteen readings, so the first two fall out of the window. Of the last
        ' twelve, the 0 and the 1000 are dropped, and the other ten sum to 8 × 500 + 520 + 480 =
        ' 5000, giving 500.
        For Each reading In {500, 500, 0, 500, 500, 500, 1000, 500, 500, 500, 500, 500, 520, 480}
            AVC5_pidFflowCfm = CStr(reading)
            ' CalcCfmAvg takes its reading from AVC5_pidFflowCfm, which is why the variable is set
            ' before each call.
            Call_(form, "CalcCfmAvg")
        Next
        Assert.Equal(500, CInt(Field(form, "CfmAvg")))
    End Sub

    ' Rules: the velocity gauge spans twice the active setpoint (200 fpm without one); an analog output
    ' shows its source, keeps a full scale of at least 1 and holds the needle at the top of the scale.
    <Fact>
    Public Sub GaugeCodesSetTheirScalesFromTheSettings()
        Dim form As New frmAVC_Main()
        ' A setpoint of 150 fpm gives a scale of 2 × 150 = 300 fpm, compared in display units to
        ' three decimals. With 0, the scale falls back to 200.
        form.GetType().GetField("ActiveFaceVelocitySetpoint", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(form, 150)
        Call_(form, "GaugeAirVelocityCode")
        Assert.Equal(CDbl(ConvertFpmToUiVelUnits(300)), form.GaugeAirVelocity.Range.Maximum, 3)
        form.GetType().GetField("ActiveFaceVelocitySetpoint", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(form, 0)
        Call_(form, "GaugeAirVelocityCode")
        Assert.Equal(CDbl(ConvertFpmToUiVelUnits(200)), form.GaugeAirVelocity.Range.Maximum, 3)

        ' Mode "3" makes the sash-open percentage, here 40, the source.
        AVC5_AoCfg1Mode = "3"
        ' A full scale of 0 is raised to 1 and written back into the shared variable. The value 40
        ' is then above the scale, so the needle stays at 1 while the label still shows 40.
        AVC5_aoScale1FullScaleOutput = "0"
        AVC5_pidFlowSahaOpenPercent = "40"
        Call_(form, "AnalogOutput1GaugeCode")
        Assert.Equal("1", AVC5_aoScale1FullScaleOutput)
        Assert.Equal("SASH % OPEN", form.txtAnalogOut1Source.Text)
        Assert.Equal("40", form.lblAnalogOut1Value.Text)
        Assert.Equal(1.0, form.GaugeAnalogOut1.Value)
        AVC5_aoScale1FullScaleOutput = "100"
        Call_(form, "AnalogOutput1GaugeCode")
        Assert.Equal(40.0, form.GaugeAnalogOut1.Value)
        Assert.Equal(100.0, form.GaugeAnalogOut1.Range.Maximum)
    End Sub
    ' Rules: the main meter's deviation band is the setpoint +/- the deviation threshold, the alarm bands
    ' run from 0 to the low threshold and from the high threshold to the top of the scale (the active
    ' limits from mode 3), the setpoint marker spans 5 % either side, a disabled alarm draws its band grey,
    ' an empty band keeps a width of 1, and the older controllers show no bands.
    <Fact>
    Public Sub MainMeterBandsFollowTheSetpointAndAlarmLimits()
        Dim form As New frmAVC_Main()
        ' Stands in for one dashboard update: it sets the received flag before each call, then
        ' runs the private timer handler with the form as sender.
        Dim tick = Sub()
                       form.GetType().GetField("DataReceivedComplete", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(form, True)
                       Call_(form, "tmrUpdateData_Tick", form, EventArgs.Empty)
                   End Sub
        Dim band = Function(i As Integer) New Double() {form.nimAirflow.RangeFills(i).Range.Minimum, form.nimAirflow.RangeFills(i).Range.Maximum}
        ' Expected values are converted as the form converts them, so they hold whatever display
        ' unit is set.
        Dim ui = Function(cfm As Double) CDbl(ConvertCfmToUiUnits(cfm))
        ' Every string variable of the public-variables module that is still Nothing becomes "0",
        ' so the update reads numbers; variables already set keep their values.
        For Each f In GetType(frmAVC_Main).Assembly.GetType("LanteZo.Mod1_AVCPublicVars").GetFields().Where(Function(x) x.FieldType Is GetType(String) AndAlso x.GetValue(Nothing) Is Nothing)
            f.SetValue(Nothing, "0")
        Next
        DeviceType = "AVC6000"
        ActiveChannels = 2
        maxCfm1_2 = 2000
        AVC5_avSet1_Mode = "1"
        AVC5_pidFflowSetpoint = "1000"
        AVC5_devAlrmUpperThreshold = "10"
        AVC5_devAlrmEnabled = "1"
        AVC5_cfmAlrmLowerthreshold = "300"
        AVC5_cfmAlrmUpperThreshold = "1800"
        AVC5_cfmAlrmEnabled = "0"
        ' Setpoint 1000 with threshold 10 gives the deviation band 900 to 1100, 10 % each side.
        ' The alarm bands run 0 to 300 and 1800 to the 2000 top, and the marker spans 950 to 1050.
        ' The CFM alarm is off, so its low band is grey.
        tick()
        Assert.Equal({ui(900), ui(1100)}, band(0))
        Assert.Equal({0, ui(300)}, band(1))
        Assert.Equal({ui(1800), ui(2000)}, band(2))
        Assert.Equal({ui(950), ui(1050)}, band(3))
        Assert.Equal(App.MySettings.Default.SetpointDeviationAlarmColorSelect.ToArgb(), form.nimAirflow.RangeFills(0).Style.Color.ToArgb())
        Assert.Equal(Drawing.Color.Gray.ToArgb(), form.nimAirflow.RangeFills(1).Style.Color.ToArgb())
        Assert.True(form.nimAirflow.RangeFills(2).Visible)

        AVC5_pidFflowSetpoint = "0"
        AVC5_cfmAlrmLowerthreshold = "0"
        AVC5_cfmAlrmUpperThreshold = "2500"
        ' A setpoint and low threshold of 0 leave empty bands kept at {0, 1}. A high threshold of
        ' 2500, above the 2000 top, gives 2500 to 2500 + 1.
        tick()
        Assert.Equal({0, 1}, band(0))
        Assert.Equal({0, 1}, band(1))
        Assert.Equal({ui(2500), ui(2500) + 1}, band(2))
        Assert.Equal(Drawing.Color.Lime.ToArgb(), form.nimAirflow.PointerColor.ToArgb())

        AVC5_devAlrmStatus = "1"
        ' DeviceAvailable is set only around this update and cleared straight after, as it is
        ' shared with later updates and tests.
        DeviceAvailable = True
        tick()
        DeviceAvailable = False
        Assert.Equal("Alarm", form.lblDevAlarmStatus.Text)

        ' In mode 3 the bands take the form's active limits, 400 and 1500, and the AVC4000 hides
        ' the deviation and high bands.
        AVC5_avSet1_Mode = "3"
        form.GetType().GetField("ActiveCfmLowLimit", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(form, 400)
        form.GetType().GetField("ActiveCfmHighLimit", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(form, 1500)
        DeviceType = "AVC4000"
        tick()
        Assert.Equal(ui(400), band(1)(1))
        Assert.Equal(ui(1500), band(2)(0))
        Assert.False(form.nimAirflow.RangeFills(0).Visible)
        Assert.False(form.nimAirflow.RangeFills(2).Visible)

        ' A filtered input of 2 must take row 2's setpoint of 200 and limits of 10 and 20, giving
        ' 220 to 240 fpm, not a band built on row 0's 100.
        AVC5_diPollValueFiltered = "2"
        AVC5_vavCfg0Setpoint = "100"
        AVC5_vavCfg2Setpoint = "200"
        AVC5_vavCfg2FvDevAlarmLowerLimit = "10"
        AVC5_vavCfg2FvDevAlarmUpperLimit = "20"
        tick()
        Assert.Equal({CDbl(ConvertFpmToUiVelUnits(220)), CDbl(ConvertFpmToUiVelUnits(240))}, {form.GaugeAirVelocity.RangeFills(0).Range.Minimum, form.GaugeAirVelocity.RangeFills(0).Range.Maximum})
    End Sub

    ' For a new user under Mono: the camera boxes leave the menus free, the main reading is drawn,
    ' a closed gauge comes back from the recalibrate button, and a question shows its buttons.
    <Fact>
    Public Sub DashboardKeepsMenusReadingGaugesAndQuestionButtonsUsable()
        Using d As New Device("controller.avc6", Port)
            App.MySettings.Default.UserDashboard = False ' Mono's Reset resets only settings already loaded
            ' Reset puts every setting back to its default, as for a new user.
            App.MySettings.Default.Reset()
            Modal.Reset()
            Connect(d)
            Dim main = App.MyProject.Forms.frmAVC_Main
            ' Here WaitFor's result is asserted directly, and the camera message must match
            ' exactly.
            Assert.True(Modal.WaitFor(Function() Modal.Messages.Contains("No Cameras were detected") AndAlso Val(main.lblMeasurement.Text) = 512))
            Assert.DoesNotContain({main.pbCam1, main.pbCam2}, Function(c) c.Visible AndAlso c.Bounds.IntersectsWith(main.MainMenuBar.Bounds))
            Dim shot As New Drawing.Bitmap(main.lblMeasurement.Width, main.lblMeasurement.Height)
            main.lblMeasurement.DrawToBitmap(shot, New Drawing.Rectangle(0, 0, shot.Width, shot.Height))
            ' The label is drawn into a bitmap, and at least one pixel must carry its text colour,
            ' so text that is laid out but not painted fails.
            Assert.Contains(main.lblMeasurement.ForeColor.ToArgb(), From x In Enumerable.Range(0, shot.Width) From y In Enumerable.Range(0, shot.Height) Select shot.GetPixel(x, y).ToArgb())

            main.ResetGaugesToolStripMenuItem.PerformClick()
            ' Closes the valve gauge through the protected OnClick of its close item.
            Call_(main.CloseValvePositionGauge, "OnClick", EventArgs.Empty)
            Assert.False(main.PanelValvePosition.Visible)
            ' The recalibrate button must appear wholly inside the client area, where a user can
            ' reach it; its menu's first entry, the gauge just closed, brings the panel back.
            Assert.True(Modal.WaitFor(Function() main.RecalGauges.Visible AndAlso main.ClientRectangle.Contains(main.RecalGauges.Bounds)))
            Call_(main.RecalGauges, "OnClick", EventArgs.Empty)
            Call_(main.ClosedGaugeSelection, "OnItemClicked", New ToolStripItemClickedEventArgs(main.ClosedGaugeSelection.Items(0)))
            Assert.True(main.PanelValvePosition.Visible)

            ' Each answered question box adds whether its first button lies inside its client
            ' area.
            Dim fits As New List(Of Boolean)
            Dim answer As New Timer With {.Interval = 100}
            AddHandler answer.Tick, Sub()
                                        For Each q In Application.OpenForms.OfType(Of frmQuestionBox)().Where(Function(f) f.Visible).ToList()
                                            fits.Add(q.ClientRectangle.Contains(q.btn1QuestionBox.Bounds))
                                            q.btn1QuestionBox.PerformClick()
                                        Next
                                    End Sub
            answer.Start()
            ' A dirty device makes closing ask about flash. The queued No answers that message,
            ' and the answer timer clicks through the question boxes.
            d.SetValues("flDirty=1")
            Modal.Answers.Enqueue(DialogResult.No)
            main.Close()
            Assert.True(Modal.WaitFor(Function() fits.Count > 0 AndAlso App.MyProject.Forms.frmCommunications.Visible))
            answer.Dispose()
            Assert.DoesNotContain(False, fits)
            ' Settings go back to defaults so this test's layout is not left to later tests.
            App.MySettings.Default.Reset()
        End Using
    End Sub
End Class
