Imports System.Threading


Partial Module Mod8_AVCPublicFunctions

    ''' <summary>
    ''' Reads a saved configuration line by line and drops or rewrites settings that do not fit the
    ''' firmware level or clone mode. Each remaining setting is sent over the serial link, and the
    ''' next is sent only after a reply or a timeout.
    ''' </summary>
    Public Sub AVC_Read_Config_From_Disk(ByVal ReadInitialDirectory As Object) ' reads varriables off disk and configures AVC

        ' With On Error instead of Try, an error partway through the file leaves the lines already
        ' sent applied on the controller. The handler only closes the file, reports and restores
        ' settings.
        On Error GoTo oops
        Dim ErrNumber As Integer
        Dim dirFileName As String
        Dim line As String
        Dim u As String
        Dim HoldString As String
        Dim ParsedString As String
        Dim WastedWait As Boolean
        Dim M As Integer
        Dim SaveSleepX As Integer
        Dim SaveAutoPollEnable As Boolean
        ' StartTime is set to Now again before each wait, so every send gets its own
        ' TotalWaitSeconds window instead of sharing one for the whole file.
        Dim StartTime As Date
        ' WaitTime is an Object holding the Long from DateDiff and is compared late-bound against
        ' TotalWaitSeconds.
        Dim WaitTime As Object

        Dim VavCfg0Message As String
        Dim vavCfg0CfmAlarmMessage As String
        Dim vavCfg0CfmDevAlarmMessage As String
        Dim vavCfg0FvAlarmMessage As String
        Dim vavCfg0FvDevAlarmMessage As String
        Dim vavCfg0SashAlarmMessage As String

        Dim vavCfg1Message As String
        Dim vavCfg1CfmAlarmMessage As String
        Dim vavCfg1CfmDevAlarmMessage As String
        Dim vavCfg1FvAlarmMessage As String
        Dim vavCfg1FvDevAlarmMessage As String
        Dim vavCfg1SashAlarmMessage As String

        Dim vavCfg2Message As String
        Dim vavCfg2CfmAlarmMessage As String
        Dim vavCfg2CfmDevAlarmMessage As String
        Dim vavCfg2FvAlarmMessage As String
        Dim vavCfg2FvDevAlarmMessage As String
        Dim vavCfg2SashAlarmMessage As String

        Dim vavCfg3Message As String
        Dim vavCfg3CfmAlarmMessage As String
        Dim vavCfg3CfmDevAlarmMessage As String
        Dim vavCfg3FvAlarmMessage As String
        Dim vavCfg3FvDevAlarmMessage As String
        Dim vavCfg3SashAlarmMessage As String

        ' All four vavCfg blocks set this same flag. It starts False, so a line goes through the
        ' generic send unless a vavCfg block handled it.
        Dim waitingForFirstVavCfg0 As Boolean

        ' The caller's SleepX and AutopollEnable are saved here. SleepX is put back before every
        ' Exit Sub, and autopolling stays off while lines are sent.
        SaveSleepX = SleepX
        SaveAutoPollEnable = AutopollEnable
        AutopollEnable = False


        ' This runs before any line is read, because the drop rules below compare
        ' FirmwareLevelTest and FWVersionMajor.
        Call GetFirmwareVersion()

        ' This fixed 500 ms pause blocks the calling thread after the firmware query and before
        ' the file is chosen.
        Thread.Sleep(500)

        With frmAVC_System.OpenFileDialog1
            ' *.avc is the first filter and so the dialog's default, with all files as the second
            ' choice.
            .Filter = "*.avc|*.avc|*.*|*.*"
            ' Clearing FileName first means a cancelled dialog leaves it "", which the check below
            ' treats as a cancel.
            .FileName = ""

            ' When PwUpdateController is set, the file comes from UpdateControllerFilename and no
            ' dialog is shown.
            If PwUpdateController = False Then
                .ShowDialog()
            Else
                ' In update mode, an empty UpdateControllerFilename takes the same early exit as a
                ' cancelled dialog.
                .FileName = UpdateControllerFilename
            End If


            If .FileName = "" Then
                AutopollEnable = SaveAutoPollEnable
                SleepX = SaveSleepX
                Exit Sub
            End If

            ' dirFileName keeps the chosen path after the With block ends, and FileOpen uses it
            ' below.
            dirFileName = .FileName

        End With

        ParsedString = ""


        ' File number 2 is used by every LineInput, EOF and FileClose below. A missing file raises
        ' error 53 here.
        FileOpen(2, dirFileName, OpenMode.Input)
        ' Every send below needs the port open. When it is closed, control skips the whole loop
        ' and reaches the closing message after it.
        If frmCommunications.SerialPort1.IsOpen = True Then

            ' SleepX is 100 ms between each send and the first reply check for the whole restore.
            SleepX = 100
            With frmAVC_System.DiskProgressBar
                ' DiskProgressBar is reset to 0 of 90 at the start of each restore. ProgressBar1
                ' on frmAVC_SelectSetpointInput is stepped below but not reset here.
                .Maximum = 90
                .Value = 0
            End With

            ' Each pass reads, filters and sends one line. EOF is tested only after the line is
            ' handled, so the last line is sent before the final query and message. On an empty
            ' file the first LineInput raises error 62.
            Do

                ' LineInput reads up to the next line break and drops the break, so u holds only
                ' the text.
                u = LineInput(2)
                ' When the box is unchecked, each raw line is unscrambled on its own, so a
                ' scrambled file is read line by line like a plain one.
                If frmAVC_System.chkUsePlainText.CheckState = CheckState.Checked Then
                    ' In plain-text mode no "cpuId=" test is made and the raw line is used as it
                    ' is.
                    line = u
                Else
                    ' This check runs only in scrambled mode. A raw line containing "cpuId=" stops
                    ' the load with "Improper File Configuration". Lines read before it have
                    ' already been sent to the controller.
                    If InStr(u, "cpuId=") Then
                        ' The file is closed before the message is shown, and the saved settings
                        ' are restored after it.
                        FileClose(2)
                        openMessageForm("Improper File Configuration", PublicMessageOptions.EXCLAMATION, "File Error")

                        SleepX = SaveSleepX
                        AutopollEnable = SaveAutoPollEnable
                        Exit Sub

                    End If
                    ' Unscramble is applied to one line at a time, so each scrambled line must
                    ' decode without the lines around it.
                    line = Unscramble(u)
                End If

                ' ParsedString is the line with every space removed, and it is what the name
                ' checks and ParsesData use. line keeps its spaces and is what the generic send
                ' transmits. For example, "vavCfg = 0,..." becomes "vavCfg=0,...", which the
                ' "vavCfg=0" check then matches.
                ParsedString = ""
                ' An empty line gives ParsedString "" and matches none of the checks below.
                For M = 1 To Len(line)
                    ' Only the space character is removed. Tabs and other whitespace stay in
                    ' ParsedString.
                    If Mid(line, M, 1) = " " Then
                    Else
                        ParsedString = ParsedString + Mid(line, M, 1)
                    End If
                Next M


                '****************************************************
                ' Special Cases
                '****************************************************

                If InStr(ParsedString, "eSn") Then
                    ' Any line containing "eSn" anywhere, value included, keeps its full
                    ' space-free text in ControllerSerialNumber. Only the bare "eSn=" goes to the
                    ' controller, so the serial number in the file is not sent.
                    ControllerSerialNumber = ParsedString
                    ' Every skip in this section works by replacing the line with "eSn=". The
                    ' later name checks no longer match it, and the generic send below sends
                    ' "eSn=" and waits for a reply containing "eSn=". A skipped setting therefore
                    ' still costs one round trip and one progress step.
                    line = "eSn="
                    ParsedString = "eSn="
                End If

                If InStr(ParsedString, "BACnetFHSetpoint") Then
                    ' BACnetFHSetpoint is kept only when Val(FirmwareLevelTest) is above
                    ' 5.002009999E+09. At or below that value, including a level Val reads as 0,
                    ' it is dropped.
                    If Val(FirmwareLevelTest) > 5.002009999E+09 Then
                        'do nothing
                    Else
                        line = "eSn="
                        ParsedString = "eSn="
                    End If
                End If

                ' bacDevId is kept only when FlashSystemFirmware is True.
                If InStr(ParsedString, "bacDevId") Then
                    ' FlashSystemFirmware is only read here, never set, so its value comes from
                    ' before this routine ran.
                    If FlashSystemFirmware = True Then
                        'do nothing
                    Else
                        line = "eSn="
                        ParsedString = "eSn="
                    End If

                End If

                If InStr(ParsedString, "flshCnt") Then
                    ' flshCnt at or above 5.001002002E+09 is always kept. Below it, the empty
                    ' branches keep it when FlashSystemFirmware is True or SoftwareProductKeys
                    ' equals TestTunnelKey or RecTestTunnelKey. Otherwise it is dropped.
                    If Val(FirmwareLevelTest) < 5.001002002E+09 Then
                        If FlashSystemFirmware = True Then

                        ElseIf My.Settings.SoftwareProductKeys = TestTunnelKey Then

                        ElseIf My.Settings.SoftwareProductKeys = RecTestTunnelKey Then

                        Else
                            line = "eSn="
                            ParsedString = "eSn="
                        End If
                    End If
                End If

                ' InStr returns a position, and And here is bitwise with the Booleans (True is
                ' -1). The result is nonzero only when the key is found and the major version is
                ' below 3.1. Val gives 0 for a version it cannot read, which also drops devAlrm.
                If InStr(ParsedString, "devAlrm") And Val(FWVersionMajor) < 3.1 Then
                    line = "eSn="
                    ParsedString = "eSn="
                End If

                ' mfrDate is kept only when FlashSystemFirmware is True.
                If InStr(ParsedString, "mfrDate") Then
                    If FlashSystemFirmware = True Then
                        'do nothing
                    Else
                        line = "eSn="
                        ParsedString = "eSn="
                    End If
                End If


                ' The same bitwise And applies. cfmAlrm is dropped only when the level lies in
                ' AVC5_FirmwareLevelFHMStart..AVC5_FirmwareLevelFHMEnd, inclusive at both ends.
                ' That is the same range under which the vavCfg blocks below send their own
                ' cfmalrm messages.
                If InStr(ParsedString, "cfmAlrm") And Val(FirmwareLevelTest) >= AVC5_FirmwareLevelFHMStart And Val(FirmwareLevelTest) <= AVC5_FirmwareLevelFHMEnd Then
                    line = "eSn="
                    ParsedString = "eSn="
                End If

                ' Clone mode drops these keys as well. Each is a substring test, so any key
                ' containing, for example, "hyst" anywhere is dropped too.
                If CloneController = True Then
                    ' Clone-mode drops run after the firmware drops. A line already replaced by
                    ' "eSn=" contains none of these keys, so it is not changed again.
                    If InStr(ParsedString, "adjCfm") Then
                        line = "eSn="
                        ParsedString = "eSn="
                    End If

                    If InStr(ParsedString, "bacBaud") Then
                        line = "eSn="
                        ParsedString = "eSn="
                    End If

                    If InStr(ParsedString, "cfmCal") Then
                        line = "eSn="
                        ParsedString = "eSn="
                    End If

                    If InStr(ParsedString, "doKiCal") Then
                        line = "eSn="
                        ParsedString = "eSn="
                    End If

                    If InStr(ParsedString, "doKpCal") Then
                        line = "eSn="
                        ParsedString = "eSn="
                    End If

                    If InStr(ParsedString, "Dtune") Then
                        line = "eSn="
                        ParsedString = "eSn="
                    End If

                    If InStr(ParsedString, "fCut") Then
                        line = "eSn="
                        ParsedString = "eSn="
                    End If

                    If InStr(ParsedString, "ftune") Then
                        line = "eSn="
                        ParsedString = "eSn="
                    End If

                    If InStr(ParsedString, "hyst") Then
                        line = "eSn="
                        ParsedString = "eSn="
                    End If

                    If InStr(ParsedString, "lfecCut") Then
                        line = "eSn="
                        ParsedString = "eSn="
                    End If

                    If InStr(ParsedString, "lfecOff") Then
                        line = "eSn="
                        ParsedString = "eSn="
                    End If

                    If InStr(ParsedString, "lfecOn") Then
                        line = "eSn="
                        ParsedString = "eSn="
                    End If

                    If InStr(ParsedString, "modelString") Then
                        line = "eSn="
                        ParsedString = "eSn="
                    End If

                    If InStr(ParsedString, "tagString") Then
                        line = "eSn="
                        ParsedString = "eSn="
                    End If

                End If


                ' This StartTime is replaced before every wait below, so it does not time any
                ' reply.
                StartTime = Now
                'End Special Cases--------------


                If InStr(ParsedString, "vavCfg=0") Then
                    ' A vavCfg=0 line is expanded into six messages (set, cfmalrm, cfmdev, fvalrm,
                    ' fvdev, sashalrm) only when the level is within
                    ' AVC5_FirmwareLevelFHMStart..AVC5_FirmwareLevelFHMEnd. Outside that range the
                    ' line becomes "eSn=". InStr matches anywhere, so "vavCfg=01" would also
                    ' match.
                    If Val(FirmwareLevelTest) >= AVC5_FirmwareLevelFHMStart And Val(FirmwareLevelTest) <= AVC5_FirmwareLevelFHMEnd Then


                        ' ParsesData runs on this line before the messages below read the
                        ' AVC5_vavCfg0 values, so the two must stay in this order.
                        ParsesData(ParsedString)

                        ' With Setpoint 100, CfmMinVol 50 and CfmMaxVol 500, the message is
                        ' "vavCfg=0,set,100,50,500," followed by a carriage return. Every message
                        ' here ends with a comma before vbCr.
                        vavCfg0Message = "vavCfg=0,set," & AVC5_vavCfg0Setpoint & "," & AVC5_vavCfg0CfmMinVol & "," & AVC5_vavCfg0CfmMaxVol & "," & vbCr



                        ' All five alarm messages share one layout: in delay, out delay, lower
                        ' limit, upper limit, enable, each followed by a comma.
                        vavCfg0CfmAlarmMessage = "vavCfg=0,cfmalrm," & AVC5_vavCfg0CfmAlarmInDelay & "," & AVC5_vavCfg0CfmAlarmOutDelay & "," & AVC5_vavCfg0CfmAlarmLowerLimit & "," & AVC5_vavCfg0CfmAlarmUpperLimit & "," & AVC5_vavCfg0CfmAlarmEnable & "," & vbCr

                        ' The cfmdev, fvalrm and fvdev messages differ from cfmalrm only in the
                        ' sub-command word and the AVC5_vavCfg0 variables they read.
                        vavCfg0CfmDevAlarmMessage = "vavCfg=0,cfmdev," & AVC5_vavCfg0CfmDevAlarmInDelay & "," & AVC5_vavCfg0CfmDevAlarmOutDelay & "," & AVC5_vavCfg0CfmDevAlarmLowerLimit & "," & AVC5_vavCfg0CfmDevAlarmUpperLimit & "," & AVC5_vavCfg0CfmDevAlarmEnable & "," & vbCr

                        ' AVC5_vavCfg0FvAlarmEnable and AVC5_vavCfg0FvDevAlarmEnable, sent here
                        ' and in the fvdev message, are the values TestForAlarmCondition tests
                        ' when it chooses the blue velocity colour.
                        vavCfg0FvAlarmMessage = "vavCfg=0,fvalrm," & AVC5_vavCfg0FvAlarmInDelay & "," & AVC5_vavCfg0FvAlarmOutDelay & "," & AVC5_vavCfg0FvAlarmLowerLimit & "," & AVC5_vavCfg0FvAlarmUpperLimit & "," & AVC5_vavCfg0FvAlarmEnable & "," & vbCr

                        vavCfg0FvDevAlarmMessage = "vavCfg=0,fvdev," & AVC5_vavCfg0FvDevAlarmInDelay & "," & AVC5_vavCfg0FvDevAlarmOutDelay & "," & AVC5_vavCfg0FvDevAlarmLowerLimit & "," & AVC5_vavCfg0FvDevAlarmUpperLimit & "," & AVC5_vavCfg0FvDevAlarmEnable & "," & vbCr

                        ' AVC5_vavCfg0SashPositinAlarmEnable, sent as the last field, is the value
                        ' TestForAlarmCondition reads when it chooses the blue sash colour.
                        vavCfg0SashAlarmMessage = "vavCfg=0,sashalrm," & AVC5_vavCfg0SashPositionAlarmIndelay & "," & AVC5_vavCfg0SashPositionAlarmOutDelay & "," & AVC5_vavCfg0SashPositionAlarmLowerLimit & "," & AVC5_vavCfg0SashPositionAlarmUpperLimit & "," & AVC5_vavCfg0SashPositinAlarmEnable & "," & vbCr




                        '****************************************************
                        ' Send Current Results to AVC
                        '****************************************************

                        Call frmCommunications.PollData("vavCfg=0", vavCfg0Message) ' vavCfg0
                        ' Setting this flag makes the generic send after the special cases skip
                        ' this line once. The flag is cleared there, so the next line is sent
                        ' normally. A vavCfg line is never sent as it stands; only the six
                        ' messages built from it go out.
                        waitingForFirstVavCfg0 = True
                        ' This gives the controller SleepX ms (100 while restoring) before the
                        ' first check of ResponceString.
                        Thread.Sleep(SleepX)
                        ' Here WastedWait is cleared after the sleep. In the five later messages
                        ' it is cleared before the send, so it is False when each wait loop
                        ' starts.
                        WastedWait = False
                        StartTime = Now

                        ' This is a busy wait with no sleep or yield. It ends only when
                        ' ResponceString, which this routine never writes, contains the expected
                        ' reply, or when more than TotalWaitSeconds have passed since StartTime.
                        ' The reply has a space after "=" ("vavCfg= 0"), unlike the key that was
                        ' sent.
                        Do Until WastedWait = True
                            If InStr(ResponceString, "vavCfg= 0") Then
                                WastedWait = True
                            End If
                            ' DateDiff with DateInterval.Second counts second boundaries crossed.
                            ' With TotalWaitSeconds 5, the timeout fires on the first pass that
                            ' sees 6, which is between just over five and six real seconds after
                            ' StartTime.
                            WaitTime = DateDiff(DateInterval.Second, StartTime,
                            Now)
                            If WaitTime > TotalWaitSeconds Then                     'too Long to wait
                                ' HoldString captures the reply text at the moment of the timeout.
                                HoldString = ResponceString
                                ' MsgBox blocks until it is dismissed. The file stays open and
                                ' autopolling stays off until the user closes the message.
                                MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                                ' A timeout leaves the rest of the file unsent and the lines
                                ' already sent in effect. No AVC5QueryAllCalls and no completion
                                ' message follow.
                                FileClose(2)
                                AutopollEnable = SaveAutoPollEnable
                                SleepX = SaveSleepX
                                Exit Sub
                            End If
                        Loop

                        ' Both bars step once per reply, so one expanded vavCfg line costs six
                        ' steps. The guard stops stepping once Value reaches Maximum (90 for
                        ' DiskProgressBar) when a file needs more steps than that.
                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then
                            ' PerformStep adds the bar's Step, which this routine leaves as it was
                            ' set elsewhere.
                            frmAVC_System.DiskProgressBar.PerformStep()
                        End If
                        ' ProgressBar1 is guarded the same way against its own Maximum, which this
                        ' routine does not set.
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then
                            frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        End If
                        '-------------------------------------------------------
                        WastedWait = False
                        ' From the second message on, the wait looks for "vavCfg= 0," with a
                        ' comma, which is stricter than the first message's "vavCfg= 0".
                        Call frmCommunications.PollData("vavCfg=0", vavCfg0CfmAlarmMessage)
                        ' The flag is already True from the first message, so setting it again has
                        ' no effect.
                        waitingForFirstVavCfg0 = True
                        Thread.Sleep(SleepX)
                        StartTime = Now
                        Do Until WastedWait = True
                            If InStr(ResponceString, "vavCfg= 0,") Then
                                WastedWait = True
                            End If
                            WaitTime = DateDiff(DateInterval.Second, StartTime, Now)
                            If WaitTime > TotalWaitSeconds Then                     'too Long to wait
                                HoldString = ResponceString
                                MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                AutopollEnable = SaveAutoPollEnable
                                SleepX = SaveSleepX
                                Exit Sub
                            End If
                        Loop

                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then
                            frmAVC_System.DiskProgressBar.PerformStep()
                        End If
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then
                            frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        End If
                        '------------------------
                        WastedWait = False
                        ' The third of the six messages sends the cfmdev values and waits for the
                        ' same comma pattern.
                        Call frmCommunications.PollData("vavCfg=0", vavCfg0CfmDevAlarmMessage)
                        waitingForFirstVavCfg0 = True
                        Thread.Sleep(SleepX)
                        StartTime = Now
                        Do Until WastedWait = True
                            If InStr(ResponceString, "vavCfg= 0,") Then
                                WastedWait = True
                            End If
                            WaitTime = DateDiff(DateInterval.Second, StartTime, Now)
                            If WaitTime > TotalWaitSeconds Then                     'too Long to wait
                                HoldString = ResponceString
                                MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                AutopollEnable = SaveAutoPollEnable
                                SleepX = SaveSleepX
                                Exit Sub
                            End If
                        Loop

                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then
                            frmAVC_System.DiskProgressBar.PerformStep()
                        End If
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then
                            frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        End If
                        '--------------------------
                        WastedWait = False
                        ' The fourth message sends fvalrm, with the same wait, timeout and
                        ' progress steps.
                        Call frmCommunications.PollData("vavCfg=0", vavCfg0FvAlarmMessage)
                        waitingForFirstVavCfg0 = True
                        Thread.Sleep(SleepX)
                        StartTime = Now
                        Do Until WastedWait = True
                            If InStr(ResponceString, "vavCfg= 0,") Then
                                WastedWait = True
                            End If
                            WaitTime = DateDiff(DateInterval.Second, StartTime, Now)
                            If WaitTime > TotalWaitSeconds Then                     'too Long to wait
                                HoldString = ResponceString
                                MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                AutopollEnable = SaveAutoPollEnable
                                SleepX = SaveSleepX
                                Exit Sub
                            End If
                        Loop

                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then
                            frmAVC_System.DiskProgressBar.PerformStep()
                        End If
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then
                            frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        End If
                        '--------------------
                        WastedWait = False
                        ' The fifth message sends fvdev. Its timeout path closes the file and
                        ' restores settings exactly like the others.
                        Call frmCommunications.PollData("vavCfg=0", vavCfg0FvDevAlarmMessage)
                        waitingForFirstVavCfg0 = True
                        Thread.Sleep(SleepX)
                        StartTime = Now
                        Do Until WastedWait = True
                            If InStr(ResponceString, "vavCfg= 0,") Then
                                WastedWait = True
                            End If
                            WaitTime = DateDiff(DateInterval.Second, StartTime, Now)
                            If WaitTime > TotalWaitSeconds Then                     'too Long to wait
                                HoldString = ResponceString
                                MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                AutopollEnable = SaveAutoPollEnable
                                SleepX = SaveSleepX
                                Exit Sub
                            End If
                        Loop

                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then
                            frmAVC_System.DiskProgressBar.PerformStep()
                        End If
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then
                            frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        End If
                        '----------------------

                        WastedWait = False
                        ' The sixth and last message sends sashalrm. After its reply, the expanded
                        ' line counts as handled, and the generic send skips it once.
                        Call frmCommunications.PollData("vavCfg=0", vavCfg0SashAlarmMessage)
                        waitingForFirstVavCfg0 = True
                        Thread.Sleep(SleepX)
                        StartTime = Now
                        Do Until WastedWait = True
                            If InStr(ResponceString, "vavCfg= 0,") Then
                                WastedWait = True
                            End If
                            WaitTime = DateDiff(DateInterval.Second, StartTime, Now)
                            If WaitTime > TotalWaitSeconds Then                     'too Long to wait
                                HoldString = ResponceString
                                MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                AutopollEnable = SaveAutoPollEnable
                                SleepX = SaveSleepX
                                Exit Sub
                            End If
                        Loop

                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then
                            frmAVC_System.DiskProgressBar.PerformStep()
                        End If
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then
                            frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        End If

                    Else
                        ' No flag is set on this path, so the generic send below transmits the
                        ' replacement "eSn=" and waits for it.
                        line = "eSn="
                        ParsedString = "eSn="
                    End If
                End If


                ' This is the same six-message sequence as vavCfg=0, built from the AVC5_vavCfg1
                ' values and waiting for "vavCfg= 1,". The four vavCfg checks are separate Ifs,
                ' not an ElseIf chain.
                If InStr(ParsedString, "vavCfg=1") Then
                    ' This uses the same firmware range as vavCfg=0. Both bounds are only read
                    ' here.
                    If Val(FirmwareLevelTest) >= AVC5_FirmwareLevelFHMStart And Val(FirmwareLevelTest) <= AVC5_FirmwareLevelFHMEnd Then

                        ' As with vavCfg=0, ParsesData must run before the six vavCfg1 messages
                        ' are built from its results.
                        ParsesData(ParsedString)

                        vavCfg1Message = "vavCfg=1,set," & AVC5_vavCfg1Setpoint & "," & AVC5_vavCfg1CfmMinVol & "," & AVC5_vavCfg1CfmMaxVol & "," & vbCr

                        vavCfg1CfmAlarmMessage = "vavCfg=1,cfmalrm," & AVC5_vavCfg1CfmAlarmInDelay & "," & AVC5_vavCfg1CfmAlarmOutDelay & "," & AVC5_vavCfg1CfmAlarmLowerLimit & "," & AVC5_vavCfg1CfmAlarmUpperLimit & "," & AVC5_vavCfg1CfmAlarmEnable & "," & vbCr

                        vavCfg1CfmDevAlarmMessage = "vavCfg=1,cfmdev," & AVC5_vavCfg1CfmDevAlarmInDelay & "," & AVC5_vavCfg1CfmDevAlarmOutDelay & "," & AVC5_vavCfg1CfmDevAlarmLowerLimit & "," & AVC5_vavCfg1CfmDevAlarmUpperLimit & "," & AVC5_vavCfg1CfmDevAlarmEnable & "," & vbCr


                        vavCfg1FvAlarmMessage = "vavCfg=1,fvalrm," & AVC5_vavCfg1FvAlarmInDelay & "," & AVC5_vavCfg1FvAlarmOutDelay & "," & AVC5_vavCfg1FvAlarmLowerLimit & "," & AVC5_vavCfg1FvAlarmUpperLimit & "," & AVC5_vavCfg1FvAlarmEnable & "," & vbCr

                        vavCfg1FvDevAlarmMessage = "vavCfg=1,fvdev," & AVC5_vavCfg1FvDevAlarmInDelay & "," & AVC5_vavCfg1FvDevAlarmOutDelay & "," & AVC5_vavCfg1FvDevAlarmLowerLimit & "," & AVC5_vavCfg1FvDevAlarmUpperLimit & "," & AVC5_vavCfg1FvDevAlarmEnable & "," & vbCr

                        vavCfg1SashAlarmMessage = "vavCfg=1,sashalrm," & AVC5_vavCfg1SashPositionAlarmIndelay & "," & AVC5_vavCfg1SashPositionAlarmOutDelay & "," & AVC5_vavCfg1SashPositionAlarmLowerLimit & "," & AVC5_vavCfg1SashPositionAlarmUpperLimit & "," & AVC5_vavCfg1SashPositinAlarmEnable & "," & vbCr

                        '****************************************************
                        ' Send Current Results to AVC
                        '****************************************************


                        Call frmCommunications.PollData("vavCfg=1", vavCfg1Message) ' vavCfg1
                        ' The vavCfg=1 block sets the same waitingForFirstVavCfg0 flag as the
                        ' vavCfg=0 block.
                        waitingForFirstVavCfg0 = True
                        Thread.Sleep(SleepX)
                        ' As in the first vavCfg=0 message, WastedWait is cleared after the sleep
                        ' and before the wait.
                        WastedWait = False
                        StartTime = Now

                        Do Until WastedWait = True
                            ' Unlike vavCfg=0, even the first message here waits for the comma
                            ' form "vavCfg= 1,".
                            If InStr(ResponceString, "vavCfg= 1,") Then
                                WastedWait = True
                            End If
                            WaitTime = DateDiff(DateInterval.Second, StartTime, Now)
                            If WaitTime > TotalWaitSeconds Then                     'too Long to wait
                                HoldString = ResponceString
                                MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                AutopollEnable = SaveAutoPollEnable
                                SleepX = SaveSleepX
                                Exit Sub
                            End If
                        Loop

                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then
                            frmAVC_System.DiskProgressBar.PerformStep()
                        End If
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then
                            frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        End If
                        '-------------------------------------------------------
                        WastedWait = False
                        ' The cfmalrm message for vavCfg=1 reuses the same busy wait and timeout
                        ' exit as every other send.
                        Call frmCommunications.PollData("vavCfg=1", vavCfg1CfmAlarmMessage)
                        waitingForFirstVavCfg0 = True
                        Thread.Sleep(SleepX)
                        StartTime = Now
                        Do Until WastedWait = True
                            If InStr(ResponceString, "vavCfg= 1,") Then
                                WastedWait = True
                            End If
                            WaitTime = DateDiff(DateInterval.Second, StartTime, Now)
                            If WaitTime > TotalWaitSeconds Then                     'too Long to wait
                                HoldString = ResponceString
                                MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                AutopollEnable = SaveAutoPollEnable
                                SleepX = SaveSleepX
                                Exit Sub
                            End If
                        Loop

                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then
                            frmAVC_System.DiskProgressBar.PerformStep()
                        End If
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then
                            frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        End If
                        '------------------------
                        WastedWait = False
                        ' The cfmdev message for vavCfg=1 follows, waiting for "vavCfg= 1,".
                        Call frmCommunications.PollData("vavCfg=1", vavCfg1CfmDevAlarmMessage)
                        waitingForFirstVavCfg0 = True
                        Thread.Sleep(SleepX)
                        StartTime = Now
                        Do Until WastedWait = True
                            If InStr(ResponceString, "vavCfg= 1,") Then
                                WastedWait = True
                            End If
                            WaitTime = DateDiff(DateInterval.Second, StartTime, Now)
                            If WaitTime > TotalWaitSeconds Then                     'too Long to wait
                                HoldString = ResponceString
                                MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                AutopollEnable = SaveAutoPollEnable
                                SleepX = SaveSleepX
                                Exit Sub
                            End If
                        Loop

                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then
                            frmAVC_System.DiskProgressBar.PerformStep()
                        End If
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then
                            frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        End If

                        '--------------------------
                        WastedWait = False
                        ' The fvalrm message for vavCfg=1 goes out fourth.
                        Call frmCommunications.PollData("vavCfg=1", vavCfg1FvAlarmMessage)
                        waitingForFirstVavCfg0 = True
                        Thread.Sleep(SleepX)
                        StartTime = Now
                        Do Until WastedWait = True
                            If InStr(ResponceString, "vavCfg= 1,") Then
                                WastedWait = True
                            End If
                            WaitTime = DateDiff(DateInterval.Second, StartTime, Now)
                            If WaitTime > TotalWaitSeconds Then                     'too Long to wait
                                HoldString = ResponceString
                                MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                AutopollEnable = SaveAutoPollEnable
                                SleepX = SaveSleepX
                                Exit Sub
                            End If
                        Loop
                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then
                            frmAVC_System.DiskProgressBar.PerformStep()
                        End If
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then
                            frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        End If
                        '--------------------
                        WastedWait = False
                        ' The fvdev message for vavCfg=1 goes out fifth.
                        Call frmCommunications.PollData("vavCfg=1", vavCfg1FvDevAlarmMessage)
                        waitingForFirstVavCfg0 = True
                        Thread.Sleep(SleepX)
                        StartTime = Now
                        Do Until WastedWait = True
                            If InStr(ResponceString, "vavCfg= 1,") Then
                                WastedWait = True
                            End If
                            WaitTime = DateDiff(DateInterval.Second, StartTime, Now)
                            If WaitTime > TotalWaitSeconds Then                     'too Long to wait
                                HoldString = ResponceString
                                MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                AutopollEnable = SaveAutoPollEnable
                                SleepX = SaveSleepX
                                Exit Sub
                            End If
                        Loop
                        '----------------------
                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then
                            frmAVC_System.DiskProgressBar.PerformStep()
                        End If
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then
                            frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        End If

                        WastedWait = False
                        ' The sashalrm message is the last of the six for vavCfg=1. Its reply adds
                        ' the sixth progress step for this line.
                        Call frmCommunications.PollData("vavCfg=1", vavCfg1SashAlarmMessage)
                        waitingForFirstVavCfg0 = True
                        Thread.Sleep(SleepX)
                        StartTime = Now
                        Do Until WastedWait = True
                            If InStr(ResponceString, "vavCfg= 1,") Then
                                WastedWait = True
                            End If
                            WaitTime = DateDiff(DateInterval.Second, StartTime, Now)
                            If WaitTime > TotalWaitSeconds Then                     'too Long to wait
                                HoldString = ResponceString
                                MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                AutopollEnable = SaveAutoPollEnable
                                SleepX = SaveSleepX
                                Exit Sub
                            End If
                        Loop

                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then
                            frmAVC_System.DiskProgressBar.PerformStep()
                        End If
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then
                            frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        End If

                    Else
                        ' Outside the firmware range, the vavCfg=1 line is sent as "eSn=" by the
                        ' generic send.
                        line = "eSn="
                        ParsedString = "eSn="
                    End If
                End If

                ' This is the same sequence for vavCfg=2, waiting for "vavCfg= 2,".
                If InStr(ParsedString, "vavCfg=2") Then
                    If Val(FirmwareLevelTest) >= AVC5_FirmwareLevelFHMStart And Val(FirmwareLevelTest) <= AVC5_FirmwareLevelFHMEnd Then


                        ' ParsesData again runs on the space-free line before the vavCfg2 messages
                        ' read their values.
                        ParsesData(ParsedString)


                        vavCfg2Message = "vavCfg=2,set," & AVC5_vavCfg2Setpoint & "," & AVC5_vavCfg2CfmMinVol & "," & AVC5_vavCfg2CfmMaxVol & "," & vbCr

                        vavCfg2CfmAlarmMessage = "vavCfg=2,cfmalrm," & AVC5_vavCfg2CfmAlarmInDelay & "," & AVC5_vavCfg2CfmAlarmOutDelay & "," & AVC5_vavCfg2CfmAlarmLowerLimit & "," & AVC5_vavCfg2CfmAlarmUpperLimit & "," & AVC5_vavCfg2CfmAlarmEnable & "," & vbCr

                        vavCfg2CfmDevAlarmMessage = "vavCfg=2,cfmdev," & AVC5_vavCfg2CfmDevAlarmInDelay & "," & AVC5_vavCfg2CfmDevAlarmOutDelay & "," & AVC5_vavCfg2CfmDevAlarmLowerLimit & "," & AVC5_vavCfg2CfmDevAlarmUpperLimit & "," & AVC5_vavCfg2CfmDevAlarmEnable & "," & vbCr


                        vavCfg2FvAlarmMessage = "vavCfg=2,fvalrm," & AVC5_vavCfg2FvAlarmInDelay & "," & AVC5_vavCfg2FvAlarmOutDelay & "," & AVC5_vavCfg2FvAlarmLowerLimit & "," & AVC5_vavCfg2FvAlarmUpperLimit & "," & AVC5_vavCfg2FvAlarmEnable & "," & vbCr

                        vavCfg2FvDevAlarmMessage = "vavCfg=2,fvdev," & AVC5_vavCfg2FvDevAlarmInDelay & "," & AVC5_vavCfg2FvDevAlarmOutDelay & "," & AVC5_vavCfg2FvDevAlarmLowerLimit & "," & AVC5_vavCfg2FvDevAlarmUpperLimit & "," & AVC5_vavCfg2FvDevAlarmEnable & "," & vbCr

                        vavCfg2SashAlarmMessage = "vavCfg=2,sashalrm," & AVC5_vavCfg2SashPositionAlarmIndelay & "," & AVC5_vavCfg2SashPositionAlarmOutDelay & "," & AVC5_vavCfg2SashPositionAlarmLowerLimit & "," & AVC5_vavCfg2SashPositionAlarmUpperLimit & "," & AVC5_vavCfg2SashPositinAlarmEnable & "," & vbCr

                        '****************************************************
                        ' Send Current Results to AVC
                        '****************************************************

                        Call frmCommunications.PollData("vavCfg=2", vavCfg2Message) ' vavCfg2
                        waitingForFirstVavCfg0 = True
                        Thread.Sleep(SleepX)
                        WastedWait = False
                        StartTime = Now

                        Do Until WastedWait = True
                            ' The first vavCfg=2 message waits for "vavCfg= 2,", with the comma.
                            If InStr(ResponceString, "vavCfg= 2,") Then
                                WastedWait = True
                            End If
                            WaitTime = DateDiff(DateInterval.Second, StartTime, Now)
                            If WaitTime > TotalWaitSeconds Then                     'too Long to wait
                                HoldString = ResponceString
                                MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                AutopollEnable = SaveAutoPollEnable
                                SleepX = SaveSleepX
                                Exit Sub
                            End If
                        Loop

                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then
                            frmAVC_System.DiskProgressBar.PerformStep()
                        End If
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then
                            frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        End If

                        '-------------------------------------------------------
                        WastedWait = False
                        ' The cfmalrm message for vavCfg=2 is sent next.
                        Call frmCommunications.PollData("vavCfg=2", vavCfg2CfmAlarmMessage)
                        waitingForFirstVavCfg0 = True
                        Thread.Sleep(SleepX)
                        StartTime = Now
                        Do Until WastedWait = True
                            If InStr(ResponceString, "vavCfg= 2,") Then
                                WastedWait = True
                            End If
                            WaitTime = DateDiff(DateInterval.Second, StartTime, Now)
                            If WaitTime > TotalWaitSeconds Then                     'too Long to wait
                                HoldString = ResponceString
                                MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                AutopollEnable = SaveAutoPollEnable
                                SleepX = SaveSleepX
                                Exit Sub
                            End If
                        Loop

                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then
                            frmAVC_System.DiskProgressBar.PerformStep()
                        End If
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then
                            frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        End If
                        '------------------------
                        WastedWait = False
                        ' The cfmdev message for vavCfg=2 is sent next.
                        Call frmCommunications.PollData("vavCfg=2", vavCfg2CfmDevAlarmMessage)
                        waitingForFirstVavCfg0 = True
                        Thread.Sleep(SleepX)
                        StartTime = Now
                        Do Until WastedWait = True
                            If InStr(ResponceString, "vavCfg= 2,") Then
                                WastedWait = True
                            End If
                            WaitTime = DateDiff(DateInterval.Second, StartTime, Now)
                            If WaitTime > TotalWaitSeconds Then                     'too Long to wait
                                HoldString = ResponceString
                                MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                AutopollEnable = SaveAutoPollEnable
                                SleepX = SaveSleepX
                                Exit Sub
                            End If
                        Loop

                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then
                            frmAVC_System.DiskProgressBar.PerformStep()
                        End If
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then
                            frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        End If
                        '--------------------------
                        WastedWait = False
                        ' The fvalrm message for vavCfg=2 is sent next.
                        Call frmCommunications.PollData("vavCfg=2", vavCfg2FvAlarmMessage)
                        waitingForFirstVavCfg0 = True
                        Thread.Sleep(SleepX)
                        StartTime = Now
                        Do Until WastedWait = True
                            If InStr(ResponceString, "vavCfg= 2,") Then
                                WastedWait = True
                            End If
                            WaitTime = DateDiff(DateInterval.Second, StartTime, Now)
                            If WaitTime > TotalWaitSeconds Then                     'too Long to wait
                                HoldString = ResponceString
                                MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                AutopollEnable = SaveAutoPollEnable
                                SleepX = SaveSleepX
                                Exit Sub
                            End If
                        Loop

                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then
                            frmAVC_System.DiskProgressBar.PerformStep()
                        End If
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then
                            frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        End If
                        '--------------------
                        WastedWait = False
                        ' The fvdev message for vavCfg=2 is sent next.
                        Call frmCommunications.PollData("vavCfg=2", vavCfg2FvDevAlarmMessage)
                        waitingForFirstVavCfg0 = True
                        Thread.Sleep(SleepX)
                        StartTime = Now
                        Do Until WastedWait = True
                            If InStr(ResponceString, "vavCfg= 2,") Then
                                WastedWait = True
                            End If
                            WaitTime = DateDiff(DateInterval.Second, StartTime, Now)
                            If WaitTime > TotalWaitSeconds Then                     'too Long to wait
                                HoldString = ResponceString
                                MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                AutopollEnable = SaveAutoPollEnable
                                SleepX = SaveSleepX
                                Exit Sub
                            End If
                        Loop

                        '----------------------
                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then
                            frmAVC_System.DiskProgressBar.PerformStep()
                        End If
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then
                            frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        End If


                        WastedWait = False
                        ' The sashalrm message is the last of the six for vavCfg=2.
                        Call frmCommunications.PollData("vavCfg=2", vavCfg2SashAlarmMessage)
                        waitingForFirstVavCfg0 = True
                        Thread.Sleep(SleepX)
                        StartTime = Now
                        Do Until WastedWait = True
                            If InStr(ResponceString, "vavCfg= 2,") Then
                                WastedWait = True
                            End If
                            WaitTime = DateDiff(DateInterval.Second, StartTime, Now)
                            If WaitTime > TotalWaitSeconds Then                     'too Long to wait
                                HoldString = ResponceString
                                MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                AutopollEnable = SaveAutoPollEnable
                                SleepX = SaveSleepX
                                Exit Sub
                            End If
                        Loop

                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then
                            frmAVC_System.DiskProgressBar.PerformStep()
                        End If
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then
                            frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        End If

                    Else
                        ' Outside the firmware range, the vavCfg=2 line becomes "eSn=" for the
                        ' generic send.
                        line = "eSn="
                        ParsedString = "eSn="
                    End If
                End If
                ' This is the same sequence for vavCfg=3, waiting for "vavCfg= 3,".
                If InStr(ParsedString, "vavCfg=3") Then
                    If Val(FirmwareLevelTest) >= AVC5_FirmwareLevelFHMStart And Val(FirmwareLevelTest) <= AVC5_FirmwareLevelFHMEnd Then

                        ' ParsesData runs on the vavCfg=3 line before its six messages are built.
                        ParsesData(ParsedString)


                        vavCfg3Message = "vavCfg=3,set," & AVC5_vavCfg3Setpoint & "," & AVC5_vavCfg3CfmMinVol & "," & AVC5_vavCfg3CfmMaxVol & "," & vbCr

                        vavCfg3CfmAlarmMessage = "vavCfg=3,cfmalrm," & AVC5_vavCfg3CfmAlarmInDelay & "," & AVC5_vavCfg3CfmAlarmOutDelay & "," & AVC5_vavCfg3CfmAlarmLowerLimit & "," & AVC5_vavCfg3CfmAlarmUpperLimit & "," & AVC5_vavCfg3CfmAlarmEnable & "," & vbCr

                        vavCfg3CfmDevAlarmMessage = "vavCfg=3,cfmdev," & AVC5_vavCfg3CfmDevAlarmInDelay & "," & AVC5_vavCfg3CfmDevAlarmOutDelay & "," & AVC5_vavCfg3CfmDevAlarmLowerLimit & "," & AVC5_vavCfg3CfmDevAlarmUpperLimit & "," & AVC5_vavCfg3CfmDevAlarmEnable & "," & vbCr

                        vavCfg3FvAlarmMessage = "vavCfg=3,fvalrm," & AVC5_vavCfg3FvAlarmInDelay & "," & AVC5_vavCfg3FvAlarmOutDelay & "," & AVC5_vavCfg3FvAlarmLowerLimit & "," & AVC5_vavCfg3FvAlarmUpperLimit & "," & AVC5_vavCfg3FvAlarmEnable & "," & vbCr

                        vavCfg3FvDevAlarmMessage = "vavCfg=3,fvdev," & AVC5_vavCfg3FvDevAlarmInDelay & "," & AVC5_vavCfg3FvDevAlarmOutDelay & "," & AVC5_vavCfg3FvDevAlarmLowerLimit & "," & AVC5_vavCfg3FvDevAlarmUpperLimit & "," & AVC5_vavCfg3FvDevAlarmEnable & "," & vbCr


                        vavCfg3SashAlarmMessage = "vavCfg=3,sashalrm," & AVC5_vavCfg3SashPositionAlarmIndelay & "," & AVC5_vavCfg3SashPositionAlarmOutDelay & "," & AVC5_vavCfg3SashPositionAlarmLowerLimit & "," & AVC5_vavCfg3SashPositionAlarmUpperLimit & "," & AVC5_vavCfg3SashPositinAlarmEnable & "," & vbCr

                        '****************************************************
                        ' Send Current Results to AVC
                        '****************************************************

                        Call frmCommunications.PollData("vavCfg=3", vavCfg3Message) ' vavCfg3
                        waitingForFirstVavCfg0 = True
                        Thread.Sleep(SleepX)
                        WastedWait = False
                        StartTime = Now

                        Do Until WastedWait = True
                            ' The first vavCfg=3 message waits for "vavCfg= 3,", with the comma.
                            If InStr(ResponceString, "vavCfg= 3,") Then
                                WastedWait = True
                            End If
                            WaitTime = DateDiff(DateInterval.Second, StartTime, Now)
                            If WaitTime > TotalWaitSeconds Then                     'too Long to wait
                                HoldString = ResponceString
                                MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                AutopollEnable = SaveAutoPollEnable
                                SleepX = SaveSleepX
                                Exit Sub
                            End If
                        Loop

                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then
                            frmAVC_System.DiskProgressBar.PerformStep()
                        End If
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then
                            frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        End If

                        '-------------------------------------------------------
                        WastedWait = False
                        ' The cfmalrm message for vavCfg=3 is sent next.
                        Call frmCommunications.PollData("vavCfg=3", vavCfg3CfmAlarmMessage)
                        waitingForFirstVavCfg0 = True
                        Thread.Sleep(SleepX)
                        StartTime = Now
                        Do Until WastedWait = True
                            If InStr(ResponceString, "vavCfg= 3,") Then
                                WastedWait = True
                            End If
                            WaitTime = DateDiff(DateInterval.Second, StartTime, Now)
                            If WaitTime > TotalWaitSeconds Then                     'too Long to wait
                                HoldString = ResponceString
                                MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                AutopollEnable = SaveAutoPollEnable
                                SleepX = SaveSleepX
                                Exit Sub
                            End If
                        Loop

                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then
                            frmAVC_System.DiskProgressBar.PerformStep()
                        End If
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then
                            frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        End If
                        '------------------------
                        WastedWait = False
                        ' The cfmdev message for vavCfg=3 is sent next.
                        Call frmCommunications.PollData("vavCfg=3", vavCfg3CfmDevAlarmMessage)
                        waitingForFirstVavCfg0 = True
                        Thread.Sleep(SleepX)
                        StartTime = Now
                        Do Until WastedWait = True
                            If InStr(ResponceString, "vavCfg= 3,") Then
                                WastedWait = True
                            End If
                            WaitTime = DateDiff(DateInterval.Second, StartTime, Now)
                            If WaitTime > TotalWaitSeconds Then                     'too Long to wait
                                HoldString = ResponceString
                                MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                AutopollEnable = SaveAutoPollEnable
                                SleepX = SaveSleepX
                                Exit Sub
                            End If
                        Loop

                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then
                            frmAVC_System.DiskProgressBar.PerformStep()
                        End If
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then
                            frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        End If
                        '--------------------------
                        WastedWait = False
                        ' The fvalrm message for vavCfg=3 is sent next.
                        Call frmCommunications.PollData("vavCfg=3", vavCfg3FvAlarmMessage)
                        waitingForFirstVavCfg0 = True
                        Thread.Sleep(SleepX)
                        StartTime = Now
                        Do Until WastedWait = True
                            If InStr(ResponceString, "vavCfg= 3,") Then
                                WastedWait = True
                            End If
                            WaitTime = DateDiff(DateInterval.Second, StartTime, Now)
                            If WaitTime > TotalWaitSeconds Then                     'too Long to wait
                                HoldString = ResponceString
                                MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                AutopollEnable = SaveAutoPollEnable
                                SleepX = SaveSleepX
                                Exit Sub
                            End If
                        Loop

                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then
                            frmAVC_System.DiskProgressBar.PerformStep()
                        End If
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then
                            frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        End If
                        '--------------------
                        WastedWait = False
                        ' The fvdev message for vavCfg=3 is sent next.
                        Call frmCommunications.PollData("vavCfg=3", vavCfg3FvDevAlarmMessage)
                        waitingForFirstVavCfg0 = True
                        Thread.Sleep(SleepX)
                        StartTime = Now
                        Do Until WastedWait = True
                            If InStr(ResponceString, "vavCfg= 3,") Then
                                WastedWait = True
                            End If
                            WaitTime = DateDiff(DateInterval.Second, StartTime, Now)
                            If WaitTime > TotalWaitSeconds Then                     'too Long to wait
                                HoldString = ResponceString
                                MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                AutopollEnable = SaveAutoPollEnable
                                SleepX = SaveSleepX
                                Exit Sub
                            End If
                        Loop

                        '----------------------
                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then
                            frmAVC_System.DiskProgressBar.PerformStep()
                        End If
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then
                            frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        End If


                        WastedWait = False
                        ' The sashalrm message is the last of the six for vavCfg=3.
                        Call frmCommunications.PollData("vavCfg=3", vavCfg3SashAlarmMessage)
                        waitingForFirstVavCfg0 = True
                        Thread.Sleep(SleepX)
                        StartTime = Now
                        Do Until WastedWait = True
                            If InStr(ResponceString, "vavCfg= 3,") Then
                                WastedWait = True
                            End If
                            WaitTime = DateDiff(DateInterval.Second, StartTime, Now)
                            If WaitTime > TotalWaitSeconds Then                     'too Long to wait
                                HoldString = ResponceString
                                MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
                                FileClose(2)
                                AutopollEnable = SaveAutoPollEnable
                                SleepX = SaveSleepX
                                Exit Sub
                            End If
                        Loop

                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then
                            frmAVC_System.DiskProgressBar.PerformStep()
                        End If
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then
                            frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        End If

                    Else
                        ' Outside the firmware range, the vavCfg=3 line becomes "eSn=" for the
                        ' generic send.
                        line = "eSn="
                        ParsedString = "eSn="
                    End If
                End If
                '****************************************************
                '   End Special case
                '****************************************************
                If waitingForFirstVavCfg0 = False Then
                    ' PollData gets the space-free ParsedString and the original line. For a
                    ' skipped setting, both are "eSn=".
                    Call frmCommunications.PollData(ParsedString, line)
                    ' The generic send waits SleepX ms before its first reply check, the same as
                    ' each vavCfg message.
                    Thread.Sleep(SleepX)
                    WastedWait = False
                    StartTime = Now

                    ' Either of the two tests below ends the wait. Both compare against line, not
                    ' ParsedString.
                    Do Until WastedWait = True
                        ' Left(line, InStr(line, "=")) is the key up to and including "=", taken
                        ' from line with its spaces kept. For example, "hyst = 5" gives "hyst =",
                        ' so the reply must contain the key spaced the same way. A line with no
                        ' "=" gives Left(line, 0) = "". InStr with an empty search string returns
                        ' 1 for any non-empty ResponceString, so the wait then ends at once.
                        If InStr(ResponceString, Left(line, InStr(line, "="))) Then
                            ' For a skipped setting line is "eSn=", so the key searched for in the
                            ' reply is "eSn=" itself.
                            WastedWait = True
                        End If

                        ' An exact echo of the sent line also ends the wait.
                        If ResponceString = line Then
                            WastedWait = True
                        End If

                        ' The timeout is counted in whole second boundaries, as in the vavCfg
                        ' waits.
                        WaitTime = DateDiff(DateInterval.Second, StartTime, Now)

                        If WaitTime > TotalWaitSeconds Then                     'too Long to wait
                            HoldString = ResponceString
                            ' This timeout text differs from the vavCfg messages, which shows
                            ' whether a generic line or a vavCfg message timed out.
                            MsgBox("Communications Timeout. Please verify AVC USB Comm Port selected then reconnect.", MsgBoxStyle.Critical)
                            FileClose(2)
                            AutopollEnable = SaveAutoPollEnable
                            SleepX = SaveSleepX

                            Exit Sub

                        End If

                    Loop

                    ' There is one step per generic line, including lines replaced by "eSn=".
                    If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then
                        frmAVC_System.DiskProgressBar.PerformStep()
                    End If
                    If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then
                        frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                    End If
                Else
                    ' This clears the flag set by a vavCfg block, so only that one line skips the
                    ' generic send.
                    waitingForFirstVavCfg0 = False
                End If

                ' EOF is tested after both the generic and the vavCfg path, so a vavCfg line that
                ' is last in the file still ends the load here.
                If EOF(2) Then
                    ' The file is closed before the final query runs.
                    FileClose(2)

                    ' Normal completion restores autopolling to the value saved at the start.
                    AutopollEnable = SaveAutoPollEnable
                    SleepX = SaveSleepX
                    ' AVC5QueryAllCalls runs only after the whole file was sent, and after
                    ' autopolling and SleepX are restored.
                    Call AVC5QueryAllCalls()

                    ' Both messages come after the same query, and only the wording depends on
                    ' CloneController.
                    If CloneController = True Then
                        MsgBox("Configuration has been Cloned From Disk", vbOKOnly, "Clone From Disk")
                    Else
                        MsgBox("Configuration has been Loaded From Disk", vbOKOnly, "Restore From Disk")
                    End If

                    ' This is the only exit that follows a full send of the file.
                    Exit Sub
                End If

            Loop

        End If

        ' Execution reaches here only when the serial port is closed. The file was opened but
        ' nothing was read or sent.
        FileClose(2)
        ' MsgBox blocks here, after the file is already closed.
        MsgBox("Communications Error. Please verify AVC USB Comm Port is connected.", MsgBoxStyle.Critical)
        ' This path sets AutopollEnable to False instead of the saved value, so autopolling stays
        ' off when the routine returns.
        AutopollEnable = False
        SleepX = SaveSleepX

        ' Exit Sub keeps this path from falling into the oops handler below.
        Exit Sub

' Any runtime error in the body ends up here, including errors from called procedures that do not
' handle their own.
oops:
        ' SleepX is restored first for every error number, before the cases run.
        SleepX = SaveSleepX
        ' The cases test this saved copy, while the last case passes Err.Number itself to
        ' ErrorTrap.
        ErrNumber = Err.Number
        Select Case ErrNumber
            ' Error 53 is file not found, raised by FileOpen.
            Case 53
                ' Error 53 happens before FileOpen succeeds, so no file is closed in this case.
                MsgBox("You must first generate a configuration file")
                AutopollEnable = SaveAutoPollEnable
                Exit Sub
            ' Error 62 is input past end of file, raised by LineInput on an empty file.
            Case 62
                ' EOF is tested after every line, so a file with content never reads past its end.
                ' This case therefore covers the empty file.
                FileClose(2)
                MsgBox("No Additional Data Found")
                AutopollEnable = SaveAutoPollEnable
                Exit Sub
            Case Else
                FileClose(2)
                ' ErrorTrap receives the number for any other error, including errors raised
                ' inside PollData or ParsesData that reach this routine.
                Call ErrorTrap(Err.Number)
                ' After this case control falls through to End Sub. Lines already sent stay sent,
                ' and no query follows.
                AutopollEnable = SaveAutoPollEnable
        End Select

    End Sub

End Module
