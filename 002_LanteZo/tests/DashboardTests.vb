Imports System.Reflection
Imports System.Windows.Forms
Imports App = LanteZo.My
Imports LanteZo
Imports Xunit

Public Class DashboardTests
    Private Const Port As String = "/dev/ttyUSB22"

    Private Shared Sub Connect(d As Device)
        Dim comm = App.MyProject.Forms.frmCommunications
        comm.Show()
        Modal.Pump(1500)
        comm.lbUSBDevices.SelectedItem = d.Port
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(comm.lbUSBDevices, {EventArgs.Empty})
        Modal.Pump(3000)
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

            main.CFMAlarmBandColorSelect.PerformClick()
            Modal.Pump()
            main.CFMAlarmBandColorDefault.PerformClick()
            Assert.Equal(Drawing.Color.Red.ToArgb(), App.MySettings.Default.CfmHiLoAlarmBandColorSelect.ToArgb())

            main.PanelAlarmControl.Location = New Drawing.Point(700, 450)
            Call_(main, "Panel_MouseDown", main.PanelAlarmControl, New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
            Call_(main, "Panel_MouseMove", main.PanelAlarmControl, New MouseEventArgs(MouseButtons.Left, 0, 30, 25, 0))
            Call_(main, "Panel_MouseUp", main.PanelAlarmControl, New MouseEventArgs(MouseButtons.Left, 1, 30, 25, 0))
            Assert.Equal(New Drawing.Point(720, 465), main.PanelAlarmControl.Location)

            main.cmdConfigAlarms.PerformClick()
            Modal.Pump(1500)
            Assert.True(App.MyProject.Forms.frmAVC_Alarms.Visible)
            App.MyProject.Forms.frmAVC_Alarms.Close()
            Modal.Pump(1500)

            d.SetValues("flDirty=1")
            Modal.Answers.Enqueue(DialogResult.No)
            main.Close()
            Modal.Pump(3000)
            Assert.Contains(Modal.Messages, Function(m) m.Contains("Save Changes To Flash?"))
            Assert.False(main.Visible)
            Assert.True(App.MyProject.Forms.frmCommunications.Visible)
            Assert.True(App.MySettings.Default.UserDashboard)
            Assert.Equal(New Drawing.Point(720, 465), App.MySettings.Default.PanelAlarmControlLocation)
        End Using
    End Sub
End Class
