Imports System.Windows.Forms
Imports App = LanteZo.My
Imports LanteZo
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    ' L1: a made-up key is refused, and closing the registration form unregistered ends the program.
    <Fact>
    Public Sub RegistrationRefusesAKeyAndClosingUnregisteredEndsTheProgram()
        App.MySettings.Default.SoftwareProductKeysConfirmed = False
        Modal.Reset()
        Dim registration = App.MyProject.Forms.frmSoftwareRegistrationForm1
        registration.Show()
        Modal.Pump()
        Assert.True(Val(registration.SerNo.Text) > 0)
        registration.LKey.Text = "123456789012"
        registration.BtnReg.PerformClick()
        Modal.Pump()
        Assert.Contains("Activation was unsuccessful", Modal.Messages)
        Assert.False(App.MySettings.Default.SoftwareProductKeysConfirmed)
        Dim main = App.MyProject.Forms.frmCommunications
        registration.Close()
        Modal.Pump()
        Assert.True(ForceCloseFromMainUI)
        Assert.True(main.IsDisposed)
    End Sub
End Class
