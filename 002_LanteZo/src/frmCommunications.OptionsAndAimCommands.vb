' Holds the event handlers for the communications form's options, device search and command
' buttons. Option checkboxes copy their state into shared flags, and the logging options also open
' numbered output files. The Locate Device button lists COM ports through a WMI query and reports
' the ones whose device name matches the Silicon Labs CP210x bridge. Each command button greys out
' gbCommandButtons, runs one Aim or AVC5 request, and then enables the group again.
' SetUserLevelFunctions rebuilds the form and reads the UserLevel code as a bitmask that decides
' which advanced controls and menus are shown.
Option Explicit On

Imports BLELibrary
Imports System.Management

Partial Public Class frmCommunications
    Inherits Form

    Private Sub chkFactoryMode_CheckedChanged(sender As Object, e As EventArgs) Handles chkFactoryMode.CheckedChanged
        FactoryMode = chkFactoryMode.Checked
    End Sub

    Private Sub chkRemoveFileEncription_CheckedChanged(sender As Object, e As EventArgs) Handles chkRemoveFileEncryption.CheckedChanged
        ' The flag is inverted: checking the box turns file encryption off.
        UseFileEncryption = Not chkRemoveFileEncryption.Checked
    End Sub

    Private Sub chkCalibrationMode_CheckedChanged(sender As Object, e As EventArgs) Handles chkCalibrationMode.CheckedChanged
        CalibrationMode = chkCalibrationMode.Checked
    End Sub

    Private Sub chkLogRxErrors_CheckedChanged(sender As Object, e As EventArgs) Handles chkLogRxErrors.CheckedChanged
        ' The flag is set before the file is opened, so it stays True even when FileOpen throws
        ' and the Catch discards the error.
        LogRxErrors = chkLogRxErrors.Checked
        Try
            If LogRxErrors Then
                ' File number 3 is reserved for the error log. OpenMode.Output truncates any
                ' existing file, so each time the box is checked the log starts empty.
                FileOpen(3, Application.UserAppDataPath & "\SendRecieveErrorLog.txt", OpenMode.Output, OpenAccess.Write, OpenShare.Shared)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub chkLogTxRequests_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkLogTxRequests.CheckedChanged
        ' The Tx and Rx options both open file number 1 on the same file name. A FileOpen that
        ' throws is discarded by the Catch below, and the flag keeps its value.
        LogTx = chkLogTxRequests.Checked
        Try
            If LogTx Then
                FileOpen(1, Application.UserAppDataPath & "\SendRecieveData.txt", OpenMode.Output, OpenAccess.Write, OpenShare.Shared)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub chkDebugModeV_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkDebugModeV.CheckedChanged
        DebugModeVFlag = chkDebugModeV.Checked
    End Sub

    Private Sub chkDebugMode_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkDebugMode.CheckedChanged
        DebugModeFlag = chkDebugMode.Checked
    End Sub

    Private Sub txtMainPollTimerInterval_LostFocus(sender As Object, e As EventArgs) Handles txtMainPollTimerInterval.LostFocus
        ' Any entry below 50 is clamped to 50, and that includes text Val reads as 0, such as
        ' "abc". DoEvents lets the TextChanged recolouring from this assignment paint right away.
        If Val(txtMainPollTimerInterval.Text) < 50 Then txtMainPollTimerInterval.Text = "50"
        Application.DoEvents()
    End Sub

    Private Sub txtMainPollTimerInterval_TextChanged(sender As Object, e As EventArgs) Handles txtMainPollTimerInterval.TextChanged
        ' The colour bands follow Val of the text: above 499 is green, 250 to 499 is yellow, and
        ' anything lower is pink. For example, "300" shows yellow and the clamped "50" shows pink.
        If Val(sender.Text) > 499 Then
            sender.BackColor = Color.LightGreen
        ElseIf Val(sender.Text) > 249 Then
            sender.BackColor = Color.Yellow
        Else
            sender.BackColor = Color.LightPink
        End If
    End Sub

    Private Sub chkLogRx_CheckedChanged(sender As Object, e As EventArgs) Handles chkLogRx.CheckedChanged
        ' This opens the same file number and path as the Tx option, so Rx and Tx entries are
        ' written to one file.
        LogRx = chkLogRx.Checked
        Try
            If LogRx Then
                FileOpen(1, Application.UserAppDataPath & "\SendRecieveData.txt", OpenMode.Output, OpenAccess.Write, OpenShare.Shared)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lblfrmMainPollScanTime_DoubleClick(sender As System.Object, e As System.EventArgs)
        ' Double-clicking puts the communications indicator colour back to its normal value.
        CommunicationsColor = CommunicationsNormalColor
    End Sub

    Private Sub btnLocateDevice_Click(sender As Object, e As EventArgs) Handles btnLocateDevice.Click
        Me.Cursor = Cursors.WaitCursor
        Dim Message As String
        Dim DeviceFound As Boolean
        Dim DictToChoosePortfrom As New Dictionary(Of String, String) 'Filter of filtered values
        Dim DictOfAllPorts As New Dictionary(Of String, String) 'Dictionary of all values
        Dim tmp As String
        Dim ManagementObjectSearcher As ManagementObjectSearcher
        Dim Management As ManagementObject
        Try
            ' The query asks only for the Name property of every Plug and Play device. Any WMI
            ' failure is caught below, and the search carries on with whatever ports were
            ' collected so far.
            ManagementObjectSearcher = New ManagementObjectSearcher(
                        "\root\CIMV2",
                        "Select Name from Win32_PnPEntity")
            For Each Management In ManagementObjectSearcher.Get
                If Management("Name").ToString.ToUpper.Contains("(COM") Then
                    tmp = Management("Name").ToString
                    ' The port number is taken from the text after "(COM" and the closing
                    ' parenthesis is trimmed. For example, "Silicon Labs CP210x USB to UART Bridge
                    ' (COM5)" gives the key "5", and the full name becomes the value.
                    Message = Management("Name").ToString.Substring(Management("Name").ToString.IndexOf("(COM") + 4)
                    Message = Message.TrimEnd(CChar(")"))
                    ' If two devices give the same key, Add throws. The Catch then ends the whole
                    ' enumeration with the entries added before it.
                    DictOfAllPorts.Add(Message, tmp)
                End If
            Next Management
        Catch ex As Exception

        End Try

        ' Every entry is copied into the dictionary the match loop reads, and any key already
        ' present is skipped.
        For Each pair In DictOfAllPorts
            If Not DictToChoosePortfrom.ContainsKey(pair.Key) Then
                DictToChoosePortfrom.Add(pair.Key, pair.Value)
            End If
        Next

        DeviceFound = False
        For Each pair In DictToChoosePortfrom
            ' The match is a case-sensitive substring test, and a nonzero InStr position counts as
            ' True. One message box appears for every matching port.
            If InStr(pair.Value, "Silicon Labs CP210x") Then
                DeviceFound = True
                MsgBox("Found an Valdarel Device on Com" & pair.Key, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "AccuValve Insight")
            End If
        Next

        Me.Cursor = Cursors.Default
        ' The cursor is reset before this final message. It is not reset before the per-port
        ' messages shown in the loop above.
        If DeviceFound = False Then MsgBox("No Valdarel Device Located.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "AccuValve Insight")

    End Sub

    Private Sub btnAimSum_Click(sender As Object, e As EventArgs) Handles btnAimSum.Click
        ' gbCommandButtons stays disabled while the request runs and is enabled again once the
        ' call returns. The same bracket wraps each Aim and AVC5 command button below.
        gbCommandButtons.Enabled = False
        AimSum()
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAimAccunetId_Click(sender As Object, e As EventArgs) Handles btnAimAccunetId.Click
        gbCommandButtons.Enabled = False
        AimAccunetId()
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAimCpuId_Click(sender As Object, e As EventArgs) Handles btnAimCpuId.Click
        gbCommandButtons.Enabled = False
        AimCpuId()
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAimVersion_Click(sender As Object, e As EventArgs) Handles btnAimVersion.Click
        gbCommandButtons.Enabled = False
        AimVersion()
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAimVarOut_Click(sender As Object, e As EventArgs) Handles btnAimVarOut.Click
        gbCommandButtons.Enabled = False
        AimVarOut()
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAimNodeMap_Click(sender As Object, e As EventArgs) Handles btnAimNodeMap.Click
        gbCommandButtons.Enabled = False
        AimNodeMap()
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAimTotalizer_Click(sender As Object, e As EventArgs) Handles btnAimTotalizer.Click
        ' This button sends nothing. It only puts a command template in txtSend for the user to
        ' edit and send.
        txtSend.Text = "AimTotalizer=add/del, Id, Default"
    End Sub

    Private Sub btnAimFlDirty_Click(sender As Object, e As EventArgs) Handles btnAimFlDirty.Click
        gbCommandButtons.Enabled = False
        AimFlDirty()
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAimFlshCnt_Click(sender As Object, e As EventArgs) Handles btnAimFlshCnt.Click
        gbCommandButtons.Enabled = False
        AimFlshCnt()
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAimCpuType_Click(sender As Object, e As EventArgs) Handles btnAimCpuType.Click
        gbCommandButtons.Enabled = False
        AimCpuType()
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAimEsn_Click(sender As Object, e As EventArgs) Handles btnAimEsn.Click
        gbCommandButtons.Enabled = False
        AimEsn()
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAimHostEsn_Click(sender As Object, e As EventArgs) Handles btnAimHostEsn.Click
        gbCommandButtons.Enabled = False
        AimHostEsn()
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAimName_Click(sender As Object, e As EventArgs) Handles btnAimName.Click
        gbCommandButtons.Enabled = False
        AimName()
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAimProbe_Click(sender As Object, e As EventArgs) Handles btnAimProbe.Click
    End Sub

    Private Sub btnAimFlshRest_Click(sender As Object, e As EventArgs) Handles btnAimFlshRest.Click
        gbCommandButtons.Enabled = False
        AimFlshRest()
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAimFlshWrite_Click(sender As Object, e As EventArgs) Handles btnAimFlshWrite.Click
        gbCommandButtons.Enabled = False
        AimFlshWrite()
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAimFlshDflt_Click(sender As Object, e As EventArgs) Handles btnAimFlshDflt.Click
        gbCommandButtons.Enabled = False
        AimFlshDflt()
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAimRequestAll_Click(sender As Object, e As EventArgs) Handles btnAimRequestAll.Click
        gbCommandButtons.Enabled = False
        QueryAllAimCalls()
        gbCommandButtons.Enabled = True

    End Sub

    Private Sub btnAimTotalizerList_Click(sender As Object, e As EventArgs) Handles btnAimTotalizerList.Click
        gbCommandButtons.Enabled = False
        AimTotalizerList()
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub AccuNetListingToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AccuNetListingToolStripMenuItem.Click
        ' Polling is paused only while the modal listing dialog is open. ShowDialog blocks until
        ' the dialog closes, and then polling starts again.
        PollForData = False
        FrmTotalizerListings.ShowDialog()
        PollForData = True
    End Sub

    Private Sub ss1PgmRevLevel_Click(sender As Object, e As EventArgs) Handles ss1PgmRevLevel.Click
        ' The flag is True only while the modal About form is open, so that form can tell it was
        ' opened from this screen.
        DisplayHelpFromCommunications = True
        frmAbout.ShowDialog()
        DisplayHelpFromCommunications = False
    End Sub

    Private Sub btnSetUserLevel_Click(sender As System.Object, e As System.EventArgs) Handles btnSetUserLevel.Click
        ' The descriptions form is shown modelessly, so it stays visible while InputBox waits. The
        ' InputBox default is the current code, and whatever text is returned becomes UserLevel.
        frmUserLevelDescriptions.Show()
        UserLevel = InputBox("User Level Code Value:", "Reset User Level", UserLevel)
        SetUserLevelFunctions()
        frmUserLevelDescriptions.Close()
    End Sub

    Sub SetUserLevelFunctions()

        ' Unchecking these boxes runs their CheckedChanged handlers, which clear the matching
        ' flags before the controls are rebuilt. For example, FactoryMode becomes False and
        ' UseFileEncryption becomes True.
        chkShowAllComm.Checked = False
        chkDebugMode.Checked = False
        chkDebugModeV.Checked = False
        chkFactoryMode.Checked = False
        chkRemoveFileEncryption.Checked = False
        chkCalibrationMode.Checked = False
        chkLogRx.Checked = False

        chkShowAllComm.Visible = False
        chkDebugModeV.Visible = False
        chkFactoryMode.Visible = False
        chkRemoveFileEncryption.Visible = False
        chkCalibrationMode.Visible = False
        chkLogRxErrors.Visible = False
        chkLogRx.Visible = False
        chkLogTxRequests.Visible = False
        frmMain.DownloadCurrentVTG3FirmwareToolStripMenuItem.Visible = False
        frmMain.AllParametersToolStripMenuItem2.Visible = False
        Label5.Visible = False
        txtMainPollTimerInterval.Visible = False
        btnSetUserLevel.Visible = False
        lblRSSI.Visible = False
        txtMinRssi.Visible = False
        NumericUpDown1.Visible = False
        chkWaveformCounters.Visible = False

        ' These settings belong to other forms, which are not rebuilt here, so they stay in force
        ' until a matching bit below turns them back on.
        frmAirflow.pnlEnable.Enabled = False
        frmAirflow.Label15.Visible = False
        frmAirflow.Label31.Visible = False
        frmAirflow.Label25.Visible = False
        frmAirflow.Label32.Visible = False
        frmAirflow.txtSensorPair1LfecPercent.Visible = False
        frmAirflow.txtSensorPair1LfecPercent.Visible = False
        frmAVC_Main.AnalogInputToolStripMenuItem.Visible = False

        ' The form's controls are discarded and recreated from designer defaults. Because the
        ' WithEvents fields are reassigned, the Handles clauses in this class attach to the new
        ' controls.
        Controls.Clear()
        InitializeComponent()
        ' The status text is set again because InitializeComponent restored the designer's text.
        ss1PgmRevLevel.Text = "AccuValve Insight " & ReleaseType
        ' This is the compact size. Every set bit from 0x200 upward enlarges the form to 840 by
        ' 272.
        Me.Size = New System.Drawing.Size(700, 202)

        ' Val also reads hex input, so "&H1400" and "5120" are the same code. Each test is True
        ' when the And result is nonzero.
        If Val(UserLevel) And 1 Then '0x1
        End If
        If Val(UserLevel) And 2 Then '0x2
        End If
        If Val(UserLevel) And 4 Then '0x4
        End If
        If Val(UserLevel) And 8 Then '0x8
        End If
        If Val(UserLevel) And 16 Then '0x10
        End If
        If Val(UserLevel) And 32 Then '0x20
        End If
        If Val(UserLevel) And 64 Then '0x40
        End If
        If Val(UserLevel) And 128 Then '0x80
        End If
        If Val(UserLevel) And 256 Then '0x100
        End If
        If Val(UserLevel) And 512 Then '0x200
            Me.Size = New System.Drawing.Size(840, 272)
            frmMain.AllParametersToolStripMenuItem2.Visible = True
        End If
        ' For example, a code of 5120 (0x1400) sets this bit and 0x1000. That shows the poll
        ' interval box with its label and the three log checkboxes on an 840 by 272 form, while
        ' the frmMain menu items stay hidden.
        If Val(UserLevel) And 1024 Then '0x400
            Me.Size = New System.Drawing.Size(840, 272)
            Label5.Visible = True
            txtMainPollTimerInterval.Visible = True
        End If
        If Val(UserLevel) And 2048 Then '0x800
            'Enabled VTG3 Firmware Download
            Me.Size = New System.Drawing.Size(840, 272)
            frmMain.DownloadCurrentVTG3FirmwareToolStripMenuItem.Visible = True
        End If
        If Val(UserLevel) And 4096 Then '0x1000
            'Enabled Log Options in Communications Screen
            Me.Size = New System.Drawing.Size(840, 272)
            chkLogRxErrors.Visible = True
            chkLogRx.Visible = True
            chkLogTxRequests.Visible = True
        End If
        If Val(UserLevel) And 8192 Then '0x2000
            'Enabled Options in Communications Screen (File Encryption toggle
            Me.Size = New System.Drawing.Size(840, 272)
            chkRemoveFileEncryption.Visible = True
        End If
        If Val(UserLevel) And 16384 Then '0x4000
            Me.Size = New System.Drawing.Size(840, 272)
            chkFactoryMode.Visible = True
            chkCalibrationMode.Visible = True
        End If
        If Val(UserLevel) And 32768 Then '0x8000
            Me.Size = New System.Drawing.Size(840, 272)
            chkDebugMode.Visible = True
            chkDebugModeV.Visible = True
        End If
        ' This highest bit shows the admin items, including btnSetUserLevel itself. It also swaps
        ' the basic Bluetooth scan button for the full scan and disconnect buttons.
        If Val(UserLevel) And 65536 Then '0x10000
            Me.Size = New System.Drawing.Size(840, 272)
            chkShowAllComm.Visible = True
            btnSetUserLevel.Visible = True
            frmAVC_Main.AnalogInputToolStripMenuItem.Visible = True

            lblRSSI.Visible = True
            txtMinRssi.Visible = True

            btnScanForBTDevicesLevel0.Visible = False
            btnStartScanningForDevices.Visible = True
            btnBluetoothDisconnect.Visible = True
            chkWaveformCounters.Visible = True
        End If
    End Sub

    Private Sub btnAVC5RawHz_Click(sender As Object, e As EventArgs) Handles btnAVC5RawHz.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("rawHz")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_AoCfg_Click(sender As Object, e As EventArgs) Handles btnAVC5_AoCfg.Click
        Dim AoChannel As String
        ' The prompt takes channels 1 to 4, or 5 to send the request for all four channels.
        AoChannel = InputBox("Channel Number (1-4, Select 5 for all)", "Select Channel", "1")
        ' This test uses Val, but the Select below compares text. Input such as "1.0" passes the
        ' test yet matches no Case, so nothing is sent and the group is enabled again.
        If (Val(AoChannel) > 0 And Val(AoChannel) < 6) Then
            gbCommandButtons.Enabled = False
            Select Case AoChannel
                Case "1"
                    CallAVC5ButtomCommand("AVC5aoCfg_1")
                Case "2"
                    CallAVC5ButtomCommand("AVC5aoCfg_2")
                Case "3"
                    CallAVC5ButtomCommand("AVC5aoCfg_3")
                Case "4"
                    CallAVC5ButtomCommand("AVC5aoCfg_4")
                ' This numeric Case compares the text as a number, so "5" matches. The four
                ' channel requests are sent in order with a WaitTicker(10) pause after each one.
                Case 5
                    CallAVC5ButtomCommand("AVC5aoCfg_1")
                    Call WaitTicker(10)
                    CallAVC5ButtomCommand("AVC5aoCfg_2")
                    Call WaitTicker(10)
                    CallAVC5ButtomCommand("AVC5aoCfg_3")
                    Call WaitTicker(10)
                    CallAVC5ButtomCommand("AVC5aoCfg_4")
                    Call WaitTicker(10)
            End Select
            gbCommandButtons.Enabled = True
        End If
    End Sub

    Private Sub btn_AVC5actCh_Click(sender As Object, e As EventArgs) Handles btn_AVC5actCh.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("actCh")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btn_AVC5adjCfm_Click(sender As Object, e As EventArgs) Handles btn_AVC5adjCfm.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("adjCfm")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5aoPoll_Click(sender As Object, e As EventArgs) Handles btnAVC5aoPoll.Click
        Dim AoChannel As String
        ' This uses the same channel prompt and range test as the AoCfg button, but it sends the
        ' AVC5aoPoll_n requests.
        AoChannel = InputBox("Channel Number (1-4, Select 5 for all)", "Select Channel", "1")
        If (Val(AoChannel) > 0 And Val(AoChannel) < 6) Then
            gbCommandButtons.Enabled = False
            Select Case AoChannel
                Case "1"
                    CallAVC5ButtomCommand("AVC5aoPoll_1")
                Case "2"
                    CallAVC5ButtomCommand("AVC5aoPoll_2")
                Case "3"
                    CallAVC5ButtomCommand("AVC5aoPoll_3")
                Case "4"
                    CallAVC5ButtomCommand("AVC5aoPoll_4")
                ' Choosing 5 polls channels 1 to 4 in order, with a WaitTicker(10) pause after
                ' each request.
                Case 5
                    CallAVC5ButtomCommand("AVC5aoPoll_1")
                    Call WaitTicker(10)
                    CallAVC5ButtomCommand("AVC5aoPoll_2")
                    Call WaitTicker(10)
                    CallAVC5ButtomCommand("AVC5aoPoll_3")
                    Call WaitTicker(10)
                    CallAVC5ButtomCommand("AVC5aoPoll_4")
                    Call WaitTicker(10)
            End Select
            gbCommandButtons.Enabled = True
        End If
    End Sub

    Private Sub btnAVC5_aoScale_Click(sender As Object, e As EventArgs) Handles btnAVC5_aoScale.Click
        Dim AoChannel As String
        ' This uses the same prompt and channel handling as AoCfg and aoPoll, and it sends the
        ' AVC5aoScale_n requests.
        AoChannel = InputBox("Channel Number (1-4, Select 5 for all)", "Select Channel", "1")
        If (Val(AoChannel) > 0 And Val(AoChannel) < 6) Then
            gbCommandButtons.Enabled = False
            Select Case AoChannel
                Case "1"
                    CallAVC5ButtomCommand("AVC5aoScale_1")
                Case "2"
                    CallAVC5ButtomCommand("AVC5aoScale_2")
                Case "3"
                    CallAVC5ButtomCommand("AVC5aoScale_3")
                Case "4"
                    CallAVC5ButtomCommand("AVC5aoScale_4")
                ' Choosing 5 sends the scale request for each of the four channels, with a pause
                ' after each one.
                Case 5
                    CallAVC5ButtomCommand("AVC5aoScale_1")
                    Call WaitTicker(10)
                    CallAVC5ButtomCommand("AVC5aoScale_2")
                    Call WaitTicker(10)
                    CallAVC5ButtomCommand("AVC5aoScale_3")
                    Call WaitTicker(10)
                    CallAVC5ButtomCommand("AVC5aoScale_4")
                    Call WaitTicker(10)
            End Select
            gbCommandButtons.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Single-value AVC5 requests like this one use CallButtomCommand with a bare name. The channel
    ''' requests above use CallAVC5ButtomCommand.
    ''' </summary>
    Private Sub btnAVC5_bacBaud_Click(sender As Object, e As EventArgs) Handles btnAVC5_bacBaud.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("bacBaud")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_cpuId_Click(sender As Object, e As EventArgs) Handles btnAVC5_cpuId.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("cpuId")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_cpuType_Click(sender As Object, e As EventArgs) Handles btnAVC5_cpuType.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("cpuType")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_bacStatus_Click(sender As Object, e As EventArgs) Handles btnAVC5_bacStatus.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("bacStatus")
        gbCommandButtons.Enabled = True
    End Sub
    ''' <summary>
    ''' This follows the same disable, request and enable bracket as the other single AVC5 commands.
    ''' </summary>
    Private Sub btnAVC5_modelString_Click(sender As Object, e As EventArgs) Handles btnAVC5_modelString.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("modelString")
        gbCommandButtons.Enabled = True
    End Sub


End Class
