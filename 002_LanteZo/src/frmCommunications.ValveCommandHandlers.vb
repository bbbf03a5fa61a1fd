' Sends text commands to a connected device over either a serial port or a Bluetooth link, and
' shows each exchange in the form's send and receive boxes. PollData is the shared path. It writes
' a request ending in a carriage return, then pumps the message loop until the received text
' contains the expected key or a timeout passes, and logs to file numbers 1 and 3 as the flags
' direct. Each command button disables the button group, hands a fixed command string to
' CallButtomCommand, then re-enables the group; btnSend does the same for free text typed in
' txtSend. Committing a baud rate while a device is selected in lbUSBDevices fills in the port
' settings and sizes the form to show the command controls; with no device it shrinks the form and
' disables them.
Partial Public Class frmCommunications
    Inherits System.Windows.Forms.Form

#Region " Custom Comm Call for Bluetooth Connected "
    Private Sub cmboComBaud_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmboComBaud.SelectionChangeCommitted
        ' With nothing selected, VB compares Nothing as equal to an empty string, so the Else
        ' branch runs and the controls are disabled.
        If lbUSBDevices.SelectedItem <> "" Then
            If lbUSBDevices.SelectedItem <> "" Then
                SerialPort1.PortName = lbUSBDevices.SelectedItem
                ' BaudRate takes the combo's selected item through late-bound conversion, so the
                ' list entries must be numeric.
                SerialPort1.BaudRate = cmboComBaud.SelectedItem
                btnConnect.Enabled = True
                gbCommandButtons.Enabled = True
                btnSend.Enabled = True
                ' 842x683 shows the full command panel, and 700x202 below leaves only the device
                ' picker in view.
                Me.Size = New Size(842, 683)
            End If
        Else
            Me.Size = New Size(700, 202)
            btnConnect.Enabled = False
            gbCommandButtons.Enabled = False
            btnSend.Enabled = False

        End If
    End Sub
    ''' <summary>
    ''' Command is the text the reply must contain to count as matched; Request is the whole line
    ''' sent. The serial branch needs DeviceAvailable True and BleUserStatus False; the Bluetooth
    ''' branch runs whenever BleUserStatus is True. The result is the received text, which may be
    ''' partial or empty after a timeout. Only the serial branch also stores it in ResponceString.
    ''' </summary>
    Public Function PollData(ByVal Command, ByVal Request) As Object
        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
        ' This raises the priority of the whole process, not just this call, and the priority
        ' stays raised after return.
        p.PriorityClass = ProcessPriorityClass.High

        ' Clearing the label first means a mismatch message from an earlier call does not linger
        ' after a good exchange.
        lblReceivedError.Text = ""
        If DeviceAvailable = True And BleUserStatus = False Then
            txtSend.Text = Request
            txtReceived.Text = ""
            ' Each request ends with a carriage return only, with no line feed.
            SerialPort1.Write(Request & vbCr)
            WaitTicker(50)

            Dim swTimeOutTimer As Stopwatch = New Stopwatch
            swTimeOutTimer.Start()
            ' InStr returns a 1-based position, or 0 when the key is absent, and Do Until stops on
            ' any nonzero value. For example, Command "version" against received "version=1.2"
            ' gives 1, which ends the loop.
            Do Until InStr(txtReceived.Text, Command)
                ' CommDoUntilResponseTime is compared with elapsed milliseconds, so it is the
                ' timeout in ms. On expiry the loop ends with whatever partial text has arrived.
                If swTimeOutTimer.ElapsedMilliseconds > CommDoUntilResponseTime Then
                    swTimeOutTimer.Stop()
                    lblReceivedError.Text = "RECIEVED DATA does not match SENT DATA"
                    If LogRxErrors = True Then PrintLine(3, TimeOfDay & "_Command: " & txtSend.Text & ", Response: " & txtReceived.Text)
                    CommunicationsColor = CommunicationsErrorColor
                    Exit Do
                End If
                ' The loop tests only txtReceived, so the reply has to reach it through
                ' ReadSerialInput or an event run by DoEvents; otherwise only the timeout ends the
                ' loop.
                ReadSerialInput()
                ' DoEvents keeps the form responsive during the wait and lets pending handlers
                ' run, which is why callers disable their buttons before calling.
                Application.DoEvents()
            Loop

            ' File number 1 holds the traffic log and file number 3 holds receive errors. Both
            ' must already be open under those numbers before any logging flag is set.
            If LogTx = True And LogRx = True Then
                ' With both flags set, request and reply go out as one entry separated by a line
                ' break; with a single flag, only that side is logged.
                PrintLine(1, (TimeOfDay & "_") & Request & vbCrLf & txtReceived.Text)
            ElseIf LogTx = True Then
                PrintLine(1, (TimeOfDay & "_") & Request)
            ElseIf LogRx = True Then
                PrintLine(1, (TimeOfDay & "_") & txtReceived.Text)
            End If

            ' The color returns to normal here on both the matched and the timed-out path, while
            ' lblReceivedError keeps the mismatch text.
            CommunicationsColor = CommunicationsNormalColor
            ResponceString = txtReceived.Text
            Return txtReceived.Text

        ElseIf BleUserStatus = True Then
            ' BTstopwatch restarts from zero and only starts after the write and pause, so it
            ' measures from just after sending.
            BTstopwatch.Reset()
            ' Ping requests leave the send and receive boxes as they were, so pings do not replace
            ' what the user is looking at.
            If Not Request.Contains("ping") Then txtSend.Text = Request
            If Not Request.Contains("ping") Then txtReceived.Text = ""

            connectedDevice.Write(Request & vbCr)
            WaitTicker(50)
            BTstopwatch.Start()

            Console.WriteLine("Request is: " & Request)


            Dim swTimeOutTimer As Stopwatch = New Stopwatch
            swTimeOutTimer.Start()
            ' This loop has no read call, so the reply must arrive in txtReceived through events
            ' that DoEvents lets run.
            Do Until InStr(txtReceived.Text, Command)
                If swTimeOutTimer.ElapsedMilliseconds > CommDoUntilResponseTime Then
                    swTimeOutTimer.Stop()
                    lblReceivedError.Text = "RECIEVED DATA does not match SENT DATA"
                    If LogRxErrors = True Then PrintLine(3, TimeOfDay & "_Command: " & txtSend.Text & ", Response: " & txtReceived.Text)
                    CommunicationsColor = CommunicationsErrorColor
                    Exit Do
                End If
                ' A Command containing "ping" leaves after the timeout check on the first pass, so
                ' a ping returns whatever txtReceived already holds.
                If Command.Contains("ping") Then
                    Exit Do
                End If
                Application.DoEvents()
            Loop

            If LogTx = True And LogRx = True Then
                PrintLine(1, (TimeOfDay & "_") & Request & vbCrLf & txtReceived.Text)
            ElseIf LogTx = True Then
                PrintLine(1, (TimeOfDay & "_") & Request)
            ElseIf LogRx = True Then
                PrintLine(1, (TimeOfDay & "_") & txtReceived.Text)
            End If
            CommunicationsColor = CommunicationsNormalColor
            Return txtReceived.Text

        ElseIf Not (SerialPort1.IsOpen = True And USBUserStatus = True) OrElse ((connectedDevice.Mode <> BLELibrary.BLEConnectionMode.Paired) And (BleUserStatus = True)) Then
            frmMain.tssl1CommStatus.BackColor = Color.Ivory
            ForceCloseFromMainUI = True 'turn off polling loops 
            PollForData = False
            WaitTicker(10)
            ' Polling flags are cleared before the port closes, so polling loops that check
            ' ForceCloseFromMainUI or PollForData can see them.
            SerialPort1.Close()

            Me.Visible = True
            Me.BringToFront()

            ' Every other open form is hidden, leaving this form and the message box as the only
            ' visible windows.
            My.Application.OpenForms.Cast(Of Form).Except({Me}).ToList.ForEach(Sub(f) f.Hide())

            Dim Error_ As String = "Can Not Find Communications Port." & vbCrLf & "Device has been disconnected." & vbCrLf & vbCrLf & vbCrLf & "Please Restart Insight"
            ' Once the user dismisses the message, End stops the whole application at once, so
            ' this branch never returns to its caller.
            MsgBox(Error_)
            End

        End If

        ' Reached when DeviceAvailable is False but the port is open with USB mode on: no branch
        ' ran, so the result is an empty string.
        Return ""
    End Function
#End Region
#Region " Comm Ports "
    ''' <summary>
    ''' Every command button follows this pattern. Disabling the group for the duration of the call
    ''' keeps a second click from starting another command while this one is in progress.
    ''' </summary>
    Private Sub btn_cpuId_Click(sender As Object, e As EventArgs) Handles btn_cpuId.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("cpuId")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btn_rawHz_Click(sender As Object, e As EventArgs) Handles btn_rawHz.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("rawHz")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_version_Click(sender As Object, e As EventArgs) Handles btn_version.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("version")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_actCh_Click(sender As Object, e As EventArgs) Handles btn_actCh.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("actCh")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_adjCfm_Click(sender As Object, e As EventArgs) Handles btn_adjCfm.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("adjCfm")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_aoCfg_Click(sender As Object, e As EventArgs) Handles btn_aoCfg.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("aoCfg")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_aoPoll_Click(sender As Object, e As EventArgs) Handles btn_aoPoll.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("aoPoll")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_aoScale_Click(sender As Object, e As EventArgs) Handles btn_aoScale.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("aoScale")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_bacBaud_Click(sender As Object, e As EventArgs) Handles btn_bacBaud.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("bacBaud")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_bacDevId_Click(sender As Object, e As EventArgs) Handles btn_bacDevId.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("bacDevId")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_bacStatus_Click(sender As Object, e As EventArgs) Handles btn_bacStatus.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("bacStatus")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_cpuPass_Click(sender As Object, e As EventArgs) Handles btn_cpuPass.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("cpuPass")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_cpuType_Click(sender As Object, e As EventArgs) Handles btn_cpuType.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("cpuType")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_eSn_Click(sender As Object, e As EventArgs) Handles btn_eSn.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("eSn")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_fArea_Click(sender As Object, e As EventArgs) Handles btn_fArea.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("fArea")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_filtc_Click(sender As Object, e As EventArgs) Handles btn_filtc.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("filtc")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_flDirty_Click(sender As Object, e As EventArgs) Handles btn_flDirty.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("flDirty")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_flowStatus_Click(sender As Object, e As EventArgs) Handles btn_flowStatus.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("flowStatus")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_flshCnt_Click(sender As Object, e As EventArgs) Handles btn_flshCnt.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("flshCnt")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_flUnits_Click(sender As Object, e As EventArgs) Handles btn_flUnits.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("flUnits")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_cfmCal_0_Click(sender As Object, e As EventArgs) Handles btn_cfmCal_0.Click
        gbCommandButtons.Enabled = False
        ' cfmCal=0 and cfmCal=1 send a key together with a value, while most other buttons send a
        ' bare key.
        Call CallButtomCommand("cfmCal=0")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_cfmCal_1_Click(sender As Object, e As EventArgs) Handles btn_cfmCal_1.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("cfmCal=1")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_ftune_Click(sender As Object, e As EventArgs) Handles btn_ftune.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("ftune")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_macAddr_Click(sender As Object, e As EventArgs) Handles btn_macAddr.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("macAddr")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_mfrDate_Click(sender As Object, e As EventArgs) Handles btn_mfrDate.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("mfrDate")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_modelString_Click(sender As Object, e As EventArgs) Handles btn_modelString.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("modelString")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_sysInfo1_Click(sender As Object, e As EventArgs) Handles btn_sysInfo1.Click
        gbCommandButtons.Enabled = False
        ' The text sent is sysInfo1GARVIDEX, not the button's name.
        Call CallButtomCommand("sysInfo1GARVIDEX")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_tagString_Click(sender As Object, e As EventArgs) Handles btn_tagString.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("tagString")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_usbStatus_Click(sender As Object, e As EventArgs) Handles btn_usbStatus.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("usbStatus")
        gbCommandButtons.Enabled = True
    End Sub
#End Region
#Region " Flow Controls "
    Private Sub btn_MaxCfm_Click(sender As Object, e As EventArgs) Handles btn_MaxCfm.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("maxCfm")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_fCut_Click(sender As Object, e As EventArgs) Handles btn_fCut.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("fCut")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_lfecOn_Click(sender As Object, e As EventArgs) Handles btn_lfecOn.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("lfecOn")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_lfecOff_Click(sender As Object, e As EventArgs) Handles btn_lfecOff.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("lfecOff")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_lfecCut_Click(sender As Object, e As EventArgs) Handles btn_lfecCut.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("lfecCut")
        gbCommandButtons.Enabled = True
    End Sub
#End Region
#Region " Flash Controls "
    Private Sub btn_flshRest_Click(sender As Object, e As EventArgs) Handles btn_flshRest.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("flshRest")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_flshWrite_Click(sender As Object, e As EventArgs) Handles btn_flshWrite.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("flshWrite")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_flshDflt_Click(sender As Object, e As EventArgs) Handles btn_flshDflt.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("flshDflt")
        gbCommandButtons.Enabled = True
    End Sub
#End Region
#Region " Hidden Options "
    Private Sub btn_mark_Click(sender As Object, e As EventArgs) Handles btn_mark.Click
        gbCommandButtons.Enabled = False
        ' The leading underscore is part of the text sent.
        Call CallButtomCommand("_mark")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_sysReset_Click(sender As Object, e As EventArgs) Handles btn_sysReset.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("sysReset")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btn_dataDump_Click(sender As Object, e As EventArgs) Handles btn_dataDump.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("dataDump")
        gbCommandButtons.Enabled = True
    End Sub
    Private Sub btn_bslReq_Click(sender As Object, e As EventArgs) Handles btn_bslReq.Click
        gbCommandButtons.Enabled = False
        Call CallButtomCommand("bslReq")
        gbCommandButtons.Enabled = True
    End Sub
#End Region
#Region " Coms "
    Private Sub txtSend_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSend.KeyDown
        ' Enter in the send box acts like the Send button and passes the KeyEventArgs on as plain
        ' EventArgs.
        If e.KeyCode = Keys.Enter Then btnSend_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Sends the typed command and waits for the reply that carries its key, the text before "=".
    ''' The reply shows in txtReceived.
    ''' </summary>
    Private Sub btnSend_Click(sender As System.Object, e As System.EventArgs) Handles btnSend.Click
        ' This guard matters for the Enter key path, which calls the handler directly even while
        ' an earlier send has the button disabled.
        If btnSend.Enabled = False Then Exit Sub
        btnSend.Enabled = False
        txtReceived.Text = ""
        ' For example, "maxCfm=500" sends the whole line and waits for a reply containing
        ' "maxCfm". With no "=", Split returns the whole text, which then serves as the key.
        Response = PollData(Split(txtSend.Text, "=")(0), txtSend.Text)
        btnSend.Enabled = True
        ' The device's Unknown Command/Key reply is shown as both message and title, then cleared
        ' from Response, logged to file 3 when enabled, and marked with the error color.
        If InStr(Response, "Unknown Command/Key") Then
            MsgBox(Response, MsgBoxStyle.Critical, Response)
            Response = ""
            If LogRxErrors = True Then
                PrintLine(3, TimeOfDay & "_Command: " & txtSend.Text & ", Response: " & txtReceived.Text)
            End If
            CommunicationsColor = CommunicationsErrorColor
        End If
    End Sub
    Private Sub cmboComPort_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmboComPort.KeyPress
        ' Marking every key press as handled makes the port combo selection-only, so a port name
        ' cannot be typed in.
        e.Handled = True
    End Sub

    Private Sub cmboComBaud_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmboComBaud.KeyPress
        ' The same applies to the baud list, so the rate given to SerialPort1 comes only from its
        ' listed entries.
        e.Handled = True
    End Sub
    Private Sub btnGetAllCalls_Click(sender As Object, e As EventArgs) Handles btnGetAllCalls.Click
        QueryAllCalls()
    End Sub
#End Region
End Class
