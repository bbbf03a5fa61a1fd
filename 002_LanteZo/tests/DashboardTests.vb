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
        Modal.Pump(1500)
        comm.lbUSBDevices.SelectedItem = d.Port
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(comm.lbUSBDevices, {EventArgs.Empty})
        Modal.Pump(3000)
    End Sub

    Private Shared ReadOnly Questions As New List(Of String)
    Private Shared WithEvents QuestionWatch As New Timer With {.Interval = 100}

    ' Answers the program's own message form (frmQuestionBox) with OK and keeps its text.
    Private Shared Sub QuestionWatch_Tick(sender As Object, e As EventArgs) Handles QuestionWatch.Tick
        For Each f As frmQuestionBox In Application.OpenForms.OfType(Of frmQuestionBox)().ToList()
            If f.Visible Then
                Questions.Add(f.lblQuestionBoxQuestion.Text)
                f.DialogResult = DialogResult.OK
            End If
        Next
    End Sub

    Private Shared Function Call_(target As Object, name As String, ParamArray args As Object()) As Object
        Return target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
    End Function

    Private Shared Function Field(target As Object, name As String) As Object
        Return target.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public).GetValue(target)
    End Function

    ' L4: the controller dashboard shows and follows the device, opens its dialogs, keeps band colours,
    ' runs the strip chart, keeps a moved panel, and closing asks about flash and returns to communications.
    <Fact>
    Public Sub DashboardFollowsTheControllerAndKeepsItsLayout()
        Using d As New Device("controller.avc6", Port)
            Modal.Reset()
            Modal.Answers.Enqueue(DialogResult.OK)
            Connect(d)
            Dim main = App.MyProject.Forms.frmAVC_Main
            Assert.True(main.Visible)
            Assert.Contains(Modal.Messages, Function(m) m.Contains("No Cameras were detected"))
            Modal.Pump(2500)
            Assert.Equal(512, CInt(Val(main.lblMeasurement.Text)))
            d.SetValues("pidFlow=900.0,500.0,43.5,12.3,101.2,45.0,100.8,5.06,0,500.0,200.0,1200.0", "flow=900.0")
            Modal.Pump(4000)
            Assert.Equal("900.0", AVC5_pidFflowCfm)

            Dim before = main.WaveformPlot2.HistoryCount
            Modal.Pump(2500)
            Assert.True(main.WaveformPlot2.HistoryCount > before)
            Assert.Equal(900.0, main.WaveformPlot2.GetYData().Last(), 0)
            main.rbStripChartStop.Checked = True
            Dim stopped = main.WaveformPlot2.HistoryCount
            Modal.Pump(2500)
            Assert.Equal(stopped, main.WaveformPlot2.HistoryCount)
            main.rbStripChartRun.Checked = True

            Modal.Answers.Enqueue("")
            main.CFMAlarmBandColorSelect.PerformClick()
            Modal.Pump()
            main.CFMAlarmBandColorDefault.PerformClick()
            Assert.Equal(Drawing.Color.Red.ToArgb(), App.MySettings.Default.CfmHiLoAlarmBandColorSelect.ToArgb())

            main.PanelAlarmControl.Location = New Drawing.Point(700, 450)
            Call_(main, "Panel_MouseDown", main.PanelAlarmControl, New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
            Call_(main, "Panel_MouseMove", main.PanelAlarmControl, New MouseEventArgs(MouseButtons.Left, 0, 30, 25, 0))
            Call_(main, "Panel_MouseUp", main.PanelAlarmControl, New MouseEventArgs(MouseButtons.Left, 1, 30, 25, 0))
            Assert.Equal(New Drawing.Point(720, 465), main.PanelAlarmControl.Location)

            Dim alarmsShown As Boolean
            Dim closer As New Timer With {.Interval = 1500}
            AddHandler closer.Tick, Sub()
                                        closer.Stop()
                                        alarmsShown = App.MyProject.Forms.frmAVC_Alarms.Visible
                                        App.MyProject.Forms.frmAVC_Alarms.Close()
                                    End Sub
            closer.Start()
            main.cmdConfigAlarms.PerformClick()
            Modal.Pump(1500)
            Assert.True(alarmsShown)

            d.SetValues("flDirty=1")
            Modal.Pump(600)
            Modal.Answers.Enqueue(DialogResult.No)
            QuestionWatch.Start()
            main.Close()
            Modal.Pump(3000)
            QuestionWatch.Stop()
            Assert.Contains(Modal.Messages, Function(m) m.Contains("Save Changes To Flash?"))
            Assert.Contains(Questions, Function(m) m.Contains("CONTROLLER RESET FROM FLASH"))
            Assert.False(main.Visible)
            Assert.True(App.MyProject.Forms.frmCommunications.Visible)
            Assert.True(App.MySettings.Default.UserDashboard)
            Assert.Equal(New Drawing.Point(720, 465), App.MySettings.Default.PanelAlarmControlLocation)
        End Using
    End Sub
    ' Rules: the cfm average is over the last 12 readings without the highest and the lowest.
    <Fact>
    Public Sub CfmAverageDropsTheHighestAndLowestOfTwelve()
        Dim form As New frmAVC_Main()
        For Each reading In {500, 500, 0, 500, 500, 500, 1000, 500, 500, 500, 500, 500, 520, 480}
            AVC5_pidFflowCfm = CStr(reading)
            Call_(form, "CalcCfmAvg")
        Next
        Assert.Equal(500, CInt(Field(form, "CfmAvg")))
    End Sub

    ' Rules: the velocity gauge spans twice the active setpoint (200 fpm without one); an analog output
    ' shows its source, keeps a full scale of at least 1 and holds the needle at the top of the scale.
    <Fact>
    Public Sub GaugeCodesSetTheirScalesFromTheSettings()
        Dim form As New frmAVC_Main()
        form.GetType().GetField("ActiveFaceVelocitySetpoint", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(form, 150)
        Call_(form, "GaugeAirVelocityCode")
        Assert.Equal(CDbl(ConvertFpmToUiVelUnits(300)), form.GaugeAirVelocity.Range.Maximum, 3)
        form.GetType().GetField("ActiveFaceVelocitySetpoint", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(form, 0)
        Call_(form, "GaugeAirVelocityCode")
        Assert.Equal(CDbl(ConvertFpmToUiVelUnits(200)), form.GaugeAirVelocity.Range.Maximum, 3)

        AVC5_AoCfg1Mode = "3"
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
End Class
