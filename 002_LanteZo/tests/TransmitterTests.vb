Imports System.Drawing.Printing
Imports System.Reflection
Imports System.Windows.Forms
Imports App = LanteZo.My
Imports LanteZo
Imports Xunit

Public Class TransmitterTests
    ''' <summary>
    ''' The tests create each Device on this port, which is kept apart from the one in
    ''' ReportsTestBase.
    ''' </summary>
    Private Const Port As String = "/dev/ttyUSB37"

    ''' <summary>
    ''' Texts of every frmQuestionBox the watcher answered, in order. Connect clears the list, and
    ''' the tests search it for the program's messages.
    ''' </summary>
    Private Shared ReadOnly Questions As New List(Of String)
    ''' <summary>
    ''' Button captions to click, one per question in order; when the queue is empty, the watcher
    ''' clicks OK.
    ''' </summary>
    Private Shared ReadOnly QuestionAnswers As New Queue(Of String)
    ''' <summary>
    ''' The timer runs from Connect to CloseMain, so every question raised during a test is
    ''' answered.
    ''' </summary>
    Private Shared WithEvents QuestionWatch As New Timer With {.Interval = 100}
    ''' <summary>
    ''' Called once, right after the next answer, and then cleared, so it never runs for a later
    ''' question.
    ''' </summary>
    Private Shared AfterAnswer As Action

    ' Answers the program's own message form (frmQuestionBox) with the next queued button caption (OK when none) and keeps its text.
    Private Shared Sub QuestionWatch_Tick(sender As Object, e As EventArgs) Handles QuestionWatch.Tick
        ' The forms are copied to a list because clicking a button may close a form and change
        ' OpenForms during the loop.
        For Each f As frmQuestionBox In Application.OpenForms.OfType(Of frmQuestionBox)().ToList()
            If f.Visible Then
                Questions.Add(f.lblQuestionBoxQuestion.Text)
                Dim caption As String = If(QuestionAnswers.Count > 0, QuestionAnswers.Dequeue(), "OK")
                ' Modal.Find looks among the form's controls for a button whose caption equals the
                ' queued one.
                Dim b = CType(Modal.Find(f, Function(c) TypeOf c Is Button AndAlso c.Text = caption), Button)
                ' If the form has no button with the queued caption, the form is closed instead,
                ' so the question cannot block the test.
                If b IsNot Nothing Then b.PerformClick() Else f.Close()
                If AfterAnswer IsNot Nothing Then AfterAnswer() : AfterAnswer = Nothing
            End If
        Next
    End Sub

    ''' <summary>
    ''' The windows the print watcher answered, as "dialog" or "preview" for each window, in order.
    ''' </summary>
    Private Shared ReadOnly PrintWindows As New List(Of String)
    Private Shared WithEvents PrintWatch As New Timer With {.Interval = 100}

    ' Answers Mono's print dialog and the print preview window with OK and keeps their kinds.
    Private Shared Sub PrintWatch_Tick(sender As Object, e As EventArgs) Handles PrintWatch.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            Dim kind As String = f.GetType().FullName
            ' Only visible modal windows are taken, and their kind is recognised from the type
            ' name alone.
            If f.Visible AndAlso f.Modal AndAlso (kind.Contains("CommonDialog") OrElse kind.Contains("PrintPreview")) Then
                PrintWindows.Add(If(kind.Contains("PrintPreview"), "preview", "dialog"))
                ' OK and Print are accepted both plain and with the & accelerator.
                Dim ok = CType(Modal.Find(f, Function(c) TypeOf c Is Button AndAlso {"OK", "&OK", "Print", "&Print"}.Contains(c.Text)), Button)
                ' With no such button, setting DialogResult alone closes the modal window.
                If ok IsNot Nothing Then ok.PerformClick() Else f.DialogResult = DialogResult.OK
            End If
        Next
    End Sub

    ' Runs work on the program's own instance of dialog T once it has shown (its Load has ended), then closes it.
    Private Shared Sub OnDialog(Of T As Form)(work As Action(Of T))
        ' My.Forms has one property per form, named after its type, so the property is read by
        ' name through reflection; reading it creates the form when none exists.
        Dim f = CType(App.MyProject.Forms.GetType().GetProperty(GetType(T).Name).GetValue(App.MyProject.Forms), T)
        Dim tm As New Timer With {.Interval = 100}
        ' The Shown handler removes itself, so work runs for the next showing only; a later
        ' OnDialog for the same type adds its own handler.
        Dim shown As EventHandler = Sub()
                                        RemoveHandler f.Shown, shown
                                        ' work is not run inside Shown but from a timer tick 100
                                        ' later, once the shown form's message loop is running.
                                        tm.Start()
                                    End Sub
        AddHandler tm.Tick, Sub()
                                ' The timer is stopped first so that work runs once.
                                tm.Stop()
                                Try
                                    work(f)
                                Finally
                                    ' The form closes even when an assertion in work fails, so the
                                    ' click that opened it returns.
                                    f.Close()
                                End Try
                            End Sub
        ' OnDialog only waits for the next Shown, so it must be called before the action that
        ' shows the form.
        AddHandler f.Shown, shown
    End Sub

    Private Shared Sub Raise(target As Object, method As String, arg As Object)
        ' The method is looked up on the runtime type as the first non-public method with that
        ' name and one parameter; Invoke then reaches the protected member.
        target.GetType().GetMethods(BindingFlags.NonPublic Or BindingFlags.Instance).First(Function(x) x.Name = method AndAlso x.GetParameters().Length = 1).Invoke(target, {arg})
    End Sub

    ' Types the text into the box as the user does: a key press per character.
    Private Shared Sub Type(box As TextBox, text As String)
        ' The box is emptied first, so the typed text replaces whatever it held.
        box.Text = ""
        For Each ch As Char In text
            Dim e As New KeyPressEventArgs(ch)
            Raise(box, "OnKeyPress", e)
            ' A KeyPress handler that sets Handled rejects the character, as it would for a user:
            ' "18x00" typed into the full-scale box becomes 1800 once the x is refused.
            If Not e.Handled Then box.Text &= ch
        Next
        ' After the characters, a single KeyDown with key A follows, for forms that react to
        ' KeyDown rather than to KeyPress.
        Raise(box, "OnKeyDown", New KeyEventArgs(Keys.A))
    End Sub

    Private Shared Sub Choose(combo As ComboBox, index As Integer)
        combo.SelectedIndex = index
        ' Setting SelectedIndex in code does not raise SelectionChangeCommitted, which a user's
        ' choice raises, so it is raised here.
        Raise(combo, "OnSelectionChangeCommitted", EventArgs.Empty)
    End Sub

    Private Shared Function Bac(f As Form) As ComboBox
        ' The units combo is found by its Name through Modal.Find.
        Return CType(Modal.Find(f, Function(c) c.Name = "cmboBacNetUnits"), ComboBox)
    End Function

    Private Shared Sub Click(c As Control)
        ' Raises the protected OnClick directly, which also works on labels and gauges that have
        ' no PerformClick.
        Raise(c, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' factory sets the communications form's factory-mode box before connecting; the analog output
    ''' test connects with it on.
    ''' </summary>
    Private Shared Function Connect(d As Device, Optional factory As Boolean = False) As frmMain
        App.MySettings.Default.AcceptUserAgreement = True
        App.MySettings.Default.SoftwareProductKeysConfirmed = True
        App.MySettings.Default.CloseWindowAfterUpdate = False
        ForceCloseFromMainUI = False
        Modal.Reset()
        ' The question record and queue start empty for each connection, and the watcher started
        ' here is stopped in CloseMain.
        Questions.Clear()
        QuestionAnswers.Clear()
        QuestionWatch.Start()
        Dim comm = App.MyProject.Forms.frmCommunications
        comm.Show()
        ' The port can only be selected once the device's port is listed.
        Modal.WaitFor(Function() comm.lbUSBDevices.Items.Contains(d.Port))
        comm.chkFactoryMode.Checked = factory
        comm.lbUSBDevices.SelectedItem = d.Port
        ' The double-click on the port list is raised through the protected OnDoubleClick.
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(comm.lbUSBDevices, {EventArgs.Empty})
        Modal.Pump(1500)
        ' With no window manager, nothing activates the dashboard, so Activate is called and
        ' messages are pumped before the dashboard is returned.
        App.MyProject.Forms.frmMain.Activate()
        Modal.Pump(500)
        Return App.MyProject.Forms.frmMain
    End Function

    ' Runs act from a timer once it fires inside a dashboard poll tick's wait, as a user's click lands here.
    Private Shared Sub InsidePollTick(act As Action)
        Dim done As Boolean = False
        Dim t As New Timer With {.Interval = 10}
        AddHandler t.Tick, Sub()
                               ' Every tick comes from the message loop, but only a tick whose
                               ' call stack passes through tmrPollForActiveData_Tick acts, that
                               ' is, one delivered during the poll tick's wait.
                               If Not New StackTrace().ToString().Contains("tmrPollForActiveData_Tick") Then Return
                               t.Stop()
                               act()
                               ' done ends the outer WaitFor once act has returned.
                               done = True
                           End Sub
        t.Start()
        Modal.WaitFor(Function() done)
        ' The timer is disposed after act, so no later tick can run act again.
        t.Dispose()
    End Sub

    ' A window manager marks the window it activates on the root window (_NET_ACTIVE_WINDOW), where Mono's
    ' Form.ActiveForm reads it; with no window manager here, MarkActive does that for a form (0 clears it).
    <Runtime.InteropServices.DllImport("libX11.so.6")> Private Shared Function XOpenDisplay(name As IntPtr) As IntPtr
    End Function
    <Runtime.InteropServices.DllImport("libX11.so.6")> Private Shared Function XDefaultRootWindow(display As IntPtr) As IntPtr
    End Function
    <Runtime.InteropServices.DllImport("libX11.so.6")> Private Shared Function XInternAtom(display As IntPtr, name As String, onlyIfExists As Boolean) As IntPtr
    End Function
    <Runtime.InteropServices.DllImport("libX11.so.6")> Private Shared Function XChangeProperty(display As IntPtr, window As IntPtr, [property] As IntPtr, type As IntPtr, format As Integer, mode As Integer, ByRef data As IntPtr, count As Integer) As Integer
    End Function
    <Runtime.InteropServices.DllImport("libX11.so.6")> Private Shared Function XCloseDisplay(display As IntPtr) As Integer
    End Function

    Private Shared Sub MarkActive(window As IntPtr)
        Dim display = XOpenDisplay(IntPtr.Zero)
        ' Writes the handle as a single 32-bit item on the root window. XOpenDisplay with a null
        ' name uses the DISPLAY environment variable, and a display is opened and closed on every
        ' call.
        XChangeProperty(display, XDefaultRootWindow(display), XInternAtom(display, "_NET_ACTIVE_WINDOW", False), New IntPtr(33), 32, 0, window, 1)
        XCloseDisplay(display)
    End Sub

    ''' <summary>
    ''' Closes a dashboard whether or not it is still open, leaves the communications form
    ''' disconnected, and stops the question watcher.
    ''' </summary>
    Private Shared Sub CloseMain(main As frmMain)
        ' No answers any prompt the exit raises, the flash question among them, unless a test has
        ' queued another answer.
        Modal.DefaultAnswer = DialogResult.No
        ' A test may already have closed the dashboard, for example through a tag change.
        If Not main.IsDisposed Then main.EXITToolStripMenuItem.PerformClick()
        Modal.Pump(800)
        Dim comm = App.MyProject.Forms.frmCommunications
        ' Polling is stopped before the disconnect click, as in ReportsTestBase.Disconnect.
        PollForData = False
        GetType(Button).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(comm.btnDisconnect, {EventArgs.Empty})
        Modal.Pump(300)
        QuestionWatch.Stop()
    End Sub

    ' At user level 0, set anew (communications is rebuilt), the dashboard polls once the window manager activates it as it shows.
    <Fact>
    Public Sub DashboardPollsOnceActivatedAtLevel0()
        Using d As New Device("transmitter.garvidex6", Port)
            Modal.Reset()
            ' "0" is the answer queued for the user-level prompt that the button raises.
            Modal.Answers.Enqueue("0")
            Click(App.MyProject.Forms.frmCommunications.btnSetUserLevel)
            ' Raising OnActivated when the dashboard is shown does what a window manager would do
            ' as the dashboard appears.
            AddHandler App.MyProject.Forms.frmMain.Shown, Sub(f, e) Raise(f, "OnActivated", e)
            Dim main = Connect(d)
            Try
                d.SetValues("flowStatus=1234.0,0")
                ' The poll must carry the new value to the label, where 1234.0 shows as 1234.
                Modal.WaitFor(Function() main.lblValveAirflow.Text = "1234")
                Assert.Equal("1234", main.lblValveAirflow.Text)
            Finally
                CloseMain(main)
            End Try
        End Using
    End Sub

    ' The dashboard shows and follows the transmitter; SYSTEM > Exit asks about flash: Cancel keeps it open
    ' and following, Yes (clicked while a poll tick runs) ends on a usable communications form (no device read
    ' from that tick afterwards), from which a new connection opens the dashboard again.
    <Fact>
    Public Sub DashboardFollowsTheTransmitterAndClosingAsksAboutFlash()
        Using d As New Device("transmitter.garvidex6", Port)
            Dim main = Connect(d)
            Try
                Assert.True(main.Visible)
                ' 845 is the airflow the device starts with.
                Modal.WaitFor(Function() main.lblValveAirflow.Text = "845")
                Assert.Equal("845", main.lblValveAirflow.Text)
                Assert.Equal("4-20mA", main.lblAnalogOutputSignalType.Text)
                ' After flDirty=1 the dashboard must show lblUpdateFlash, which the wait below
                ' checks.
                d.SetValues("flDirty=1")
                Modal.WaitFor(Function() main.lblUpdateFlash.Visible)
                ' Cancel to the flash question leaves the dashboard open.
                Modal.Answers.Enqueue(DialogResult.Cancel)
                main.EXITToolStripMenuItem.PerformClick()
                Assert.False(main.IsDisposed)
                ' Both values change together, so the wait below proves the dashboard still polls
                ' after the cancelled exit.
                d.SetValues("flowStatus=1234.0,0", "flDirty=1")
                Modal.WaitFor(Function() main.lblValveAirflow.Text = "1234" AndAlso main.lblUpdateFlash.Visible)
                Assert.Equal("1234", main.lblValveAirflow.Text)
                Assert.True(main.lblUpdateFlash.Visible)
                Modal.Answers.Enqueue(DialogResult.Yes)
                ' Yes is clicked during a poll tick's wait, the case in which that tick must not
                ' read the device once the dashboard is gone.
                InsidePollTick(Sub() main.EXITToolStripMenuItem.PerformClick())
                Assert.Contains(Modal.Messages, Function(m) m.Contains("Save Changes To Flash?"))
                Assert.Contains("Changes Saved, Flash Updated", Questions)
                Assert.True(main.IsDisposed)
                ' An enabled pnlCommForm shows the communications form is usable again.
                Assert.True(App.MyProject.Forms.frmCommunications.Visible AndAlso App.MyProject.Forms.frmCommunications.pnlCommForm.Enabled)
                ' A second Connect to the same device proves the dashboard can be opened again
                ' after it was closed.
                main = Connect(d)
                Modal.WaitFor(Function() main.lblValveAirflow.Text = "1234")
                Assert.Equal("1234", main.lblValveAirflow.Text)
            Finally
                CloseMain(main)
            End Try
        End Using
    End Sub

    ' Rules: a transmitter that answers the system information poll with its error reply still connects, and the dashboard follows it.
    <Fact>
    Public Sub AnErrorReplyToSystemInfoStillConnects()
        Using d As New Device("transmitter.garvidex6", Port, "sysInfo1")
            Dim main = Connect(d)
            Try
                Modal.WaitFor(Function() main.lblValveAirflow.Text = "845")
                Assert.Equal("845", main.lblValveAirflow.Text)
            Finally
                CloseMain(main)
            End Try
        End Using
    End Sub

    ' The balancer report opens on its commissioning page with the transmitter's values; the print items print the current tab or every tab.
    <Fact>
    Public Sub ReportsShowTheValuesAndPrintTheCurrentOrAllTabs()
        Using d As New Device("transmitter.garvidex6", Port)
            Dim main = Connect(d)
            Try
                ' Results are copied into locals because the dialog closes before the assertions
                ' run.
                Dim selected As TabPage = Nothing, serial = "", tag = "", signal = "", printedCurrent = "", printedAll = ""
                ' OnDialog is set up before the menu click that shows the report.
                OnDialog(Of frmViewTransmitterParameters)(
                    Sub(r)
                        selected = r.tcTransmitterParameters.SelectedTab
                        serial = r.lblCommisheSn.Text
                        tag = r.lblCommishTagName.Text
                        signal = r.lblCommishaoCfg1.Text
                        ' Preview is used instead of a printer, and PrintWatch answers the dialog
                        ' and preview windows.
                        r.PrintForm1.PrintAction = PrintAction.PrintToPreview
                        PrintWindows.Clear()
                        PrintWatch.Start()
                        Modal.Messages.Clear()
                        r.CurrentTabToolStripMenuItem.PerformClick()
                        ' The record joins the watcher's windows with Modal's messages, so
                        ' counting entries that end in "preview" covers either source.
                        printedCurrent = String.Join(",", PrintWindows.Concat(Modal.Messages))
                        PrintWindows.Clear()
                        Modal.Messages.Clear()
                        r.AllTabsToolStripMenuItem.PerformClick()
                        printedAll = String.Join(",", PrintWindows.Concat(Modal.Messages))
                        PrintWatch.Stop()
                    End Sub)
                main.BalancerReportToolStripMenuItem.PerformClick()
                Assert.Equal("TabCommissioningPage", selected.Name)
                Assert.Equal("1000456", serial.Trim())
                Assert.Equal("EX-07", tag.Trim())
                Assert.Equal("4-20mA", signal)
                ' Printing the current tab produces one preview, and printing all tabs produces
                ' five.
                Assert.Equal(1, printedCurrent.Split(","c).Count(Function(w) w.EndsWith("preview")))
                Assert.Equal(5, printedAll.Split(","c).Count(Function(w) w.EndsWith("preview")))

                ' The tag changes on the device before All Parameters opens, so the reread shows
                ' EX-99.
                d.SetValues("tagString=EX-99")
                OnDialog(Of frmViewTransmitterParameters)(
                    Sub(r)
                        selected = r.tcTransmitterParameters.SelectedTab
                        tag = r.lblInfo_TagName.Text
                    End Sub)
                main.AllParametersToolStripMenuItem.PerformClick()
                ' All Parameters opens the same form, but on its adjustment page instead of the
                ' commissioning page.
                Assert.Equal("TabAdjustment", selected.Name)
                Assert.Equal("EX-99", tag.Trim())
            Finally
                CloseMain(main)
            End Try
        End Using
    End Sub
    ' The balancer offset (sent, or kept when closing answers Yes), the filters and the units dialogs show the transmitter's values, write the edited ones and read them back.
    <Fact>
    Public Sub OffsetFiltersAndUnitsAreWrittenAndReadBack()
        Using d As New Device("transmitter.garvidex6", Port)
            Dim main = Connect(d)
            Try
                ' An adjCfm of 0.05 shows as an offset of 5.00: 0.05 × 100.
                d.SetValues("adjCfm=0.05,0.05")
                Dim before = "", proposed = "", after = "", lower = "", kept = ""
                OnDialog(Of frmAirflowAdjustments)(
                    Sub(f)
                        before = f.lblCurrentActiveOffset.Text
                        Type(f.txtDisplayedAirflow, "1000")
                        Type(f.txtMeasuredAirflow, "1045")
                        proposed = f.txtVelociytEqualPercentAdjust.Text
                        Type(f.txtMeasuredAirflow, "800")
                        lower = f.txtVelociytEqualPercentAdjust.Text
                        ' Send applies the proposed -15.79, which the dialog then shows as the
                        ' active offset.
                        Click(f.btnSend)
                        after = f.lblCurrentActiveOffset.Text
                        ' The changed offset of 12 is left unsent; closing the dialog asks whether
                        ' to update the transmitter, and Yes is queued for that question.
                        Type(f.txtVelociytEqualPercentAdjust, "12")
                        QuestionAnswers.Enqueue("Yes")   ' to "Update Transmitter?" on closing
                        AfterAnswer = Sub() MarkActive(f.Handle)   ' the window manager activates the dialog again once its question closes
                    End Sub)
                main.AirflowAdjustToolStripMenuItem.PerformClick()
                ' The active-window mark is cleared so it does not point at the closed dialog
                ' later on.
                MarkActive(IntPtr.Zero)
                OnDialog(Of frmAirflowAdjustments)(Sub(f) kept = f.lblCurrentActiveOffset.Text)
                main.AirflowAdjustToolStripMenuItem.PerformClick()
                ' The second opening shows 12.00, so the Yes given on closing wrote the typed 12.
                Assert.Equal("5.00", before)
                Assert.Equal("10", proposed)
                Assert.Equal("-15.79", lower)
                Assert.Equal("-15.79", after)
                Assert.Equal("12.00", kept)

                Dim shown = "", reread = ""
                OnDialog(Of frmFilters)(
                    Sub(f)
                        ' Moving the slider shows the value together with the Send button; after
                        ' sending, the reopened dialog shows 75 with Send hidden.
                        f.sliderVolumeFilter.Value = 75
                        shown = f.lblVolumeFilterValue.Text & "," & f.btnSend.Visible
                        Click(f.btnSend)
                    End Sub)
                main.FiltersToolStripMenuItem.PerformClick()
                OnDialog(Of frmFilters)(Sub(f) reread = f.lblVolumeFilterValue.Text & "," & f.btnSend.Visible)
                main.FiltersToolStripMenuItem.PerformClick()
                Assert.Equal("75,True", shown)
                Assert.Equal("75,False", reread)

                Dim units = ""
                OnDialog(Of frmUnitsSelect)(
                    Sub(f)
                        ' Both combos start at index 0 and read 2 after the update.
                        units = Bac(f).SelectedIndex & "," & f.cmboAfcVolumeUnits.SelectedIndex
                        Choose(Bac(f), 2)
                        Choose(f.cmboAfcVolumeUnits, 2)
                        Click(f.cmdUpdateController)
                    End Sub)
                main.AirflowUnitsToolStripMenuItem.PerformClick()
                OnDialog(Of frmUnitsSelect)(Sub(f) units &= ";" & Bac(f).SelectedIndex & "," & f.cmboAfcVolumeUnits.SelectedIndex)
                main.AirflowUnitsToolStripMenuItem.PerformClick()
                Assert.Equal("0,0;2,2", units)

                Dim ident = ""
                OnDialog(Of frmTransmitterIdentification)(
                    Sub(f)
                        ident = f.txtTagName.Text & "," & f.txtModelNumber.Text
                        ' Changing the model leaves the dashboard open, and the second opening
                        ' shows the new model with the update button hidden.
                        Type(f.txtModelNumber, "GARVIDEX6000-X")
                        Click(f.cmdUpdateController)
                    End Sub)
                main.TransmitterIdentificationToolStripMenuItem1.PerformClick()
                OnDialog(Of frmTransmitterIdentification)(
                    Sub(f)
                        ident &= ";" & f.txtModelNumber.Text & "," & f.cmdUpdateController.Visible
                        ' Changing the tag, by contrast, ends with "Tag name change completed!"
                        ' answered OK and the dashboard closed.
                        Type(f.txtTagName, "EX-08")
                        QuestionAnswers.Enqueue("OK")
                        Click(f.cmdUpdateController)
                    End Sub)
                main.TransmitterIdentificationToolStripMenuItem1.PerformClick()
                Assert.Equal("EX-07,GARVIDEX6000-D-STD;GARVIDEX6000-X,False", ident)
                Assert.Contains("Tag name change completed!", Questions)
                Assert.True(main.IsDisposed)
                ' The communications form is shown again after the dashboard closes.
                Assert.True(App.MyProject.Forms.frmCommunications.Visible)
            Finally
                ' CloseMain skips EXIT when the dashboard is already disposed.
                CloseMain(main)
            End Try
        End Using
    End Sub

    ' The analog output full scale, signal type and source (the device's full scale sent back unrounded), the AccuNet gauge full scale
    ' and (in factory mode) the airflow settings are written and read back; a context-menu airflow update below the High CFM point is refused.
    <Fact>
    Public Sub AnalogOutputAccuNetAndAirflowAreWrittenAndReadBack()
        Using d As New Device("transmitter.garvidex6", Port)
            ' The airflow settings further down need factory mode, with their panel enabled, as
            ' the first read of True confirms.
            Dim main = Connect(d, True)
            Try
                Dim scale = ""
                OnDialog(Of frmConfigAnalogOutput1)(
                    Sub(f)
                        scale = f.txtAnalogOutputFullScale.Text
                        ' The box's KeyPress handling refuses the x, so 1800 is sent, and after
                        ' sending the Send button is hidden.
                        Type(f.txtAnalogOutputFullScale, "18x00")
                        Click(f.btnSend)
                        scale &= ";" & f.txtAnalogOutputFullScale.Text & "," & f.btnSend.Visible
                    End Sub)
                Click(main.lblDeviceFullScale)
                Assert.Equal("2000;1800,False", scale)

                Dim signal = ""
                OnDialog(Of frmConfigAnalogOutput1Units)(
                    Sub(f)
                        signal = f.cmboAnalogOutputSignalType.SelectedIndex.ToString()
                        ' Signal type index 1 becomes 4, which the second opening reads back.
                        Choose(f.cmboAnalogOutputSignalType, 4)
                        Click(f.btnSend)
                    End Sub)
                Click(main.lblAnalogOutputSignalType)
                OnDialog(Of frmConfigAnalogOutput1Units)(Sub(f) signal &= ";" & f.cmboAnalogOutputSignalType.SelectedIndex)
                Click(main.lblAnalogOutputSignalType)
                Assert.Equal("1;4", signal)

                Dim source = "", fullScale = ""
                ' The device's full scale is 1799.6. The dialog shows it rounded as 1800, but the
                ' device's stored aoScale reply must still start with 1799.6 after the write.
                d.SetValues("aoScale=1,1799.6")
                OnDialog(Of frmOverrideAnalogOutput)(
                    Sub(f)
                        ' With the normal source the manual percent box is visible, and choosing
                        ' source 1 hides it.
                        source = f.cmboNormalOverride.SelectedIndex & "," & f.txtAnalogOutputManualPercent.Visible
                        Choose(f.cmboNormalOverride, 1)
                        Click(f.btnSend)
                        fullScale = CStr(App.MyProject.Forms.frmCommunications.PollData("aoScale", "aoScale=1"))
                    End Sub)
                Click(main.lblAnalogOutputSignalSource)
                OnDialog(Of frmOverrideAnalogOutput)(Sub(f) source &= ";" & f.cmboNormalOverride.SelectedIndex & "," & f.txtAnalogOutputManualPercent.Visible & "," & f.lblOutputFullScale.Text)
                Click(main.lblAnalogOutputSignalSource)
                Assert.Equal("0,True;1,False,1800", source)
                Assert.StartsWith("aoScale=1,1799.6,", fullScale)

                Dim gauge = ""
                ' Raising OnActivated before each gauge click does what a window manager would do
                ' when the dashboard comes forward.
                Raise(main, "OnActivated", EventArgs.Empty)
                OnDialog(Of frmSetAccuNetOutputGaugeFullScale)(
                    Sub(f)
                        gauge = f.txtGaugeFullScale.Text
                        Type(f.txtGaugeFullScale, "1500")
                        Click(f.btnSend)
                    End Sub)
                Click(main.gaugeOutputAccuNetAirflow)
                Raise(main, "OnActivated", EventArgs.Empty)
                OnDialog(Of frmSetAccuNetOutputGaugeFullScale)(Sub(f) gauge &= ";" & f.txtGaugeFullScale.Text)
                Click(main.gaugeOutputAccuNetAirflow)
                ' The gauge full scale starts at 9999 and reads 1500 after sending.
                Assert.Equal("9999;1500", gauge)

                Dim airflow = ""
                OnDialog(Of frmAirflow)(
                    Sub(f)
                        ' Activated is raised on the dialog as well, since without a window
                        ' manager it is never raised otherwise.
                        Raise(f, "OnActivated", EventArgs.Empty)
                        airflow = f.pnlEnable.Enabled & "," & f.txtSensorPair1CfmAdjust.Text & "," & f.txtCh1HighCfm.Text
                        Type(f.txtSensorPair1CfmAdjust, "7")
                        Type(f.txtCh1HighCfm, "1600")
                        Click(f.cmdUpdateControllerView)
                        Type(f.txtCh1HighCfm, "2500")   ' above the full scale 2000: refused, so the reread still shows 1600
                        ' The second update goes through the UpdateController item instead of the
                        ' button.
                        f.UpdateController.PerformClick()
                    End Sub)
                main.AirflowMeasurementToolStripMenuItem.PerformClick()
                OnDialog(Of frmAirflow)(Sub(f) airflow &= ";" & f.txtSensorPair1CfmAdjust.Text & "," & f.txtCh1HighCfm.Text & "," & f.cmdUpdateControllerView.Visible)
                main.AirflowMeasurementToolStripMenuItem.PerformClick()
                ' The sensor adjust of 100 and the High CFM of 1500 become 7 and 1600; the refused
                ' 2500 is not written, and the update button is hidden on rereading.
                Assert.Equal("True,100,1500;7,1600,False", airflow)
                Assert.Contains("Full Scale must be greater than the High CFM Calibration Point", Questions)

            Finally
                CloseMain(main)
            End Try
        End Using
    End Sub

    ' The BACnet dialog writes a changed MAC address, baud, device id and units with the transmitter's own commands and reads them back.
    <Fact>
    Public Sub BacNetConfigurationIsWrittenAndReadBack()
        Using d As New Device("transmitter.garvidex6", Port)
            Dim main = Connect(d)
            Try
                Dim bac = ""
                OnDialog(Of frmBacNetConfiguration)(
                    Sub(f)
                        bac = f.txtBACnetMACAddress.Text & "," & f.cmboBacBaud.Text & "," & f.txtbacDevId.Text & "," & f.cmboBacNetUnits.Text
                        Type(f.txtBACnetMACAddress, "12")
                        ' Type raises KeyDown only, so this dialog's boxes are given a KeyUp as
                        ' well.
                        Raise(f.txtBACnetMACAddress, "OnKeyUp", New KeyEventArgs(Keys.D2))
                        Choose(f.cmboBacBaud, 4)
                        Type(f.txtbacDevId, "7012")
                        Raise(f.txtbacDevId, "OnKeyUp", New KeyEventArgs(Keys.D2))
                        Choose(f.cmboBacNetUnits, 3)
                        Click(f.cmdUpdateController)
                    End Sub)
                main.BACnetConfigurationToolStripMenuItem.PerformClick()
                OnDialog(Of frmBacNetConfiguration)(Sub(f) bac &= ";" & f.txtBACnetMACAddress.Text & "," & f.cmboBacBaud.Text & "," & f.txtbacDevId.Text & "," & f.cmboBacNetUnits.Text & "," & f.cmdUpdateController.Visible)
                main.BACnetConfigurationToolStripMenuItem.PerformClick()
                ' The MAC address goes from 7 to 12, the baud from 38400 to 115200 (index 4), the
                ' device id from 7007 to 7012, and the units from CFM to CMH (index 3).
                Assert.Equal("7,38400,7007,CFM;12,115200,7012,CMH,False", bac)
                ' No message box came up during the writes.
                Assert.Empty(Modal.Messages)
            Finally
                CloseMain(main)
            End Try
        End Using
    End Sub

    ' A tag change (its menu clicked while a poll tick runs) disconnects the dashboard; after reconnecting, the identification reads the device again.
    <Fact>
    Public Sub TagChangeDisconnectsAndTheReconnectedDashboardReadsAgain()
        Using d As New Device("transmitter.garvidex6", Port)
            Dim main = Connect(d)
            App.MyProject.Forms.frmTransmitterIdentification = Nothing   ' opened for the first time, as the window manager then activates it
            Try
                OnDialog(Of frmTransmitterIdentification)(
                    Sub(f)
                        Type(f.txtTagName, "EX-08")
                        QuestionAnswers.Enqueue("OK")
                        AfterAnswer = Sub() MarkActive(f.Handle)   ' the window manager activates the dialog again once its question closes
                        Click(f.cmdUpdateController)
                        ' The mark is cleared once the update click has returned.
                        MarkActive(IntPtr.Zero)
                    End Sub)
                ' The menu is clicked during a poll tick's wait, so the tag change has to close
                ' the dashboard from there.
                InsidePollTick(Sub() main.TransmitterIdentificationToolStripMenuItem1.PerformClick())
                Assert.True(main.IsDisposed)
                main = Connect(d)
                Dim ident = ""
                OnDialog(Of frmTransmitterIdentification)(Sub(f) ident = f.txtTagName.Text & "," & f.txtElectronicSerialNumber.Text)
                main.TransmitterIdentificationToolStripMenuItem1.PerformClick()
                ' After reconnecting, the identification shows the tag EX-08 along with the serial
                ' 1000456.
                Assert.Equal("EX-08,1000456", ident)
            Finally
                CloseMain(main)
            End Try
        End Using
    End Sub

End Class
