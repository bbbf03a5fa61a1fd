Imports System.Reflection
Imports System.Windows.Forms
Imports App = LanteZo.My
Imports LanteZo
Imports Xunit

Public Class TransmitterTests
    Private Const Port As String = "/dev/ttyUSB24"

    Private Shared Sub Connect(d As Device)
        Dim comm = App.MyProject.Forms.frmCommunications
        comm.Show()
        Modal.Pump(1500)
        comm.lbUSBDevices.SelectedItem = d.Port
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(comm.lbUSBDevices, {EventArgs.Empty})
        Modal.Pump(1500)
    End Sub

    ' L6: the dashboard shows and follows the transmitter; closing asks about flash and returns to communications.
    <Fact>
    Public Sub DashboardFollowsTheTransmitterAndClosingAsksAboutFlash()
        Using d As New Device("transmitter.garvidex6", Port)
            Modal.Reset()
            Connect(d)
            Dim main = App.MyProject.Forms.frmMain
            Assert.True(main.Visible)
            Assert.Equal("845", main.lblValveAirflow.Text)
            Assert.Equal("4-20mA", main.lblAnalogOutputSignalType.Text)
            d.SetValues("flowStatus=1234.0,0", "flDirty=1")
            Modal.Pump(2500)
            Assert.Equal("1234", main.lblValveAirflow.Text)
            Assert.True(main.lblUpdateFlash.Visible)
            Modal.Answers.Enqueue(DialogResult.Yes)
            main.EXITToolStripMenuItem.PerformClick()
            Modal.Pump(1500)
            Assert.Contains(Modal.Messages, Function(m) m.Contains("Save Changes To Flash?"))
            Assert.False(main.Visible)
            Assert.True(App.MyProject.Forms.frmCommunications.Visible)
        End Using
    End Sub
End Class
