Imports System.Windows.Forms
Imports App = LanteZo.My
Imports LanteZo
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    ' L1: at the start, behind the accepted EULA, the registration form refuses a made-up key, and
    ' closing it unregistered ends the program (the communications form, its main form, closes).
    <Fact>
    Public Sub RegistrationRefusesAKeyAndClosingUnregisteredEndsTheProgram()
        App.MySettings.Default.AcceptUserAgreement = True
        App.MySettings.Default.SoftwareProductKeysConfirmed = False
        ForceCloseFromMainUI = False
        Modal.Reset()
        Dim main = App.MyProject.Forms.frmCommunications
        Dialog(Of frmSoftwareRegistrationForm1)(Sub() main.Show(),
            Sub(registration)
                Assert.True(Val(registration.SerNo.Text) > 0)
                registration.LKey.Text = "123456789012"
                registration.BtnReg.PerformClick()
                Modal.Pump()
                Assert.Contains("Activation was unsuccessful", Modal.Messages)
                Assert.False(App.MySettings.Default.SoftwareProductKeysConfirmed)
            End Sub)
        Modal.Pump()
        Assert.True(ForceCloseFromMainUI)
        Assert.False(main.Visible)
        Assert.True(main.IsDisposed)
    End Sub
End Class
