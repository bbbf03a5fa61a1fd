' Connects to a controller over Bluetooth or a chosen USB serial port, asks it for its version,
' and sends the program to the main window that matches the reply. ConnectToDevice does the whole
' sequence: it sizes the form, polls "version", classifies the reply into a DeviceType string,
' copies the form's checkbox options into shared public variables, runs the device's query calls,
' then hides this form and starts the display timers. Rejected or unanswered replies leave this
' form visible with its panel enabled for another try. The timer, demo button and checkbox
' handlers keep menus and the form size in step with the current selection.
Imports LanteZo.Mod1_AVCPublicVars
Imports LanteZo.Mod1_PublicVars
Imports LanteZo.Mod2_PollAVC5000Commands
Imports LanteZo.Mod2_PollCommands
Imports LanteZo.Mod3_PublicFunctions


Partial Public Class frmCommunications
    Inherits Form

    ''' <summary>
    ''' Runs once per connect attempt. DeviceType, ShowAllComm and the logging and debug flags it
    ''' sets are shared state read by the query routines and the main windows it opens afterwards.
    ''' </summary>
    Public Sub ConnectToDevice()
        ' The port is closed first because .NET rejects a PortName change on an open SerialPort;
        ' OpenCommPort later reopens it with the newly selected name and baud rate.
        SerialPort1.Close()
        Dim InputData As Object
        Dim Delimiters As Char
        Dim TempArray As String()
        Dim Delimiters2 As Char
        Dim TempArray2 As String()

        ' The form has three sizes: the large one when all communication is shown, otherwise a
        ' middle or small one depending on whether UserLevel reaches 512. The same rule is
        ' repeated after a successful connect and in chkShowAllComm_CheckedChanged.
        If ShowAllComm = True Then
            Me.Size = New Size(842, 683)
            If chkShowAllComm.CheckState = CheckState.Checked Then
                pnlCommForm.Enabled = True
            End If
        Else
            If Val(UserLevel) >= 512.0# Then
                Me.Size = New Size(840, 272)
            Else
                Me.Size = New Size(700, 202)
            End If
        End If

        ' Command buttons stay disabled during the handshake. DoEvents lets the disabled state and
        ' new size repaint before the blocking waits and polls that follow.
        gbCommandButtons.Enabled = False
        btnSend.Enabled = False
        Application.DoEvents()

        WaitTicker(10)

        'CONNECT VIA BT
        If BleUserStatus = True Then
            ' Over Bluetooth the version is polled directly, without touching the serial port
            ' settings.
            InputData = PollData("version", "version=1")
            frmAVC_Main.tsbComStatus2.ToolTipText = "Connected via Bluetooth"
        Else
            'CONNECT VIA USB
            If USBUserStatus = True Then
            Else
            End If

            ' USBUserStatus is cleared whatever its previous value, so only the Bluetooth flag
            ' affects the rest of this method.
            USBUserStatus = False

            ' With no USB device selected and no Bluetooth link, nothing is polled and control
            ' jumps straight to skipUSB.
            If lbUSBDevices.SelectedItem <> "" Then
                If cmboComBaud.SelectedItem <> "" Then
                    ' Port name and baud rate are only replaced when both a device and a baud rate
                    ' are selected. Otherwise OpenCommPort reuses whatever the port already holds.
                    SerialPort1.PortName = lbUSBDevices.SelectedItem
                    SerialPort1.BaudRate = cmboComBaud.SelectedItem
                End If
                OpenCommPort()
                InputData = PollData("version", "version=1")

                frmAVC_Main.tsbComStatus2.ToolTipText = "Connected via USB"
            Else
                ' Skips the whole version classification, so neither DeviceType nor ResponceString
                ' is touched on this path.
                GoTo skipUSB
            End If
        End If


        WaitTicker(10)
        ' Keeps the raw reply before the GARVIDEX branches trim InputData down to the field list.
        ResponceString = InputData

        ' Bluetooth-only setup runs before the reply is classified, so it also runs when the
        ' device is later rejected.
        If BleUserStatus = True Then
            bleConfig1()
            WaitTicker(10)
            tmrBluetoothConnectionTimer.Start()
        End If
        ' InStr returns a 1-based position or 0, so any nonzero position counts as a match. The
        ' branches are tested in order, and the catch-all "version=" test must stay after every
        ' specific prefix.
        If InStr(InputData, "version=v8") Then      'GARVIDEX
            DeviceType = "GARVIDEX"
            ToolTip1.SetToolTip(btn_version, InputData)
            ' Keeps the text after the first '=' and splits it on commas. For example
            ' "version=v8.2,B,C" gives TransmitterVersion "v8.2", TransmitterCompileDate "B" and
            ' DisplayVersion "C".
            InputData = Trim(InputData.Split("="c)(1))
            Delimiters = ","
            TempArray = InputData.Split(Delimiters)
            TransmitterVersion = TempArray(0)
            TransmitterCompileDate = TempArray(1)
            DisplayVersion = TempArray(2)

            Label1.BackColor = Color.OldLace
            Label1.Text = "Select USB:"

            ' Each accepted branch copies the checkbox states into the shared flags before the
            ' query calls run. File encryption is the inverse of the "remove" checkbox.
            ShowAllComm = chkShowAllComm.Checked
            FactoryMode = chkFactoryMode.Checked
            UseFileEncryption = Not (chkRemoveFileEncryption.Checked)
            CalibrationMode = chkCalibrationMode.Checked
            LogRx = chkLogRx.Checked
            LogRxErrors = chkLogRxErrors.Checked
            LogTx = chkLogTxRequests.Checked
            DebugModeFlag = chkDebugMode.Checked
            DebugModeVFlag = chkDebugModeV.Checked


            ' The Bluetooth configuration buttons follow GARVIDEXFirmwareTest, so they are
            ' re-enabled or disabled on every connect.
            If GARVIDEXFirmwareTest() Then       'TEST VERSION AND SHOW/HIDE BT BUTTONS.
                btnGARVIDEX_bleConfig1.Enabled = True
                btnGARVIDEX_restBluetooth.Enabled = True
            Else
                btnGARVIDEX_bleConfig1.Enabled = False
                btnGARVIDEX_restBluetooth.Enabled = False
            End If

            enableTabs()

            sysInfo1GARVIDEX()
            WaitTicker(10)

        ElseIf InStr(InputData, "version=v9") Then  'UPDATED_580
            GetFirmwareVersion()
            WaitTicker(10)
            If CDbl(FirmwareLevelTest) < 9000000014.0# Then
                MsgBox("Your device firmware is not up to date. Please update to v9.0.0.14.", MsgBoxStyle.Information, "Device Firmware Version")
                If BleUserStatus = True Then
                    connectedDevice.Disconnect()
                    BleUserStatus = False
                End If
                ' Leaving here skips the re-enable step at the end, so the command buttons stay
                ' disabled from the start of the method.
                Exit Sub
            End If
            DeviceType = "AVC6000"
            TabControl1.SelectedIndex = 2
            ' Each InStr gives a position or 0, and Or on those integers is nonzero when either
            ' password box contains "Sales". The same test sets SnipIt below.
            If (InStr(txtPassword.Text, "Sales") Or InStr(txtBTPassword.Text, "Sales")) Then
                DashboardMaximized = True
            Else
                DashboardMaximized = False
            End If

            cmboComPort.Text = Nothing

            gbCommandButtons.Enabled = False
            MainDisplayToolStripMenuItem.Enabled = False
            AllParametersToolStripMenuItem.Enabled = False

            ' The USB password sets PrintAllPages either way, then the Bluetooth password can only
            ' turn it on. Either box containing the text enables it.
            If InStr(txtPassword.Text, "PrintAllPages") Then
                PrintAllPages = True
            Else
                PrintAllPages = False
            End If
            If InStr(txtBTPassword.Text, "PrintAllPages") Then
                PrintAllPages = True
            End If

            If (InStr(txtPassword.Text, "SnipIt") Or InStr(txtBTPassword.Text, "SnipIt")) Then
                SnipIt = True
            Else
                SnipIt = False
            End If

            ShowAllComm = chkShowAllComm.Checked
            FactoryMode = chkFactoryMode.Checked
            UseFileEncryption = Not (chkRemoveFileEncryption.Checked)
            CalibrationMode = chkCalibrationMode.Checked
            LogRx = chkLogRx.Checked
            LogRxErrors = chkLogRxErrors.Checked
            LogTx = chkLogTxRequests.Checked
            DebugModeFlag = chkDebugMode.Checked
            DebugModeVFlag = chkDebugModeV.Checked

            enableTabs()

            sysInfo1AVC5()
            WaitTicker(10)
        ElseIf InStr(InputData, "version=v10") Then  'UPDATED_
            GetFirmwareVersion()
            WaitTicker(10)
            DeviceType = "AVC4000"

            If InStr(txtPassword.Text, "PrintAllPages") Then
                PrintAllPages = True
            Else
                PrintAllPages = False
            End If
            If InStr(txtBTPassword.Text, "PrintAllPages") Then
                PrintAllPages = True
            End If

            If (InStr(txtPassword.Text, "SnipIt") Or InStr(txtBTPassword.Text, "SnipIt")) Then
                SnipIt = True
            Else
                SnipIt = False
            End If

            ShowAllComm = chkShowAllComm.Checked
            FactoryMode = chkFactoryMode.Checked
            UseFileEncryption = Not (chkRemoveFileEncryption.Checked)
            CalibrationMode = chkCalibrationMode.Checked
            LogRx = chkLogRx.Checked
            LogRxErrors = chkLogRxErrors.Checked
            LogTx = chkLogTxRequests.Checked
            DebugModeFlag = chkDebugMode.Checked
            DebugModeVFlag = chkDebugModeV.Checked

            Console.WriteLine(DeviceType & " " & FirmwareLevelTest)

            enableTabs()

            sysInfo1AVC5()
            WaitTicker(10)
        ElseIf InStr(InputData, "version=v11") Then  'VTG3
            DeviceType = "GARVIDEX4000"
            ToolTip1.SetToolTip(btn_version, InputData)
            InputData = Trim(InputData.Split("="c)(1))
            Delimiters2 = ","
            TempArray2 = InputData.Split(Delimiters2)
            TransmitterVersion = TempArray2(0)
            TransmitterCompileDate = TempArray2(1)
            DisplayVersion = TempArray2(2)

            Label1.BackColor = Color.OldLace
            Label1.Text = "Select USB:"

            ShowAllComm = chkShowAllComm.Checked
            FactoryMode = chkFactoryMode.Checked
            UseFileEncryption = Not (chkRemoveFileEncryption.Checked)
            CalibrationMode = chkCalibrationMode.Checked
            LogRx = chkLogRx.Checked
            LogRxErrors = chkLogRxErrors.Checked
            LogTx = chkLogTxRequests.Checked
            DebugModeFlag = chkDebugMode.Checked
            DebugModeVFlag = chkDebugModeV.Checked

            'TEST VERSION AND SHOW/HIDE BT BUTTONS.
            If GARVIDEXFirmwareTest() Then
                btnGARVIDEX_bleConfig1.Enabled = True
                btnGARVIDEX_restBluetooth.Enabled = True
            Else
                btnGARVIDEX_bleConfig1.Enabled = False
                btnGARVIDEX_restBluetooth.Enabled = False
            End If

            enableTabs()

            sysInfo1GARVIDEX()
            WaitTicker(10)
        ElseIf InStr(InputData, "version=v13") Then    'UPDATED_AVC2000
            DeviceType = "AVC2000"
            GetFirmwareVersion()
            WaitTicker(10)

            If InStr(txtPassword.Text, "PrintAllPages") Then
                PrintAllPages = True
            Else
                PrintAllPages = False
            End If
            If InStr(txtBTPassword.Text, "PrintAllPages") Then
                PrintAllPages = True
            End If

            If (InStr(txtPassword.Text, "SnipIt") Or InStr(txtBTPassword.Text, "SnipIt")) Then
                SnipIt = True
            Else
                SnipIt = False
            End If

            ShowAllComm = chkShowAllComm.Checked
            FactoryMode = chkFactoryMode.Checked
            UseFileEncryption = Not (chkRemoveFileEncryption.Checked)
            CalibrationMode = chkCalibrationMode.Checked
            LogRx = chkLogRx.Checked
            LogRxErrors = chkLogRxErrors.Checked
            LogTx = chkLogTxRequests.Checked
            DebugModeFlag = chkDebugMode.Checked
            DebugModeVFlag = chkDebugModeV.Checked

            Console.WriteLine(DeviceType & " " & FirmwareLevelTest)
            enableTabs()
            sysInfo1AVC5()
            WaitTicker(10)

        ElseIf InStr(InputData, "version=v7") Then
            openMessageForm("INCORRECT DEVICE.  (VTG3 TRANSMITTER)", PublicMessageOptions.CRITICAL, InputData)
            cmboComPort.Text = Nothing
            gbCommandButtons.Enabled = False
            MainDisplayToolStripMenuItem.Enabled = False
            AllParametersToolStripMenuItem.Enabled = False
            pnlCommForm.Enabled = True
            Exit Sub

        ElseIf InStr(InputData, "version=v5") Then
            openMessageForm("You are attempting to connect to an AVC5000 Controller. In order to connect, please use AVC Insight.", PublicMessageOptions.CRITICAL, InputData)
            cmboComPort.Text = Nothing
            gbCommandButtons.Enabled = False
            MainDisplayToolStripMenuItem.Enabled = False
            AllParametersToolStripMenuItem.Enabled = False
            pnlCommForm.Enabled = True
            Exit Sub

        ElseIf InStr(InputData, "version=v14") Then
            openMessageForm("INCOMPATIBLE DEVICE TYPE." & vbCrLf & vbCrLf & "This Insight version (8.1) does not support the AVR6000 model." & vbCrLf & vbCrLf & _
                            "Please visit VALVEMAKER.EXAMPLE to download the latest version of AccuValve Insight (8.2).", PublicMessageOptions.CRITICAL, InputData)
            cmboComPort.Text = Nothing
            gbCommandButtons.Enabled = False
            MainDisplayToolStripMenuItem.Enabled = False
            AllParametersToolStripMenuItem.Enabled = False
            pnlCommForm.Enabled = True
            Exit Sub

        ElseIf InStr(InputData, "version=v16") Then
            openMessageForm("INCOMPATIBLE DEVICE TYPE." & vbCrLf & vbCrLf & "This Insight version (8.1) does not support the AVR4000 model." & vbCrLf & vbCrLf & _
                            "Please visit VALVEMAKER.EXAMPLE to download the latest version of AccuValve Insight (8.2).", PublicMessageOptions.CRITICAL, InputData)
            cmboComPort.Text = Nothing
            gbCommandButtons.Enabled = False
            MainDisplayToolStripMenuItem.Enabled = False
            AllParametersToolStripMenuItem.Enabled = False
            pnlCommForm.Enabled = True
            Exit Sub

        ElseIf InStr(InputData, "version=") Then
            openMessageForm("INCORRECT DEVICE. (UNKNOWN DEVICE TYPE)", PublicMessageOptions.CRITICAL, InputData)
            cmboComPort.Text = Nothing
            gbCommandButtons.Enabled = False
            MainDisplayToolStripMenuItem.Enabled = False
            AllParametersToolStripMenuItem.Enabled = False
            pnlCommForm.Enabled = True
            Exit Sub
        Else
            openMessageForm("No Device Found On " & lbUSBDevices.Text, PublicMessageOptions.CRITICAL, InputData)
            cmboComPort.Text = Nothing
            cmboComPort.Text = Nothing
            gbCommandButtons.Enabled = False
            MainDisplayToolStripMenuItem.Enabled = False
            AllParametersToolStripMenuItem.Enabled = False
            pnlCommForm.Enabled = True
            Exit Sub

        End If

        ' The form is resized again because ShowAllComm was just reloaded from its checkbox inside
        ' the accepted branch.
        gbCommandButtons.Enabled = True
        btnSend.Enabled = True

        If ShowAllComm = True Then
            Me.Size = New Size(842, 683)
        Else
            If Val(UserLevel) >= 512.0# Then
                Me.Size = New Size(840, 272)
            Else
                Me.Size = New Size(700, 202)
            End If
        End If

        pbAVCConnect.Style = ProgressBarStyle.Continuous
        pbAVCConnect.Value = 0

        ' With ShowAllComm set (factory use), this form stays visible and no main window or
        ' polling timers are started.
        If ShowAllComm = False Then       'SKIP ALL FOR FACTORY.
            Select Case DeviceType
                ' The GARVIDEX also loads AIM data. The GARVIDEX4000 does not, though both use the same
                ' timers.
                Case "GARVIDEX"
                    QueryAllCalls()
                    QueryAllAimCalls()
                    frmMain.Timer500.Start()
                    UseWaitCursor = False
                    Me.Cursor = Cursors.Default
                    Me.Visible = False
                    frmMain.Show()
                    pnlCommForm.Enabled = True
                    pbAVCConnect.Value = 0
                    PollForData = True
                    frmMain.tmrPollForActiveData.Enabled = True   'AIM DATA
                    frmMain.tmrUpdateDisplayData.Enabled = True
                    ForceCloseFromMainUI = False
                    frmMain.tmrCommFlash.Enabled = True

                Case "GARVIDEX4000"
                    QueryAllCalls()
                    frmMain.Timer500.Start()
                    UseWaitCursor = False
                    Me.Cursor = Cursors.Default
                    Me.Visible = False
                    frmMain.Show()
                    pnlCommForm.Enabled = True
                    pbAVCConnect.Value = 0
                    PollForData = True
                    frmMain.tmrPollForActiveData.Enabled = True   'AIM DATA
                    frmMain.tmrUpdateDisplayData.Enabled = True
                    ForceCloseFromMainUI = False
                    frmMain.tmrCommFlash.Enabled = True

                ' The AVC models open frmAVC_Main after a longer wait. FirstLoad is set after
                ' Show, so it only applies from then on. Only AVC6000 also runs the AIM queries.
                Case "AVC6000"
                    AVC5QueryAllCalls()
                    QueryAllAimCalls()
                    UseWaitCursor = False
                    Me.Cursor = Cursors.Default
                    Me.Visible = False
                    WaitTicker(500)
                    frmAVC_Main.Show()
                    frmAVC_Main.FirstLoad = True
                    pnlCommForm.Enabled = True
                    PollForData = True
                    ForceCloseFromMainUI = False
                    pbAVCConnect.Value = 0

                Case "AVC4000"
                    AVC5QueryAllCalls()
                    UseWaitCursor = False
                    Me.Cursor = Cursors.Default
                    Me.Visible = False
                    WaitTicker(500)
                    frmAVC_Main.Show()
                    frmAVC_Main.FirstLoad = True
                    pnlCommForm.Enabled = True
                    PollForData = True
                    ForceCloseFromMainUI = False
                    pbAVCConnect.Value = 0

                Case "AVC2000"
                    AVC5QueryAllCalls()
                    UseWaitCursor = False
                    Me.Cursor = Cursors.Default
                    Me.Visible = False
                    WaitTicker(500)
                    frmAVC_Main.Show()
                    frmAVC_Main.FirstLoad = True
                    pnlCommForm.Enabled = True
                    PollForData = True
                    ForceCloseFromMainUI = False
                    pbAVCConnect.Value = 0

            End Select

        Else
            Me.Cursor = Cursors.Default
        End If

        ' These menu items are enabled after any accepted device, including the factory path that
        ' stays on this form.
        AllParametersToolStripMenuItem.Enabled = True
        MainDisplayToolStripMenuItem.Enabled = True
        AccuNetListingToolStripMenuItem.Enabled = True

        Exit Sub

' Reached only when there is no Bluetooth link and no USB device is selected. The form takes its
' compact size whatever ShowAllComm is, and the commands stay disabled.
skipUSB:
        If Val(UserLevel) >= 512.0# Then
            Me.Size = New Size(840, 272)
        Else
            Me.Size = New Size(700, 202)
        End If

        gbCommandButtons.Enabled = False
        btnSend.Enabled = False
        Label1.Text = "Select USB:"

    End Sub

    ''' <summary>
    ''' On each tick the three menu items follow whether a USB device is selected, which also
    ''' overrides the disabling done by the failed-connect paths.
    ''' </summary>
    Private Sub tmr500a_Tick(sender As Object, e As EventArgs) Handles tmr500a.Tick

        If lbUSBDevices.Text = "" Then
            MainDisplayToolStripMenuItem.Enabled = False
            AllParametersToolStripMenuItem.Enabled = False
            AccuNetListingToolStripMenuItem.Enabled = False
        Else
            MainDisplayToolStripMenuItem.Enabled = True
            AllParametersToolStripMenuItem.Enabled = True
            AccuNetListingToolStripMenuItem.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Command buttons are disabled only while the demo command is sent, then enabled again
    ''' whatever the connection state.
    ''' </summary>
    Private Sub btnDemoMode_Click(sender As Object, e As EventArgs) Handles btnDemoMode.Click
        demoMode()
        gbCommandButtons.Enabled = False
        CallButtomCommand("DemoMode")
        gbCommandButtons.Enabled = True
    End Sub

    ''' <summary>
    ''' Updates the shared flag at once and applies the same three-way size rule used in
    ''' ConnectToDevice.
    ''' </summary>
    Private Sub chkShowAllComm_CheckedChanged(sender As Object, e As EventArgs) Handles chkShowAllComm.CheckedChanged
        ShowAllComm = chkShowAllComm.Checked
        If ShowAllComm = True Then
            Me.Size = New Size(842, 683)
        Else
            If Val(UserLevel) >= 512.0# Then
                Me.Size = New Size(840, 272)
            Else
                Me.Size = New Size(700, 202)
            End If
        End If
    End Sub

End Class
