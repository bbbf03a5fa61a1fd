Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports App = LanteZo.My
Imports LanteZo
Imports Xunit

Public MustInherit Class ReportsTestBase
    ''' <summary>
    ''' The derived tests create each Device on this port name, and the name must appear in the
    ''' communications form's USB list before they connect.
    ''' </summary>
    Protected Const PortName As String = "/dev/ttyUSB42"

    ''' <summary>
    ''' Gathers every Label in the form, at any depth, as Name=Text pairs joined with semicolons, so
    ''' one Contains can search all shown values, for example "lblDTuneLowKp=50.00".
    ''' </summary>
    Protected Shared Function Report(f As Form) As String
        Dim texts As New List(Of String)
        ' walk is declared before its lambda is assigned so that the lambda can call itself for
        ' each child control.
        Dim walk As Action(Of Control) = Nothing
        walk = Sub(c)
                   ' Only Label controls are recorded, but the recursion still enters every
                   ' container, so labels inside panels and tab pages are found.
                   If TypeOf c Is Label Then texts.Add(c.Name & "=" & c.Text)
                   For Each child As Control In c.Controls
                       walk(child)
                   Next
               End Sub
        walk(f)
        Return String.Join(";", texts)
    End Function

    ''' <summary>
    ''' Selects the device's port on the communications form and raises a double-click on it, then
    ''' returns the dashboard that fits the connected device. The result is typed Object because it
    ''' can be either form.
    ''' </summary>
    Protected Shared Function Connect(d As Device, password As String) As Object
        Modal.Reset()
        AnswerQuestions()
        ' These settings describe an accepted, registered install, unlike StartTests, where an
        ' unconfirmed key brings up the registration form.
        App.MySettings.Default.AcceptUserAgreement = True
        App.MySettings.Default.SoftwareProductKeysConfirmed = True
        App.MySettings.Default.CloseWindowAfterUpdate = False
        ForceCloseFromMainUI = False
        Dim comm = App.MyProject.Forms.frmCommunications
        comm.Show()
        ' The port can only be selected once the device's port is listed.
        Modal.WaitFor(Function() comm.lbUSBDevices.Items.Contains(d.Port))
        comm.txtPassword.Text = password
        comm.lbUSBDevices.SelectedItem = d.Port
        ' OnDoubleClick is protected, so it is raised through reflection; the list's double-click
        ' handling is what opens the connection here.
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(comm.lbUSBDevices, {EventArgs.Empty})
        ' Pump gives the connection time to finish and the dashboard time to show.
        Modal.Pump(1500)
        ' DeviceType is read after connecting: a value starting with AVC selects the controller
        ' dashboard, and any other value selects the transmitter dashboard.
        If DeviceType.StartsWith("AVC") Then Return App.MyProject.Forms.frmAVC_Main
        Return App.MyProject.Forms.frmMain
    End Function

    ''' <summary>
    ''' Stops every dashboard timer and the shared polling flag before the disconnect click, so no
    ''' timer tick polls while the disconnect runs.
    ''' </summary>
    Protected Shared Sub Disconnect()
        Dim avc = App.MyProject.Forms.frmAVC_Main
        avc.tmrPollForActiveData.Enabled = False
        avc.tmrUpdateData.Enabled = False
        avc.tmrUpdateStripChart.Enabled = False
        avc.Hide()
        App.MyProject.Forms.frmMain.tmrPollForActiveData.Enabled = False
        App.MyProject.Forms.frmMain.Hide()
        PollForData = False
        Dim comm = App.MyProject.Forms.frmCommunications
        ' GetType(Button) picks Button's own protected OnClick, which is raised here as a click on
        ' Disconnect would raise it.
        GetType(Button).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(comm.btnDisconnect, {EventArgs.Empty})
        ' Pump lets the disconnect complete before the caller's Using block disposes the device.
        Modal.Pump(300)
    End Sub

    ''' <summary>Types text into a box as a user would: the box's KeyDown follows.</summary>
    Protected Shared Sub Type(box As TextBox, text As String)
        ' Unlike the MiscTests helper, this one raises KeyDown rather than KeyUp after setting the
        ' text, and it focuses the box first as a user would.
        box.Focus()
        box.Text = text
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {New KeyEventArgs(Keys.D0)})
    End Sub
End Class

Public Class ViewAllTests
    Inherits ReportsTestBase

    ' View > All Parameters on the transmitter reads every value, clears them, and writes an edited one.
    <Fact>
    Public Sub ViewAllReadsClearsAndWritesAValue()
        Using d As New Device("transmitter.garvidex6", PortName)
            ' Connect returns Object, and assigning it to frmMain expects the transmitter
            ' dashboard.
            Dim main As frmMain = Connect(d, "")
            Assert.True(main.Visible)
            Dialog(Of frmViewAll)(Sub() main.AllParametersToolStripMenuItem2.PerformClick(),
                Sub(f)
                    ' Get All reads every parameter, including the tag EX-07 that the device
                    ' starts with.
                    f.btnGetAll.PerformClick()
                    Assert.Equal("EX-07", f.txt_DevTagString.Text)
                    f.btnClearAll.PerformClick()
                    Assert.Equal("", f.txt_DevTagString.Text)
                    ' The typed text, followed by its KeyDown, enables the write button for that
                    ' field.
                    Type(f.txt_DevTagString, "EX-08")
                    Assert.True(f.btn_Write_tagString.Enabled)
                    f.btn_Write_tagString.PerformClick()
                    Assert.Equal("EX-08", f.txt_DevTagString.Text)
                    ' PollData asks the device directly, so this proves the write reached the
                    ' device and not only the box.
                    Assert.Equal("tagString=EX-08", CStr(App.MyProject.Forms.frmCommunications.PollData("tagString", "tagString=")))
                End Sub)
            ' Disconnect runs inside the Using block, so the port closes before the device is
            ' disposed.
            Disconnect()
        End Using
    End Sub
End Class

Public Class ControllerReportTests
    Inherits ReportsTestBase

    ' The controller's parameters report (all pages) and tabbed print show the device's values and print through the PrintForm preview.
    <Fact>
    Public Sub ControllerReportsShowTheValuesAndPrint()
        Using d As New Device("controller.avc6", PortName)
            ' The password is set on the communications form before connecting, and the result is
            ' the controller dashboard.
            Dim main As frmAVC_Main = Connect(d, "PrintAllPages")
            ' The D-Tune values for page 2 are read with the communications form's AVC6000 commands.
            Dim click = GetType(Button).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance)
            ' Polling is off while the two calibration buttons are invoked directly, and it is
            ' turned back on afterwards.
            PollForData = False
            click.Invoke(App.MyProject.Forms.frmCommunications.btnAVC5_KpCal, {EventArgs.Empty})
            click.Invoke(App.MyProject.Forms.frmCommunications.btnAVC5_KiCal, {EventArgs.Empty})
            PollForData = True
            Dim shown As New List(Of String)
            ' The report opens its pages as modal forms one after another, and the menu click does
            ' not return while one of them is open, so a timer inspects each page and closes it.
            Dim watch As New Timer With {.Interval = 200}
            AddHandler watch.Tick,
                Sub()
                    ' Ticks that arrive while WaitTicker is on the call stack are skipped, so
                    ' pages are handled only from the outer message loop.
                    If New StackTrace().ToString().Contains("WaitTicker") Then Return
                    ' The open forms are copied first because closing one changes
                    ' Application.OpenForms during the loop.
                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        If Not f.Visible OrElse Not f.Modal Then Continue For
                        If TypeOf f Is frmViewControllerParameters OrElse TypeOf f Is frmAVC_ConfigFormPg2_8x11 Then
                            ' The timer stops while a page is handled, since Pump could otherwise
                            ' deliver another tick into this handler; it restarts after the page
                            ' closes.
                            watch.Stop()
                            ' Under Xvfb no window manager activates the window, and page 2 fills its labels on activation.
                            GetType(Form).GetMethod("OnActivated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {EventArgs.Empty})
                            Modal.Pump()
                            shown.Add(f.GetType().Name & ":" & Report(f))
                            f.Close()
                            watch.Start()
                        End If
                    Next
                End Sub
            watch.Start()
            ' The click returns only after the timer has closed every page the report opened.
            main.ParametersReportToolStripMenuItem.PerformClick()
            Modal.Pump()
            watch.Dispose()
            ' Four pages were shown and closed, and the second page is among them.
            Assert.Equal(4, shown.Count)
            Assert.Contains(shown, Function(s) s.StartsWith("frmAVC_ConfigFormPg2_8x11:"))
            ' The low proportional D-Tune value is the device's Kp (0.50), not its Ki (0.10).
            Assert.Contains(shown, Function(s) s.Contains("lblDTuneLowKp=50.00"))

            ' Test Print opens the tabbed parameters form, where 1500 is expected among the max
            ' CFM values.
            Dialog(Of frmViewControllerParameters)(Sub() main.TestPrintToolStripMenuItem.PerformClick(),
                Sub(f)
                    Assert.Contains("1500", f.lblAdj_maxCfm1_2.Text)
                    ' Preview is used instead of a printer, so no printer is needed.
                    f.PrintForm1.PrintAction = Drawing.Printing.PrintAction.PrintToPreview
                    ' Messages are cleared so that the preview message checked below comes from
                    ' this print only.
                    Modal.Messages.Clear()
                    Dim printer As New Timer With {.Interval = 200}
                    AddHandler printer.Tick,
                        Sub()
                            ' The print dialog is recognised as a visible modal form whose type
                            ' name contains CommonDialog, and it is closed with OK so printing
                            ' goes on.
                            Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso x.Modal AndAlso x.GetType().FullName.Contains("CommonDialog"))
                            If dialog Is Nothing Then Return
                            printer.Stop()
                            dialog.DialogResult = DialogResult.OK
                        End Sub
                    printer.Start()
                    f.CurrentTabToolStripMenuItem.PerformClick()
                    ' The timer is disposed once the print item returns; if the dialog appeared,
                    ' the timer has already stopped itself.
                    printer.Dispose()
                    Modal.Pump()
                    Assert.Contains("Print preview", Modal.Messages)
                    ' The date and time stamp is shown on the printed form.
                    Assert.True(f.lblDateTimeStamp.Visible)
                End Sub)

            ' A fume hood without sash inputs (sash mode 0): setpoints as volumes, the rest filled in.
            d.SetValues("avSet=3,10,300")
            ' The first avSet value, 3, is what AVC5_avSet1_Mode must read, so the report is
            ' reopened only after the poll has brought it in.
            Modal.WaitFor(Function() Val(AVC5_avSet1_Mode) = 3)
            Dialog(Of frmViewControllerParameters)(Sub() main.TestPrintToolStripMenuItem.PerformClick(),
                Sub(f)
                    ' In this mode the setpoint caption reads Volume and the fume hood tag is
                    ' FH-101.
                    Assert.Equal("Volume", f.Label83.Text)
                    Assert.Equal("FH-101", f.lblTagNameFH.Text)
                End Sub)
            Disconnect()
        End Using
    End Sub
End Class

Public Class TotalizerTests
    Inherits ReportsTestBase

    ' The AccuNet configuration is reset, a new network file is made, node 1 is added, and the node is listed.
    <Fact>
    Public Sub AddedTotalizerNodeIsListed()
        Using d As New Device("controller.avc6", PortName)
            Dim main As frmAVC_Main = Connect(d, "")
            ' Reset ends with a completion message, after which the device reports AccuNet id 127.
            main.ResetDeviceConfigurationToolStripMenuItem.PerformClick()
            Modal.Pump()
            Assert.Contains("Reset Device AccuNet Configuration Completed", Questions)
            Assert.Equal("AimAccunetId=127", CStr(App.MyProject.Forms.frmCommunications.PollData("AimAccunetId", "AimAccunetId=")))

            ' The network file lives in the temp folder and is deleted first so that the program
            ' creates it anew; File.Delete does nothing when the file is missing.
            Dim network = Path.Combine(Path.GetTempPath(), "reports-tests-network.anc")
            File.Delete(network)
            ' The path is queued as Modal's next answer before the menu item that needs it is
            ' clicked.
            Modal.Answers.Enqueue(network)
            ' The count prompt is the program's own form titled "Configure A New AccuNet Network";
            ' the timer puts 2 in its first text box and closes it with OK.
            Dim count As New Timer With {.Interval = 200}
            AddHandler count.Tick,
                Sub()
                    Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso x.Text = "Configure A New AccuNet Network")
                    If box Is Nothing Then Return
                    count.Stop()
                    Modal.Find(box, Function(c) TypeOf c Is TextBox).Text = "2"
                    box.DialogResult = DialogResult.OK
                End Sub
            count.Start()
            Dialog(Of frmTotalizerConfiguration)(Sub() main.GenerateNewNetworkConfigurationFileToolStripMenuItem.PerformClick(),
                Sub(f)
                    ' Before configuring, the form shows the id 127 left by the reset.
                    Assert.Equal("127", f.lblAccuNetId.Text)
                    f.txtAccunetDefaultValue1.Text = "480"
                    ' A click counts only once the form takes input.
                    Modal.WaitFor(Function() f.btnAccunetId1Config.CanSelect)
                    ' Configures the connected device as node 1, with the default value 480 typed
                    ' above.
                    f.btnAccunetId1Config.PerformClick()
                    Modal.Pump()
                    Assert.Contains("Device Configured as Accunet Device ID 1", Questions)
                End Sub)
            ' With a count of 2, the file holds the leading 0 line and one line per node: node 1
            ' with 480, its serial and its tag, and node 2 still empty, which makes three lines in
            ' all.
            Dim rows = File.ReadAllLines(network)
            Assert.Equal(3, rows.Length)
            Assert.Equal("0", rows(0).Trim())
            Assert.Equal("False,1,480,1000123,FH-101", rows(1))
            Assert.StartsWith("True,2,0,", rows(2))
            ' The device itself now answers with id 1.
            Assert.Equal("AimAccunetId=1", CStr(App.MyProject.Forms.frmCommunications.PollData("AimAccunetId", "AimAccunetId=")))

            ' An existing file with only the totalizer line, as left by a cancelled count prompt,
            ' asks for the count again and is written back with the devices when closed.
            File.WriteAllLines(network, {"0"})
            ' The file now holds only the 0 line and no node lines, so the count prompt must
            ' appear again and receive the same path.
            Modal.Answers.Enqueue(network)
            ' The same timer answers the prompt again with 2.
            count.Start()
            Dialog(Of frmTotalizerConfiguration)(Sub() main.ExistingNetworkConfigurationFileToolStripMenuItem.PerformClick(),
                Sub(f) Assert.False(count.Enabled, "no count prompt"))
            count.Dispose()
            ' Closing the form writes the two node lines back, giving three lines again.
            Assert.Equal(3, File.ReadAllLines(network).Length)

            Dialog(Of frmAccuNetInfo)(Sub() main.DeviceConfigurationListToolStripMenuItem.PerformClick(),
                Sub(f)
                    ' The refresh timer is stopped so the grid does not change while it is read.
                    f.Timer1000.Enabled = False
                    ' Only the configured node 1 is listed, online, with its value 480 in the
                    ' fourth column.
                    Assert.Equal(1, f.dgvAccuNetNetwork.Rows.Count)
                    Assert.Equal("(1) online", f.dgvAccuNetNetwork.Rows(0).Cells(0).Value)
                    Assert.Equal("480", f.dgvAccuNetNetwork.Rows(0).Cells(3).Value)
                End Sub)
            Dim comm = App.MyProject.Forms.frmCommunications
            Dialog(Of FrmTotalizerListings)(Sub() comm.AccuNetListingToolStripMenuItem.PerformClick(),
                Sub(f)
                    ' Refresh reads the list from the device, and the listing ends with the
                    ' device's end-of-list line.
                    f.btnAimTotalizerListRefresh.PerformClick()
                    Assert.Contains("(1) online", f.rtbTotalizerListing.Text)
                    Assert.Contains("AimTotalizer= End of List", f.rtbTotalizerListing.Text)
                End Sub)
            Disconnect()
        End Using
    End Sub
End Class
