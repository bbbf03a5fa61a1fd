Imports System.IO
Imports System.Windows.Forms
Imports App = TorvaTia.My
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts as a new user. Deleting the check file from 002_LanteZo and clearing the saved acceptance
''' gives frmEula its normal start, and the queued No answers the print question. Accepting must
''' store the acceptance, show frmMain and dispose the EULA form.
''' </summary>
Public Class StartTests
    ' A new user accepts the EULA and gets the main menu.
    <Fact>
    Public Sub AcceptingTheEulaOpensTheMainMenu()
        File.Delete(Path.Combine(Path.GetTempPath(), "CloneFileCheck.txt"))
        App.MySettings.Default.AcceptUserAgreement = False
        Modal.Reset()
        Modal.Answers.Enqueue(DialogResult.No)   ' "Print a copy of the EULA?"
        Dim eula = App.MyProject.Forms.frmEula
        eula.Show()
        Modal.Pump()
        Assert.True(eula.Visible)
        Assert.Contains("LICENSE AGREEMENT", eula.TextBox1.Text.ToUpper())
        eula.btnAccept.PerformClick()
        Modal.Pump()
        Assert.True(App.MySettings.Default.AcceptUserAgreement)
        Assert.True(App.MyProject.Forms.frmMain.Visible)
        Assert.True(eula.IsDisposed)
        App.MyProject.Forms.frmMain.Close()
    End Sub
End Class
