Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports App = LanteZo.My
Imports LanteZo
Imports Xunit

' Helpers shared by the configuration file tests: connect, disconnect, answer questions and file dialogs.
Public MustInherit Class ConfigurationFileTestBase
    Private Shared FileNameAfterQuestion As Boolean

    ' With fileNameAfterQuestion a queued file name waits until a question has been answered.
    Protected Sub New(fileNameAfterQuestion As Boolean)
        ConfigurationFileTestBase.FileNameAfterQuestion = fileNameAfterQuestion
    End Sub

    Protected Shared Function Connect(d As Device) As frmCommunications
        App.MySettings.Default.AcceptUserAgreement = True
        App.MySettings.Default.SoftwareProductKeysConfirmed = True
        ForceCloseFromMainUI = False
        Dim comm = App.MyProject.Forms.frmCommunications
        comm.Show()
        Modal.WaitFor(Function() comm.lbUSBDevices.Items.Contains(d.Port))
        comm.chkShowAllComm.Checked = False
        comm.lbUSBDevices.SelectedItem = d.Port
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(comm.lbUSBDevices, {EventArgs.Empty})
        Modal.Pump(1500)
        Return comm
    End Function

    Protected Shared Sub Disconnect(comm As frmCommunications)
        PollForData = False
        GetType(Button).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(comm.btnDisconnect, {EventArgs.Empty})
        Modal.Pump(300)
    End Sub

    Protected Shared ReadOnly Questions As New List(Of String)
    Protected Shared ReadOnly QuestionAnswers As New Queue(Of DialogResult)
    Protected Shared ReadOnly FileNames As New Queue(Of String)
    Protected Shared WithEvents QuestionWatch As New Timer With {.Interval = 100}

    ' Answers the program's own message form: the queued answer (Yes is its first button, No its second), else its first button.
    Protected Shared Sub QuestionWatch_Tick(sender As Object, e As EventArgs) Handles QuestionWatch.Tick
        For Each f As frmQuestionBox In Application.OpenForms.OfType(Of frmQuestionBox)().ToList()
            If f.Visible AndAlso f.Modal Then
                Questions.Add(f.lblQuestionBoxQuestion.Text)
                Dim answer As DialogResult = If(QuestionAnswers.Count > 0, QuestionAnswers.Dequeue(), DialogResult.None)
                Dim b As Button = If(answer = DialogResult.No, f.btn2QuestionBox, f.btn1QuestionBox)
                b.PerformClick()
            End If
        Next
        If FileNames.Count > 0 AndAlso Modal.Answers.Count = 0 AndAlso (Questions.Count > 0 OrElse Not FileNameAfterQuestion) AndAlso Not Application.OpenForms.OfType(Of frmQuestionBox)().Any(Function(f) f.Visible) Then
            Modal.Answers.Enqueue(FileNames.Dequeue())
        End If
    End Sub

    ' The dashboard's poll timer is back on after a load, and its tick would run inside PollData's wait
    ' and take the reply; while PollForData is off a tick polls nothing, as during the program's own
    ' loads. PollData waits for this key's reply within its own bound.
    Protected Shared Function Value(d As Device, key As String) As String
        Dim polling As Boolean = PollForData
        PollForData = False
        Try
            Return CStr(App.MyProject.Forms.frmCommunications.PollData(key, key & "=")).Replace(" ", "")
        Finally
            PollForData = polling
        End Try
    End Function
End Class

Public Class FilesTests
    Inherits ConfigurationFileTestBase
    Private Const Port As String = "/dev/ttyUSB38"

    Public Sub New()
        MyBase.New(False)
    End Sub

    ' A controller configuration saved to a file (scrambled) loads back into a device whose values were changed.
    <Fact>
    Public Sub ControllerConfigurationSavedToFileLoadsBack()
        Using d As New Device("controller.avc6", Port)
            Modal.Reset()
            Dim comm = Connect(d)
            Dim main = App.MyProject.Forms.frmAVC_Main
            main.tmrPollForActiveData.Enabled = False
            Dim saved As String = Path.Combine(Path.GetTempPath(), "files-tests-saved.avc6")
            File.Delete(saved)
            ' A tag typed with an "=" gives a dump line that the save takes for a garbled one.
            d.SetValues("tagString=FH=101")
            Questions.Clear()
            QuestionWatch.Start()
            FileNames.Enqueue(saved)
            main.ToFileToolStripMenuItem.PerformClick()
            Assert.True(File.Exists(saved), String.Join("|", Questions) & "|" & String.Join("|", Modal.Messages))
            Assert.DoesNotContain("flSafeSet=", File.ReadAllText(saved))
            d.SetValues("flSafeSet=777", "cavSet=1,2,3,4", "tagString=FH-102")
            FileNames.Enqueue(saved)
            main.FromFileToolStripMenuItem.PerformClick()
            QuestionWatch.Stop()
            Assert.Equal("flSafeSet=500", Value(d, "flSafeSet"))
            Assert.Equal("cavSet=300,500,800,1000", Value(d, "cavSet"))
            Assert.Equal("tagString=FH=101", Value(d, "tagString"))
            Disconnect(comm)
            main.Hide()
        End Using
    End Sub

    ' Rules: with encryption removed and "Disable Data Encryption" chosen the file is plain text, one
    ' setting a line, and loads back; with encryption on, a plain file is refused and nothing is sent.
    <Fact>
    Public Sub PlainFileLoadsAndIsRefusedWhenEncryptionIsOn()
        Using d As New Device("controller.avc6", Port)
            Modal.Reset()
            Dim comm = Connect(d)
            Dim main = App.MyProject.Forms.frmAVC_Main
            main.tmrPollForActiveData.Enabled = False
            Dim saved As String = Path.Combine(Path.GetTempPath(), "files-tests-plain.avc6")
            File.Delete(saved)
            Questions.Clear()
            QuestionWatch.Start()
            comm.chkRemoveFileEncryption.Checked = True
            App.MyProject.Forms.frmAVC_System.chkUsePlainText.Checked = True
            FileNames.Enqueue(saved)
            main.ToFileToolStripMenuItem.PerformClick()
            Dim lines = File.ReadAllLines(saved)
            Assert.StartsWith("version=", lines(0))
            Assert.Contains("flSafeSet=500", lines)
            d.SetValues("flSafeSet=777")
            FileNames.Enqueue(saved)
            main.FromFileToolStripMenuItem.PerformClick()
            Assert.Equal("flSafeSet=500", Value(d, "flSafeSet"))

            ' With receive errors logged, a line the device refuses is logged and the load goes on.
            comm.chkLogRxErrors.Checked = True
            File.WriteAllLines(saved, lines.Take(1).Concat({"noSuchKey=1"}).Concat(lines.Skip(1)))
            d.SetValues("flSafeSet=777")
            FileNames.Enqueue(saved)
            main.FromFileToolStripMenuItem.PerformClick()
            comm.chkLogRxErrors.Checked = False
            Assert.Contains("Unknown Command/Key: noSuchKey=1", Questions)
            Assert.Equal("flSafeSet=500", Value(d, "flSafeSet"))

            comm.chkRemoveFileEncryption.Checked = False
            d.SetValues("flSafeSet=777")
            Questions.Clear()
            FileNames.Enqueue(saved)
            main.FromFileToolStripMenuItem.PerformClick()
            QuestionWatch.Stop()
            App.MyProject.Forms.frmAVC_System.chkUsePlainText.Checked = False
            Assert.Contains("Improper File Configuration", Questions)
            Assert.Equal("flSafeSet=777", Value(d, "flSafeSet"))
            Disconnect(comm)
            main.Hide()
        End Using
    End Sub

    ' Rules: To Flash writes flash (the write count goes up), From Flash brings it back over changed
    ' values, and factory defaults leave the device's memory unsaved (it asks to save to flash) and close
    ' the dashboard for a reconnect.
    <Fact>
    Public Sub FlashSaveRestoreAndFactoryDefaults()
        Using d As New Device("controller.avc6", Port)
            Modal.Reset()
            Dim comm = Connect(d)
            Dim main = App.MyProject.Forms.frmAVC_Main
            main.tmrPollForActiveData.Enabled = False
            Questions.Clear()
            QuestionWatch.Start()
            d.SetValues("flSafeSet=600")
            main.ToTransmitterFlashMemoryToolStripMenuItem.PerformClick()
            Assert.Equal("flshCnt=28", Value(d, "flshCnt"))
            d.SetValues("flSafeSet=777")
            main.FromTransmitterFlashMemoryToolStripMenuItem.PerformClick()
            Assert.Equal("flSafeSet=600", Value(d, "flSafeSet"))
            Modal.Answers.Enqueue(DialogResult.Yes)
            main.RestoreFactoryDefaultsToolStripMenuItem.PerformClick()
            QuestionWatch.Stop()
            Assert.Contains("You MUST RECONNECT to the controller.", Questions)
            Assert.Contains(Modal.Messages, Function(m) m.Contains("Save Changes To Flash?"))
            Assert.False(main.Visible)
            Disconnect(comm)
        End Using
    End Sub
End Class
