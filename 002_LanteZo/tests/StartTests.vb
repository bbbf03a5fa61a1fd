Imports System.Windows.Forms
Imports App = LanteZo.My
Imports LanteZo
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    ' At the start, behind the accepted EULA, the registration form refuses a made-up key, and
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

    ' Request Product Key, with the form filled in, puts the request text ending in the serial
    ' on the clipboard and offers to write the e-mail (answered Cancel); the program then ends.
    <Fact>
    Public Sub RequestKeyPutsTheRequestOnTheClipboard()
        App.MySettings.Default.AcceptUserAgreement = True
        App.MySettings.Default.SoftwareProductKeysConfirmed = False
        ForceCloseFromMainUI = False
        Modal.Reset()
        Modal.DefaultAnswer = DialogResult.Cancel
        Dim main = App.MyProject.Forms.frmCommunications
        Dialog(Of frmSoftwareRegistrationForm1)(Sub() main.Show(),
            Sub(r)
                For Each box In {r.UName, r.txtLastName, r.txtCompanyName, r.txtAddress1, r.txtCity, r.txtPostalZip, r.txtPhoneNumber}
                    box.Text = "A"
                Next
                r.CmboJobFunction.SelectedIndex = 0
                r.cmboState.SelectedIndex = 0
                r.cmdRequestKey.PerformClick()
                Assert.StartsWith("The information provided has been saved to your clipboard.", Modal.Messages.Single())
                Assert.EndsWith(r.SerNo.Text & vbNewLine & "- - - - - - - - - - -" & vbNewLine, Clipboard.GetText())
            End Sub)
        Modal.Pump()
        Assert.True(main.IsDisposed)
    End Sub
End Class
