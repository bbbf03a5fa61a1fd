Imports System.Reflection
Imports System.Windows.Forms
Imports App = LanteZo.My
Imports LanteZo
Imports Xunit

''' <summary>
''' Tests drive the shared default instance of frmCommunications against a Device opened on a fixed
''' port path. Each test resets Modal first and disconnects at the end, so no test leaves an open
''' port or a running timer for the next.
''' </summary>
Public Class ConnectTests
    ''' <summary>
    ''' The Device is created at this path, and the communications form must list it before a test
    ''' can double-click it.
    ''' </summary>
    Private Const Port As String = "/dev/ttyUSB31"

    ' Shows the communications form and activates it, as the window manager does (without one Mono
    ' raises no Activated), so that it lists the ports again; waits till the given port is listed.
    Private Shared Function OpenCommunications(Optional listed As String = Port) As frmCommunications
        ' These shared settings and the close flag are set before Show, so every test opens the
        ' form from the same state whatever an earlier test left.
        App.MySettings.Default.AcceptUserAgreement = True
        App.MySettings.Default.SoftwareProductKeysConfirmed = True
        ForceCloseFromMainUI = False
        Dim comm = App.MyProject.Forms.frmCommunications
        ' Hide then Show makes the default instance appear again even when an earlier test left it
        ' visible.
        comm.Hide()
        comm.Show()
        ' OnActivated is protected, so it is reached through reflection with empty event
        ' arguments.
        GetType(Form).GetMethod("OnActivated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(comm, {EventArgs.Empty})
        ' Polls until the list holds the port, so the caller's double-click finds an item to
        ' select.
        Modal.WaitFor(Function() comm.lbUSBDevices.Items.Contains(listed))
        Return comm
    End Function

    Private Shared Sub DoubleClickPort(comm As frmCommunications)
        ' The selection is set first because the double-click acts on the selected item; the 1500
        ' ms pump lets the identification exchange finish on the UI loop before the caller checks
        ' the result.
        comm.lbUSBDevices.SelectedItem = Port
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(comm.lbUSBDevices, {EventArgs.Empty})
        Modal.Pump(1500)
    End Sub

    ''' <summary>
    ''' Message texts in the order they appeared. Tests that assert on it clear it first, since it
    ''' is shared across tests.
    ''' </summary>
    Private Shared ReadOnly Questions As New List(Of String)
    ''' <summary>
    ''' A Windows Forms timer ticks on the UI thread only while messages are pumped, so boxes are
    ''' answered during Modal.Pump or WaitFor or while a modal box runs its own loop.
    ''' </summary>
    Private Shared WithEvents QuestionWatch As New Timer With {.Interval = 100}

    ' Answers the program's own message form (frmQuestionBox) with OK and keeps its text.
    Private Shared Sub QuestionWatch_Tick(sender As Object, e As EventArgs) Handles QuestionWatch.Tick
        ' ToList takes a snapshot because setting DialogResult closes the box, which changes
        ' OpenForms during the loop.
        For Each f As frmQuestionBox In Application.OpenForms.OfType(Of frmQuestionBox)().ToList()
            If f.Visible Then
                Questions.Add(f.lblQuestionBoxQuestion.Text)
                f.DialogResult = DialogResult.OK
            End If
        Next
    End Sub

    Private Shared Sub Disconnect(comm As frmCommunications)
        ' With PollForData False, ActivePollingCycle reports the link free, so disconnecting does
        ' not wait on a dashboard poll.
        PollForData = False
        ' OnClick is invoked directly because PerformClick does nothing on a button that cannot be
        ' selected, and the form is hidden once a dashboard has opened.
        GetType(Button).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(comm.btnDisconnect, {EventArgs.Empty})
        Modal.Pump(300)
    End Sub

    ' The stand-in's port is listed; a double-click identifies the controller and opens its dashboard.
    <Fact>
    Public Sub DoubleClickOnThePortOpensTheControllerDashboard()
        Using d As New Device("controller.avc6", Port)
            Modal.Reset()
            Dim comm = OpenCommunications()
            Assert.Contains(Port, comm.lbUSBDevices.Items.Cast(Of String))
            DoubleClickPort(comm)
            ' DeviceType is the shared value that identification sets from the controller's reply.
            Assert.Equal("AVC6000", DeviceType)
            Dim main = App.MyProject.Forms.frmAVC_Main
            Assert.True(main.Visible)
            Assert.False(comm.Visible)
            ' Stopping the dashboard timer keeps its polling from sending on the port while the
            ' test disconnects.
            main.tmrPollForActiveData.Enabled = False
            Disconnect(comm)
            Assert.False(comm.SerialPort1.IsOpen)
            main.Hide()
        End Using
    End Sub

    ' On the console (all communications shown) a typed command, a command button and a soft key show their replies; an unknown key's error reply is shown as a message.
    <Fact>
    Public Sub ConsoleSendsTypedCommandsAndButtons()
        Using d As New Device("transmitter.garvidex6", Port)
            Modal.Reset()
            Dim comm = OpenCommunications()
            ' With all traffic shown and USBUserStatus cleared, the double-click leaves the
            ' console in view (checked below), and each reply lands in txtReceived.
            comm.chkShowAllComm.Checked = True
            comm.USBUserStatus = False
            DoubleClickPort(comm)
            Assert.True(comm.Visible)
            comm.txtSend.Text = "cpuId="
            comm.btnSend.PerformClick()
            ' txtReceived holds only the latest reply, which is why each step can compare with
            ' Equal.
            Assert.Equal("cpuId=5C21A0F7", comm.txtReceived.Text)
            comm.btn_cpuType.PerformClick()
            Assert.Equal("cpuType=1", comm.txtReceived.Text)
            comm.btnSoftKey1.Text = "version"
            comm.btnSoftKey1.PerformClick()
            Assert.StartsWith("version=v8.1.0.001", comm.txtReceived.Text)
            comm.txtSend.Text = "noSuchKey="
            comm.btnSend.PerformClick()
            ' The error reply shows up among Modal.Messages, not as a frmQuestionBox, and the pump
            ' gives it time to appear.
            Modal.Pump(500)
            Assert.Contains(Modal.Messages, Function(m) m.Contains("Unknown Command/Key"))
            comm.chkShowAllComm.Checked = False
            Disconnect(comm)
            Assert.False(comm.SerialPort1.IsOpen)
        End Using
    End Sub

    ' Rules: a reply counts when its CR arrives, also over two reads; during a data dump every line is kept.
    <Fact>
    Public Sub RepliesAreTakenWholeUpToTheirCarriageReturn()
        ' No port is opened here; text is fed to ReceivedText directly, as chunks from successive
        ' reads would arrive.
        Dim comm = App.MyProject.Forms.frmCommunications
        comm.txtReceived.Text = ""
        ' Worked case: "flow=12" is held until a CR arrives. The next chunk completes
        ' "flow=1234.5" and starts "flDirty=", which is shown only once "0" and its CR follow.
        comm.ReceivedText("flow=12")
        Assert.Equal("", comm.txtReceived.Text)
        comm.ReceivedText("34.5" & vbCr & "flDirty=")
        Assert.Equal("flow=1234.5", comm.txtReceived.Text)
        comm.ReceivedText("0" & vbCr)
        Assert.Equal("flDirty=0", comm.txtReceived.Text)
        ' ddString and the dump flag are shared, so both are reset around the dump and later tests
        ' see normal handling. Lines keep their CRs in the dump buffer.
        ddString = ""
        DataDumpInProgress = True
        comm.ReceivedText("version=v9" & vbCr & "flow=1" & vbCr)
        DataDumpInProgress = False
        Assert.Equal("version=v9" & Chr(13) & "flow=1" & Chr(13), ddString)
    End Sub

    ' Rules: a refused version gets the incompatible-device message and no dashboard.
    <Fact>
    Public Sub RefusedVersionIsReportedAsIncorrectDevice()
        Using d As New Device("controller.avc6", Port)
            ' Set before connecting, so the identification reply already carries the refused
            ' version.
            d.SetValues("version=v7.0.0.001,Jan 01 2020,v7.0.1")
            Modal.Reset()
            Dim comm = OpenCommunications()
            comm.chkShowAllComm.Checked = False
            comm.USBUserStatus = False
            Questions.Clear()
            QuestionWatch.Start()
            DoubleClickPort(comm)
            QuestionWatch.Stop()
            Assert.Contains(Questions, Function(m) m.Contains("INCORRECT DEVICE"))
            Assert.True(comm.Visible)
            Disconnect(comm)
        End Using
    End Sub

    ' Rules: no reply to the identification gets "No Device Found" and no dashboard (a pty with nothing answering).
    <Fact>
    Public Sub NoReplyIsReportedAsNoDeviceFound()
        Const Silent As String = "/dev/ttyUSB32"
        ' socat links a pty at Silent to a second pty that nothing reads, so requests go out and
        ' no reply ever comes back.
        Dim socat As Process = Process.Start(New ProcessStartInfo("socat", "pty,raw,echo=0,link=" & Silent & " pty,raw,echo=0") With {.UseShellExecute = False})
        Try
            ' Waits at most 50 × 100 ms = 5 s for socat to create the link before opening the
            ' form.
            For i As Integer = 1 To 50
                If IO.File.Exists(Silent) Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Modal.Reset()
            App.MyProject.Forms.frmCommunications.USBUserStatus = False
            Dim comm = OpenCommunications(Silent)
            comm.chkShowAllComm.Checked = False
            Questions.Clear()
            QuestionWatch.Start()
            comm.lbUSBDevices.SelectedItem = Silent
            GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(comm.lbUSBDevices, {EventArgs.Empty})
            Modal.Pump(1000)
            QuestionWatch.Stop()
            Assert.Contains(Questions, Function(m) m.Contains("No Device Found On " & Silent))
            Assert.True(comm.Visible)
            Disconnect(comm)
        Finally
            ' Finally kills socat even when an assertion fails, so the link does not outlive the
            ' test.
            socat.Kill()
        End Try
    End Sub

    ' Rules: ticked soft keys are sent again on each tick of the pull timer.
    <Fact>
    Public Sub TickedSoftKeysRepeatOnThePullTimer()
        Using d As New Device("transmitter.garvidex6", Port)
            Modal.Reset()
            Dim comm = OpenCommunications()
            comm.chkShowAllComm.Checked = True
            comm.USBUserStatus = False
            DoubleClickPort(comm)
            comm.btnSoftKey2.Text = "cpuId"
            ' Soft key 2 is ticked and pulling switched on; PollForData is set as well so the pull
            ' timer runs.
            comm.cb2.Checked = True
            PollForData = True
            comm.chkPull.Checked = True
            Modal.Pump(300)
            ' The value changes after pulling has started, so seeing the new value proves the key
            ' was sent again on a later tick rather than only once.
            d.SetValues("cpuId=0000BEEF")
            Modal.WaitFor(Function() comm.txtReceived.Text = "cpuId=0000BEEF")
            comm.chkPull.Checked = False
            comm.cb2.Checked = False
            Assert.Equal("cpuId=0000BEEF", comm.txtReceived.Text)
            comm.chkShowAllComm.Checked = False
            Disconnect(comm)
        End Using
    End Sub

    ' Rules: the logging check boxes write the traffic to SendRecieveData.txt and receive errors to SendRecieveErrorLog.txt.
    <Fact>
    Public Sub LoggingCheckBoxesWriteTheirFiles()
        Using d As New Device("transmitter.garvidex6", Port)
            Modal.Reset()
            Dim comm = OpenCommunications()
            comm.chkShowAllComm.Checked = True
            comm.USBUserStatus = False
            DoubleClickPort(comm)
            comm.chkLogTxRequests.Checked = True
            comm.chkLogRx.Checked = True
            comm.chkLogRxErrors.Checked = True
            comm.txtSend.Text = "cpuId="
            comm.btnSend.PerformClick()
            comm.txtSend.Text = "noSuchKey="
            comm.btnSend.PerformClick()
            Modal.Pump(500)
            comm.chkLogTxRequests.Checked = False
            comm.chkLogRx.Checked = False
            comm.chkLogRxErrors.Checked = False
            ' The logging may still hold the files open, so both are read through ReadShared.
            Dim data As String = ReadShared(IO.Path.Combine(Application.UserAppDataPath, "SendRecieveData.txt"))
            ' Each logged request is prefixed with "_" and followed on the next line by its reply.
            Assert.Contains("_cpuId=" & vbCrLf & "cpuId=5C21A0F7", data)
            Dim errors As String = ReadShared(IO.Path.Combine(Application.UserAppDataPath, "SendRecieveErrorLog.txt"))
            Assert.Contains("_Command: noSuchKey=, Response: Unknown Command/Key: noSuchKey=", errors)
            comm.chkShowAllComm.Checked = False
            Disconnect(comm)
        End Using
    End Sub

    Private Shared Function ReadShared(file As String) As String
        ' FileShare.ReadWrite allows opening a file that another handle still has open for
        ' writing.
        Using r As New IO.StreamReader(New IO.FileStream(file, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite))
            Return r.ReadToEnd()
        End Using
    End Function
End Class
