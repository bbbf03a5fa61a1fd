' Drives the communications form's device links: scanning for and connecting to Bluetooth LE
' devices, finding USB serial ports, and wrapping the netsh tool for Wi-Fi status, connect and
' disconnect. A BLE connection starts from a combo or list selection, which stops the scan and
' calls the connect handler. That handler waits for the polling cycle, reads the keystream,
' fetches the product number and sends the password when needed. The shared flags BleUserStatus
' and USBUserStatus keep the two links apart: the USB port refresh and the BLE keep-alive ping
' both check them, and the Bluetooth disconnect handler clears the BLE state before a USB
' connection starts.
Imports System.IO.Ports
Imports System.Threading
Imports System.Management
Imports System.Timers
Imports System.ComponentModel
Imports BLELibrary

Partial Public Class frmCommunications
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Committing a device in the combo ends any running scan and resets its progress bar before
    ''' connecting, so the scan timer cannot end the scan again later. The connect handler is an
    ''' Async Sub, so it returns here at its first incomplete Await. The signal bars and
    ''' DeviceAvailable are therefore set before the connection finishes. The connect itself uses
    ''' the selection in lbBTDevices, not in this combo.
    ''' </summary>
    Private Sub cmboComBT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmboComBT.SelectionChangeCommitted
        BLEHelper.Instance.StopScan()
        pbBluetoothScanProgress.Visible = False
        pbBluetoothScanProgress.Value = 0
        tmrBluetoothScanTimer.Stop()
        btnBTConnect.Enabled = True
        btnBTConnect_Click(sender, Nothing)
        If cmboComBT.SelectedItem IsNot Nothing Then
            Dim l_ScanInfo As ScanInfo = cmboComBT.SelectedItem

            Dim barStrength As Integer
            ' Maps RSSI in dBm onto one to five bars using the same boundaries that NumericUpDown1
            ' writes into txtMinRssi. For example, -70 is not below -78 or -72 but is below -63,
            ' so it gives 3 bars; anything at -43 or stronger gives 5.
            If (l_ScanInfo.RSSI < -78) Then
                barStrength = 1
            ElseIf (l_ScanInfo.RSSI < -72) Then
                barStrength = 2
            ElseIf (l_ScanInfo.RSSI < -63) Then
                barStrength = 3
            ElseIf (l_ScanInfo.RSSI < -43) Then
                barStrength = 4
            Else
                barStrength = 5
            End If
            Select Case barStrength
                Case 1
                    PnlSignalStrength.BackgroundImage = My.Resources.Bar1
                Case 2
                    PnlSignalStrength.BackgroundImage = My.Resources.Bar2
                Case 3
                    PnlSignalStrength.BackgroundImage = My.Resources.Bar3
                Case 4
                    PnlSignalStrength.BackgroundImage = My.Resources.Bar4
                Case 5
                    PnlSignalStrength.BackgroundImage = My.Resources.Bar5
            End Select

        End If

        DeviceAvailable = True
    End Sub



    Public Delegate Sub SetTextCallback(ByVal [text] As String)


    ''' <summary>
    ''' Connects to the device selected in lbBTDevices, or reuses an existing connectedDevice. It
    ''' then reads the product number and sends the password. Callers do not await it, so everything
    ''' after the first Await runs later on the UI thread.
    ''' </summary>
    Private Async Sub btnBTConnect_Click(sender As Object, e As EventArgs) Handles btnBTConnect.Click
        WaitTicker(300)
        With Me
            ' With no device yet, a marquee shows progress, and it is returned to blocks both when
            ' nothing is selected and after ConnectAsync completes.
            If (connectedDevice Is Nothing) Then
                pbAVCConnect.Style = ProgressBarStyle.Marquee
                pbAVCConnect.Enabled = True
                ' The connect task is awaited. The status flag and progress bar are only set
                ' after it finishes.
                If lbBTDevices.SelectedItem Is Nothing Then
                    pbAVCConnect.Style = ProgressBarStyle.Blocks
                    pbAVCConnect.Enabled = False
                    Exit Sub
                End If
                connectedDevice = Await lbBTDevices.SelectedItem.ConnectAsync()
                ' BleUserStatus marks a user-started BLE session. The ping timer keeps pinging
                ' only while it is True, and the USB port refresh stays off while it is True.
                BleUserStatus = True
                pbAVCConnect.Style = ProgressBarStyle.Blocks
                pbAVCConnect.Enabled = False
                Pause(2)
                ' Wait for active polling cycle in DCmain2 to end
                ' or read the keystream if not active
                Me.Cursor = Cursors.WaitCursor
                ' Spins until ActivePollingCycle reports True, so the keystream is not read while
                ' a poll is in progress; the UI thread stays busy during this loop.
                Dim k_endcycle As Boolean = ActivePollingCycle()
                While (k_endcycle = False)
                    k_endcycle = ActivePollingCycle()
                End While
                ' A failed keystream read sets UserBTDisconnect, while the connection object
                ' itself is kept.
                If (ReadKeystream() = False) Then
                    UserBTDisconnect = True
                End If
                Me.Cursor = Cursors.Default

            Else
                ' Already connected: the handler only waits for the polling cycle and rereads the
                ' keystream, and the read result is ignored here.
                Dim k_endcycle As Boolean = ActivePollingCycle()
                While (k_endcycle = False)
                    k_endcycle = ActivePollingCycle()
                End While
                Me.Cursor = Cursors.WaitCursor
                ReadKeystream()
                Me.Cursor = Cursors.Default
            End If
        End With

        ' The Piston Tester does not always return its product number on the first request while a BT
        ' connection is being established. Without it the ProtoType value stays empty and the trend and
        ' amp factor commands cannot be sent correctly, so the request is repeated, with a delay between
        ' tries, until a value is stored or the retry limit is reached.
        Dim TestObject As AVC5PollCommand = mod1_AVCPolllingTable.getpollCommandByName("AVC5profinfoProductNumber")
        Dim ii As Integer = 0
        ' The loop does nothing if a product number is already stored. Otherwise it polls up to 11
        ' times, since ii reaches 11 before the limit test succeeds, with a 500 ms wait between
        ' polls.
        Do While TestObject.getResults = ""
            ii = ii + 1
            PollAVCunit(TestObject)
            If TestObject.getResults <> "" Then
                Exit Do
            ElseIf ii > 10 Then
                Exit Do
            Else
                WaitTicker(500)
            End If
        Loop

        ' Determine what Piston Tester we are communicating with and if we are using BLE or USB.
        ' This is done so we can determine if we need to send the BT_Password. The BT Device uses this password, the USB does not.
        If (ProtoType = "GARVIDEX4000") And (connectedDevice IsNot Nothing) Then
            Dim commText As String = "BT_Password" & vbCr
            connectedDevice.SendAsync(commText)
        ElseIf (ProtoType = "GARVIDEX") And (connectedDevice IsNot Nothing) Then
            Dim commText As String = "BT_Password" & vbCr
            connectedDevice.SendAsync(commText)
        ElseIf (ProtoType = "AVC4000") And (connectedDevice IsNot Nothing) Then
            Dim commText As String = "BT_Password" & vbCr
            connectedDevice.SendAsync(commText)
        End If

        ' The bar image is refreshed again from cmboComBT after connecting, with the same
        ' thresholds as in the selection handlers.
        If (connectedDevice IsNot Nothing) Then
            ' Determine the power level of the BT Device and update the progress bar to display it graphically.
            If cmboComBT.SelectedItem IsNot Nothing Then
                Dim l_ScanInfo As ScanInfo = cmboComBT.SelectedItem
                Dim barStrength As Integer
                If (l_ScanInfo.RSSI < -78) Then
                    barStrength = 1
                ElseIf (l_ScanInfo.RSSI < -72) Then
                    barStrength = 2
                ElseIf (l_ScanInfo.RSSI < -63) Then
                    barStrength = 3
                ElseIf (l_ScanInfo.RSSI < -43) Then
                    barStrength = 4
                Else
                    barStrength = 5
                End If
                Select Case barStrength
                    Case 1
                        PnlSignalStrength.BackgroundImage = My.Resources.Bar1
                    Case 2
                        PnlSignalStrength.BackgroundImage = My.Resources.Bar2
                    Case 3
                        PnlSignalStrength.BackgroundImage = My.Resources.Bar3
                    Case 4
                        PnlSignalStrength.BackgroundImage = My.Resources.Bar4
                    Case 5
                        PnlSignalStrength.BackgroundImage = My.Resources.Bar5
                End Select

            End If
        End If

    End Sub

    Private Sub btnConnect_EnabledChanged(sender As Object, e As EventArgs) Handles btnConnect.EnabledChanged

    End Sub

    ''' <summary>
    ''' Keep-alive for the BLE link. The ping threshold is half of bleRequestsTimeout, compared
    ''' against the stopwatch in seconds. For example, a timeout of 10 pings once more than 5
    ''' seconds have elapsed.
    ''' </summary>
    Private Sub tmrConnectionTimer_Tick(sender As Object, e As EventArgs) Handles tmrBluetoothConnectionTimer.Tick
        Dim pingFrequency As Double = bleRequestsTimeout * 0.5

        Dim Timer As Double = BTstopwatch.ElapsedMilliseconds() / 1000
        If (Timer > pingFrequency And pingFrequency <> 0 And BleUserStatus = True) Then
            ping()
            WaitTicker(10)
            Console.WriteLine("Successful BT ping")
        ElseIf (BleUserStatus = False Or pingFrequency = 0) Then
            tmrBluetoothConnectionTimer.Stop()
            Console.WriteLine("Ping timer stopped")
        End If


    End Sub


    ''' <summary>
    ''' Tears down all BLE state and resets the scan UI. It is also called with Nothing arguments
    ''' from the USB double-click, so it must not depend on sender or e.
    ''' </summary>
    Friend Sub btnBluetoothDisconnect_Click(sender As Object, e As EventArgs) Handles btnBluetoothDisconnect.Click
        If Not (connectedDevice Is Nothing) Then
            ' UserBTDisconnect is set before unpairing so code watching it can tell a user
            ' disconnect from a lost link.
            UserBTDisconnect = True
            connectedDevice.Unpair()
            chkShowAllComm.CheckState = CheckState.Unchecked
            connectedDevice = Nothing
            tmrBluetoothConnectionTimer.Stop()
        End If
        BLEHelper.Instance.StopScan()

        gbCommandButtons.Enabled = False
        pbBluetoothScanProgress.Visible = False
        tmrBluetoothScanTimer.Stop()
        lblNumberOfUnitsFound.Text = "( 0 )"
        cmboComBT.ResetText()
        cmboComBT.Enabled = False
        If Not (discoveredDevices Is Nothing) Then
            discoveredDevices.Clear()
        End If
        lbBTDevices.Enabled = False
        cmboComBT.Text = "        Select BT Device"
        ' Clearing BleUserStatus also lets the next ping timer tick stop that timer if it is still
        ' running.
        BleUserStatus = False
        DeviceAvailable = False
    End Sub

    ''' <summary>
    ''' Each tick advances the scan progress bar one step; the scan length is therefore Maximum
    ''' divided by Step, times the timer interval. When the bar is full, the scan stops and the
    ''' device list is enabled for selection.
    ''' </summary>
    Private Sub tmrBluetoothScanTimer_Tick(sender As Object, e As EventArgs) Handles tmrBluetoothScanTimer.Tick
        If (pbBluetoothScanProgress.Value = pbBluetoothScanProgress.Maximum) Then
            tmrBluetoothScanTimer.Stop()
            BLEHelper.Instance.StopScan()
            pbBluetoothScanProgress.Visible = False

            lbBTDevices.Enabled = True
        Else
            pbBluetoothScanProgress.PerformStep()
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking a discovered device performs the same steps as committing the combo
    ''' selection. It also starts the marquee before the connect handler runs.
    ''' </summary>
    Private Sub lbBTDevices_DoubleClick(sender As Object, e As EventArgs) Handles lbBTDevices.DoubleClick
        BLEHelper.Instance.StopScan()
        pbBluetoothScanProgress.Visible = False
        pbBluetoothScanProgress.Value = 0
        tmrBluetoothScanTimer.Stop()
        btnBTConnect.Enabled = True
        pbAVCConnect.Style = ProgressBarStyle.Marquee
        pbAVCConnect.Enabled = True
        btnBTConnect_Click(sender, Nothing)
        If lbBTDevices.SelectedItem IsNot Nothing Then
            ' Here the RSSI comes from the list box item rather than from the combo.
            Dim l_ScanInfo As ScanInfo = lbBTDevices.SelectedItem

            Dim barStrength As Integer
            If (l_ScanInfo.RSSI < -78) Then
                barStrength = 1
            ElseIf (l_ScanInfo.RSSI < -72) Then
                barStrength = 2
            ElseIf (l_ScanInfo.RSSI < -63) Then
                barStrength = 3
            ElseIf (l_ScanInfo.RSSI < -43) Then
                barStrength = 4
            Else
                barStrength = 5
            End If
            Select Case barStrength
                Case 1
                    PnlSignalStrength.BackgroundImage = My.Resources.Bar1
                Case 2
                    PnlSignalStrength.BackgroundImage = My.Resources.Bar2
                Case 3
                    PnlSignalStrength.BackgroundImage = My.Resources.Bar3
                Case 4
                    PnlSignalStrength.BackgroundImage = My.Resources.Bar4
                Case 5
                    PnlSignalStrength.BackgroundImage = My.Resources.Bar5
            End Select

        End If

        DeviceAvailable = True
    End Sub

    ''' <summary>
    ''' Switches to USB: it marks the USB session, and the Bluetooth teardown drops any BLE link.
    ''' The comm panel is disabled before ConnectToDevice runs.
    ''' </summary>
    Private Sub lbUSBDevices_DoubleClick(sender As Object, e As EventArgs) Handles lbUSBDevices.DoubleClick
        If lbUSBDevices.Text = "" Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        BleUserStatus = False
        USBUserStatus = True
        btnBluetoothDisconnect_Click(Nothing, Nothing)
        lbUSBDevices.Focus()
        pnlCommForm.Enabled = False
        ConnectToDevice()

    End Sub

    ''' <summary>
    ''' Stopping the refresh timer while the list has focus keeps its Tick from clearing the items
    ''' and the user's selection.
    ''' </summary>
    Private Sub lbUSBDevices_GotFocus(sender As Object, e As EventArgs) Handles lbUSBDevices.GotFocus
        tmrUpdateCommPorts.Stop()
    End Sub

    Private Sub lbUSBDevices_KeyDown(sender As Object, e As KeyEventArgs) Handles lbUSBDevices.KeyDown
        ' Marks every key as handled, so the keyboard does not change the USB list selection.
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Rebuilds the USB device list once per start of the timer; the timer stops itself after a
    ''' scan and is restarted from WndProc. No scan runs while a BLE or USB session is active.
    ''' </summary>
    Private Sub tmrUpdateCommPorts_Tick(sender As Object, e As EventArgs) Handles tmrUpdateCommPorts.Tick

        If BleUserStatus = True Or USBUserStatus = True Then
            pnlCommForm.Enabled = False
        Else

            Me.Cursor = Cursors.WaitCursor
            lbUSBDevices.Items.Clear()
            pnlCommForm.Enabled = False
            ' Obtains all the COM ports on the PC.
            Dim serialPorts As New Dictionary(Of String, String)
            Dim serialPortsDesc As New Dictionary(Of String, String)

            Try
                Dim searcher = New ManagementObjectSearcher( _
                  "\root\CIMV2", "Select Name from Win32_PnPEntity")

                ' Port names are cut from WMI device names. For example, "Device (COM5)":
                ' IndexOf("(COM") + 4 points at "5)", and TrimEnd leaves "5", listed later as
                ' "COM5". Only the first entry per port number is kept.
                For Each Port As ManagementObject In searcher.Get()
                    If Port("Name").ToString().ToUpper().Contains("(COM") Then
                        Dim description = Port("Name").ToString()
                        Dim portName As String =
                          Port("Name").ToString().Substring(Port("Name").ToString().IndexOf("(COM") + 4).TrimEnd(")"c)
                        If Not serialPorts.ContainsKey(portName) Then serialPorts.Add(portName, description)
                    End If
                Next
            Catch ex As Exception
            End Try

            ' Remove duplicates.
            For Each serPort In serialPorts
                If Not serialPortsDesc.ContainsKey(serPort.Key) Then
                    serialPortsDesc.Add(serPort.Key, serPort.Value)
                End If
            Next

            Dim found As Boolean = False
            For Each desc In serialPortsDesc
                ' Only ports whose WMI description contains this bridge's driver string are
                ' offered.
                If InStr(desc.Value, "Silicon Labs CP210x") Then
                    found = True
                    lbUSBDevices.Items.Add("COM" & desc.Key)
                End If
            Next
            ' Without WMI (Mono) the USB serial bridges are taken from the port names, where
            ' Linux lists them as /dev/ttyUSBn.
            For Each PortName As String In SerialPort.GetPortNames()
                If InStr(PortName, "ttyUSB") And Not lbUSBDevices.Items.Contains(PortName) Then lbUSBDevices.Items.Add(PortName)
            Next
            Me.Cursor = Cursors.Default
            ' The baud combo is reset to 115200 on every rescan.
            cmboComBaud.SelectedItem = "115200"
            tmrUpdateCommPorts.Stop()
            If Not (USBUserStatus = True) Or Not (BleUserStatus = True) Then
                pnlCommForm.Enabled = True
            End If
        End If
        ' The count label is updated on both paths, including when the scan was skipped.
        lblNumberOfUSBDevicesFound.Text = "( " & lbUSBDevices.Items.Count & " found )"
    End Sub

    Private Sub lbUSBDevices_LostFocus(sender As Object, e As EventArgs) Handles lbUSBDevices.LostFocus
    End Sub

    ''' <summary>
    ''' Sets the minimum RSSI filter to the same boundaries used for the signal bars: level 1
    ''' accepts down to -100, and each higher level requires a stronger signal. Only levels 2 and 4
    ''' change the label text.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged
        Select Case NumericUpDown1.Value
            Case 1
                txtMinRssi.Text = "-100"
            Case 2
                lblBLESignalStrength.Text = "Low:"
                txtMinRssi.Text = "-78"
            Case 3
                txtMinRssi.Text = "-72"
            Case 4
                lblBLESignalStrength.Text = "High:"
                txtMinRssi.Text = "-63"
            Case 5
                txtMinRssi.Text = "-43"
        End Select

    End Sub

    ''' <summary>
    ''' The command group is disabled for the duration of the call and re-enabled after it returns.
    ''' </summary>
    Private Sub btnGARVIDEX_bleConfig1_Click(sender As Object, e As EventArgs) Handles btnGARVIDEX_bleConfig1.Click
        gbCommandButtons.Enabled = False
        CallAVC5ButtomCommand("AVC5bleConfig1")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnGARVIDEX_restBluetooth_Click(sender As Object, e As EventArgs) Handles btnGARVIDEX_restBluetooth.Click
        gbCommandButtons.Enabled = False
        CallAVC5ButtomCommand("AVC5resetBluetooth")
        gbCommandButtons.Enabled = True
    End Sub

    ''' <summary>
    ''' Toggles masking of the BT password; green means the text is shown and red means it is
    ''' masked.
    ''' </summary>
    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles lblShowBTPassword.Click
        If txtBTPassword.UseSystemPasswordChar = True Then
            lblShowBTPassword.ForeColor = Drawing.Color.Green
            txtBTPassword.UseSystemPasswordChar = False
        Else
            lblShowBTPassword.ForeColor = Drawing.Color.Red
            txtBTPassword.UseSystemPasswordChar = True
        End If

    End Sub

    ''' <summary>
    ''' When window message &amp;H219 arrives with WParam &amp;H8000 or &amp;H8004, the USB port
    ''' refresh timer starts. Every message, matched or not, still goes to the base handler.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Select Case m.Msg
            Case &H219
                If (m.WParam.ToInt32() = &H8000 Or m.WParam.ToInt32() = &H8004) Then
                    tmrUpdateCommPorts.Start()
                End If
        End Select
        MyBase.WndProc(m)
    End Sub

    Private Sub FILECONVERTERToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FILECONVERTERToolStripMenuItem.Click
        Try
            ' Any exception from opening the configuration utility is reported in a message box
            ' instead of escaping the menu handler.
            openConfigUtility(Me, False, False)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the full text of "netsh wlan show interfaces". Output is read to the end before
    ''' WaitForExit, so the child cannot block on a full redirected pipe.
    ''' </summary>
    Private Function RetrieveNetworks()
        Dim wlanSearchProcess As New Process()
        wlanSearchProcess.StartInfo.CreateNoWindow = True
        wlanSearchProcess.StartInfo.FileName = "netsh"
        wlanSearchProcess.StartInfo.Arguments = "wlan show interfaces"

        wlanSearchProcess.StartInfo.RedirectStandardOutput = True
        wlanSearchProcess.StartInfo.UseShellExecute = False
        wlanSearchProcess.Start()
        Dim out = wlanSearchProcess.StandardOutput.ReadToEnd()
        wlanSearchProcess.WaitForExit()
        wlanSearchProcess.Dispose()
        Return out

    End Function

    Private Function ConnectWiFi(ByVal profile As String, ByVal ID As String) As Boolean

        Dim wlanConnectProcess As New Process()
        wlanConnectProcess.StartInfo.CreateNoWindow = True
        wlanConnectProcess.StartInfo.FileName = "netsh"
        ' Double quotes are stripped from the profile and SSID so neither can close the quoted
        ' argument early.
        wlanConnectProcess.StartInfo.Arguments = "wlan connect name=""" & Replace(profile, """", "") & """ ssid=""" & Replace(ID, """", "") & """"
        wlanConnectProcess.StartInfo.RedirectStandardOutput = True
        wlanConnectProcess.StartInfo.UseShellExecute = False
        wlanConnectProcess.Start()

        Dim out = wlanConnectProcess.StandardOutput.ReadToEnd()
        wlanConnectProcess.WaitForExit()
        wlanConnectProcess.Dispose()
        out.Trim().Replace(vbCrLf, "")

        ' Success is judged only by the word "successfully" appearing in netsh's output; the exit
        ' code is not checked.
        If (Not out.Contains("successfully")) Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Parses the netsh interface listing into the shared SSID and ProfileName fields and reports
    ''' whether a connection is up. If several interfaces are listed, the last matching line wins.
    ''' </summary>
    Private Function parseNetworks()


        Dim Networks As String = RetrieveNetworks()


        Dim networklist As String = Networks
        ' Lines are split on CR alone, so each following line may still begin with its LF.
        Dim arrayLines As String() = networklist.Split(New Char(0) {vbCr})

        For Each line As String In arrayLines
            If (line.Contains("State")) Then
            ElseIf (line.Contains("SSID") And Not line.Contains("BSSID")) Then
                SSID = line.Substring(line.IndexOf(":") + 2)
            ElseIf (line.Contains("Profile")) Then
                ProfileName = line.Substring(line.IndexOf(":") + 2)

            End If
        Next

        ' The text "disconnected" contains "connected", so both checks are needed; output that
        ' mentions a disconnected state on any line returns False.
        If (Networks.Contains("connected") And Not Networks.Contains("disconnected")) Then
            Return True
        End If


        Return False

    End Function


    Private Sub disconnectWiFi()

        Dim wlanDisconnectProcess As New Process()
        wlanDisconnectProcess.StartInfo.CreateNoWindow = True
        wlanDisconnectProcess.StartInfo.FileName = "netsh"
        wlanDisconnectProcess.StartInfo.Arguments = "wlan disconnect"
        wlanDisconnectProcess.StartInfo.RedirectStandardOutput = True
        wlanDisconnectProcess.StartInfo.UseShellExecute = False
        wlanDisconnectProcess.Start()

        Dim out = wlanDisconnectProcess.StandardOutput.ReadToEnd()
        out.Trim().Replace(vbCrLf, "")

        ' On failure the user is told and btnDisconnect is disabled; on success only a
        ' confirmation box is shown.
        If (Not out.Contains("successfully")) Then
            MsgBox("error while disconnecting", MsgBoxStyle.Critical)
            btnDisconnect.Enabled = False
        Else
            MsgBox("Disconnected successfully", MsgBoxStyle.OkOnly, "Disconnected")

        End If
        wlanDisconnectProcess.WaitForExit()
        wlanDisconnectProcess.Dispose()

    End Sub

    ''' <summary>
    ''' Presets the signal level: Near selects 5 (-43), Mid selects 3 (-72) and Far selects 1
    ''' (-100), through NumericUpDown1's change handler.
    ''' </summary>
    Private Sub ComboBox1_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles ComboBox1.SelectionChangeCommitted
        Select Case ComboBox1.SelectedItem
            Case "Near"
                NumericUpDown1.Value = 5
            Case "Mid"
                NumericUpDown1.Value = 3
            Case "Far"
                NumericUpDown1.Value = 1
        End Select
    End Sub

    Private Sub btnScanForBTDevicesLevel0_Click(sender As Object, e As EventArgs) Handles btnScanForBTDevicesLevel0.Click

        btnStartScanningForDevices_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Clicking inside the device list's bounds during a scan fills the progress bar, so the next
    ''' scan timer tick ends the scan early and enables the list.
    ''' </summary>
    Private Sub gbBTConnection_MouseClick(sender As Object, e As MouseEventArgs) Handles gbBTConnection.MouseClick
        If (tmrBluetoothScanTimer.Enabled And lbBTDevices.Bounds.Contains(e.Location)) Then
            pbBluetoothScanProgress.Value = pbBluetoothScanProgress.Maximum
        End If
    End Sub

    Private Sub chkWaveformCounters_CheckedChanged(sender As Object, e As EventArgs) Handles chkWaveformCounters.CheckedChanged
        ' Stores the checkbox state in the user settings whenever it changes.
        My.Settings.ViewWaveformCounters = chkWaveformCounters.Checked
    End Sub

    ''' <summary>
    ''' DeviceType selects which command and call groups are enabled and which tab is shown. An
    ''' unlisted DeviceType leaves every group and the selected tab as they were.
    ''' </summary>
    Private Sub enableTabs()
        ' Enable the correct command tabs to the proper device type.
        Select Case DeviceType
            Case "GARVIDEX"
                gbAIMCommands.Enabled = True
                gbAIMCalls.Enabled = True
                gbAVC6Commands.Enabled = False
                gbAVC6Calls.Enabled = False
                gbGARVIDEXCommands.Enabled = True
                gbGARVIDEXCalls.Enabled = True
                TabControl1.SelectedIndex = 0

            Case "GARVIDEX4000"
                gbAIMCommands.Enabled = False
                gbAIMCalls.Enabled = False
                gbAVC6Commands.Enabled = False
                gbAVC6Calls.Enabled = False
                gbGARVIDEXCommands.Enabled = True
                gbGARVIDEXCalls.Enabled = True
                TabControl1.SelectedIndex = 0

            Case "AVC6000"
                gbAIMCommands.Enabled = True
                gbAIMCalls.Enabled = True
                gbAVC6Commands.Enabled = True
                gbAVC6Calls.Enabled = True
                gbGARVIDEXCommands.Enabled = False
                gbGARVIDEXCalls.Enabled = False
                TabControl1.SelectedIndex = 2


            Case "AVC4000"

                gbAIMCommands.Enabled = False
                gbAIMCalls.Enabled = False
                gbAVC6Commands.Enabled = True
                gbAVC6Calls.Enabled = True
                gbGARVIDEXCommands.Enabled = False
                gbGARVIDEXCalls.Enabled = False
                TabControl1.SelectedIndex = 2

            Case "AVC2000"
                gbAIMCommands.Enabled = False
                gbAIMCalls.Enabled = False
                gbAVC6Commands.Enabled = True
                gbAVC6Calls.Enabled = True
                gbGARVIDEXCommands.Enabled = False
                gbGARVIDEXCalls.Enabled = False
                TabControl1.SelectedIndex = 2
        End Select
    End Sub

    Private Sub lbUSBDevices_MouseWheel(sender As Object, e As MouseEventArgs) Handles lbUSBDevices.MouseWheel

    End Sub

    Private Sub lbUSBDevices_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbUSBDevices.SelectedIndexChanged

    End Sub
End Class
