Imports System.Reflection
Imports System.Windows.Forms
Imports App = LanteZo.My
Imports LanteZo
Imports Xunit

Public Class MiscTests

    ' The transmitter's hex/dec/bin calculator shows a typed number in the other bases.
    <Fact>
    Public Sub HexDecBinCalculatorShowsANumberInEveryBase()
        Modal.Reset()
        ' The first lambda opens the calculator through the dashboard's menu item, and the second
        ' holds the checks made on the opened FrmHexDecBinCalculator.
        Dialog(Of FrmHexDecBinCalculator)(Sub() App.MyProject.Forms.frmMain.HexDecBinCalculatorToolStripMenuItem.PerformClick(),
            Sub(f)
                ' 133 is 0x85, binary 1000 0101, so cb0, cb2 and cb7 are set: 1 + 4 + 128 = 133.
                Type(f.txtDec, "133")
                Assert.Equal("85", f.txtHex.Text)
                ' Bits lists cb0 first, so the array reads from the lowest bit up.
                Assert.Equal({True, False, True, False, False, False, False, True}, Bits(f))
                ' Typing hex goes the other way: 0x2C is 2 × 16 + 12 = 44.
                Type(f.txtHex, "2C")
                Assert.Equal("44", f.txtDec.Text)
                ' OnMouseClick alone does not toggle a CheckBox, so Checked is set first and the
                ' click only lets the form react to it; 44 + 1 gives 45, which is 0x2D.
                f.cb0.Checked = True
                Click(f.cb0)
                Assert.Equal("45", f.txtDec.Text)
                Assert.Equal("2D", f.txtHex.Text)
                ' The space key on cb1 sets bit 1 through the control's own key handling: 45 + 2 =
                ' 47, which is 0x2F.
                Press(f.cb1, Keys.Space)
                Assert.Equal("47", f.txtDec.Text)
                Assert.Equal("2F", f.txtHex.Text)
                ' Text that is not a number sets the hex box to 0 and clears every switch.
                Type(f.txtDec, "abc")
                Assert.Equal("0", f.txtHex.Text)
                Assert.DoesNotContain(True, Bits(f))
            End Sub)
        ' Nothing is connected: the dashboard that the menu loaded must not poll.
        App.MyProject.Forms.frmMain.tmrPollForActiveData.Enabled = False
        PollForData = False
    End Sub

    ' The controller's address-switch calculator sets the switches for a typed address.
    <Fact>
    Public Sub AddressSwitchCalculatorShowsTheSwitchesForAnAddress()
        Modal.Reset()
        Dialog(Of frmAVC_DecBin)(Sub() App.MyProject.Forms.frmAVC_Main.AddressSwitchSettingsToolStripMenuItem.PerformClick(),
            Sub(f)
                ' 300 is 0x12C, binary 1 0010 1100. The eight switches hold only the low byte 0010
                ' 1100 = 4 + 8 + 32 = 44, so no switch carries the 256.
                Type(f.txtDec, "300")
                Assert.Equal("12C", f.txtHex.Text)
                Assert.Equal({False, False, True, True, False, True, False, False}, Bits(f))
                ' Pressing cb0 rebuilds the value from the switches alone: 44 + 1 = 45, which is
                ' 0x2D, and the 256 from the typed 300 is gone.
                Press(f.cb0, Keys.Space)
                Assert.Equal("45", f.txtDec.Text)
                Assert.Equal("2D", f.txtHex.Text)
                ' With the zero-based option the first switch is captioned 0.
                f.chkZeroBase.Checked = True
                Assert.Equal("0", f.cb0.Text)
                ' Clear empties the decimal box and turns off every switch.
                f.cmdClear.PerformClick()
                Assert.Equal("", f.txtDec.Text)
                Assert.DoesNotContain(True, Bits(f))
            End Sub)
    End Sub

    ' About shows the product and version, and leads to the registration form and back, which
    ' gives it the owner and product key of a registered user.
    <Fact>
    Public Sub AboutShowsTheProductAndLeadsToTheRegistrationForm()
        Modal.Reset()
        ' The user is registered and has an e-mail, which About is then expected to show as the
        ' owner.
        App.MySettings.Default.SoftwareProductKeysConfirmed = True
        App.MySettings.Default.UserEmail = "owner@example.com"
        Dim comm = App.MyProject.Forms.frmCommunications
        Dialog(Of frmAbout)(Sub() comm.AboutToolStripMenuItem.PerformClick(),
            Sub(f)
                ' The product name is compared with the assembly's AssemblyProductAttribute rather
                ' than with a fixed string.
                Assert.Equal(GetType(frmAbout).Assembly.GetCustomAttribute(Of AssemblyProductAttribute)().Product, f.lblProductName.Text)
                Assert.StartsWith("Version ", f.lblVersion.Text)
                Assert.True(f.cmdUserLevels.Visible)
                ' The registration form is opened from inside About, so it has to close before the
                ' remaining checks on About run.
                Dialog(Of frmSoftwareRegistrationForm1)(Sub() f.cmdProductKeyInfo.PerformClick(),
                    Sub(r)
                        ' Val gives 0 for text that does not start with a number, so this checks
                        ' that a numeric serial is shown.
                        Assert.True(Val(r.SerNo.Text) > 0)
                        Assert.True(r.UName.ReadOnly)
                    End Sub)
                ' After the registration form closes, About shows the stored e-mail and product
                ' key.
                Assert.Equal("owner@example.com", f.lblOwner.Text)
                Assert.Equal(App.MySettings.Default.SoftwareProductKeys, f.txtDisplaySoftwareKey.Text)
                ' The visit to the registration form leaves neither flag set, and the
                ' communications form stays open.
                Assert.False(ForceRegistrationForm)
                Assert.False(f.DisplayProductKeyInfo)
                Assert.False(comm.IsDisposed)
            End Sub)
    End Sub

    ' About's Revisions button shows the revision history.
    <Fact>
    Public Sub RevisionsShowTheRevisionHistory()
        Modal.Reset()
        Dialog(Of frmAbout)(Sub() App.MyProject.Forms.frmCommunications.AboutToolStripMenuItem.PerformClick(),
            Sub(f) Dialog(Of frmRevisions)(Sub() f.cmdRevisions.PerformClick(),
                Sub(r) Assert.StartsWith("Revision History", r.TextBox1.Text)))
    End Sub

    ' About's User Levels button describes each user-level bit.
    <Fact>
    Public Sub UserLevelDescriptionsListTheLevelBits()
        Modal.Reset()
        Dialog(Of frmAbout)(Sub() App.MyProject.Forms.frmCommunications.AboutToolStripMenuItem.PerformClick(),
            Sub(f) Dialog(Of frmUserLevelDescriptions)(Sub() f.cmdUserLevels.PerformClick(),
                Sub(u) Assert.Contains("0x10000 65536", u.txtUserLevelDescriptions.Text)))
    End Sub

    ' Help, check for updates, without a deployment says updates are manual.
    <Fact>
    Public Sub CheckForUpdatesSaysUpdatesAreManual()
        Modal.Reset()
        App.MyProject.Forms.frmMain.CheckForInsightUpdatesToolStripMenuItem.PerformClick()
        Modal.Pump()
        Assert.Contains("Updates to this application must be completed manually", Modal.Messages)
    End Sub

    ' The quick guide is opened from the program's folder; without the file the opening fails.
    <Fact>
    Public Sub QuickGuideFailsWhenTheFileIsAbsent()
        ' Checking first that the file is absent ensures the exception comes from the missing
        ' guide.
        Assert.False(IO.File.Exists(IO.Path.Combine(App.MyProject.Application.Info.DirectoryPath, "QuickGuide.pdf")))
        Assert.ThrowsAny(Of Exception)(Sub() App.MyProject.Forms.frmCommunications.QuickHelpToolStripMenuItem.PerformClick())
    End Sub

    ' A Bluetooth scan runs its course and finds no device.
    <Fact>
    Public Sub BluetoothScanFindsNoDevice()
        Modal.Reset()
        App.MySettings.Default.AcceptUserAgreement = True
        App.MySettings.Default.SoftwareProductKeysConfirmed = True
        ForceCloseFromMainUI = False
        Dim comm = App.MyProject.Forms.frmCommunications
        comm.Show()
        ' Pump lets the communications form finish loading and lay out its buttons before the scan
        ' button is checked.
        Modal.Pump(2500)
        Assert.True(comm.btnScanForBTDevicesLevel0.Visible)
        comm.btnScanForBTDevicesLevel0.PerformClick()
        Assert.True(comm.pbBluetoothScanProgress.Visible)
        ' The scan reports its end by hiding the progress bar, and the wait for that is bounded by
        ' 30000.
        Modal.WaitFor(Function() Not comm.pbBluetoothScanProgress.Visible, 30000)
        Assert.False(comm.pbBluetoothScanProgress.Visible)
        Assert.True(comm.lbBTDevices.Enabled)
        Assert.Equal(0, comm.lbBTDevices.Items.Count)
        ' The count label shows zero devices in its parenthesised form.
        Assert.Equal("( 0 )", comm.lblNumberOfUnitsFound.Text)
    End Sub

    ' --- helpers: type and click as a user would ---

    Private Shared Sub Type(box As TextBox, text As String)
        box.Text = text
        ' OnKeyUp is protected, so it is reached through reflection on Control. D0 only fills the
        ' KeyEventArgs, and the form's KeyUp handling then sees the new Text.
        GetType(Control).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {New KeyEventArgs(Keys.D0)})
    End Sub

    Private Shared Sub Click(box As Control)
        ' Only the MouseClick path runs: the left button, one click, and no position or wheel
        ' delta.
        GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
    End Sub

    ''' <summary>Presses a key on a focused control: its own KeyDown and KeyUp handling follows.</summary>
    Private Shared Sub Press(box As Control, key As Keys)
        ' Focus comes first so that the key events reach a focused control, as a real key press
        ' would.
        box.Focus()
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {New KeyEventArgs(key)})
        GetType(Control).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {New KeyEventArgs(key)})
    End Sub

    Private Shared Function Bits(f As Form) As Boolean()
        ' Controls.Find with True searches nested containers; indexing (0) throws if a form lacks
        ' any of cb0 to cb7.
        Return Enumerable.Range(0, 8).Select(Function(i) CType(f.Controls.Find("cb" & i, True)(0), CheckBox).Checked).ToArray()
    End Function
End Class
