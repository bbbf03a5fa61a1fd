' Loads a saved device configuration file chosen by the user and sends its settings to the
' connected device. The device type picks the file dialog filter. Some extensions are passed whole
' to LoadAVC6File; all others are read line by line from file number 2, unscrambled if required,
' and each key=value line is sent through frmCommunications.PollData. After each send the code
' polls the shared Mod1_PublicVars.ResponceString until it echoes the key or TotalWaitSeconds runs
' out. Lines for vavCfg 0 to 3 are expanded into six sub-commands each. SleepX is raised for the
' download, and each exit after that restores it from a saved copy, including the error handler.
Imports System.IO

Partial Module Mod3_PublicFunctions

    ''' <summary>
    ''' Uses file number 2 for the configuration file and, when LogRxErrors is True, writes to file
    ''' number 3, which this method does not open. Nothing is returned; the outcome reaches the user
    ''' only through openMessageForm, the progress bars and the wait cursor.
    ''' </summary>
    Public Sub GARVIDEX_Read_Config_From_Disk()

        ' Holds the key part of the current line, everything up to and including '=' with spaces
        ' removed. It is used both as the command name and as the text the echo wait looks for.
        Dim ValueString As String
        Dim SaveDate As String
        ' The current line after optional unscrambling; the vavCfg branches and the
        ' flshCnt/bleConfig1 checks may replace it with "eSn=".
        Dim inString As String
        ' Only the first line read must contain "version"; this flag is cleared once that line
        ' passes.
        Dim FirstLine As Boolean = True
        Dim FlashWrite As Boolean = False
        ' The raw line as read from disk. On a timeout it is overwritten with the last device
        ' reply, and nothing reads it after that.
        Dim ReadResponce As String
        Dim QueryString As String

        ' Any runtime error from here on, including a missing file on FileOpen or reading past the
        ' end with LineInput, jumps to Locked. Locked restores SleepX and closes the dialog form.
        On Error GoTo Locked

        ' Saved so that SleepX can be put back after it is set to 100 for the disk download,
        ' whichever way the method exits.
        Dim tempSleepX As Integer = Mod1_PublicVars.SleepX
        ' TotalSeconds is zeroed on entry and again on the cancel path and in each error case of
        ' the handler.
        Mod1_PublicVars.TotalSeconds = 0

        ' Runs before DeviceType is tested below, and the file filter depends on that test.
        Mod2_PollCommands.version() 'need to ensure that we know what kind of device we are domming with

        ' A short tick wait followed by half a second of sleep, placed before DeviceType is read.
        WaitTicker(10)
        System.Threading.Thread.Sleep(500)

        ' Any DeviceType containing "GARVIDEX" takes this branch. GARVIDEX4000 gets the .garvidex4 filter; other
        ' GARVIDEX devices get .garvidex6 or .garvidex depending on GARVIDEXFirmwareTest.
        If InStr(Mod1_PublicVars.DeviceType, "GARVIDEX") Then
            ' An exact match is required here. Any other name containing GARVIDEX falls to the
            ' firmware test.
            If Mod1_PublicVars.DeviceType = "GARVIDEX4000" Then  'is the GARVIDEX 4000?
                frmSaveLoadConfigurationFile.OpenFileDialog1.Filter = "*.garvidex4|*.garvidex4"

            Else
                ' The result of GARVIDEXFirmwareTest alone decides between the .garvidex6 and
                ' plain .garvidex filters for non-4000 GARVIDEX devices.
                If GARVIDEXFirmwareTest() Then
                    frmSaveLoadConfigurationFile.OpenFileDialog1.Filter = "*.garvidex6|*.garvidex6"
                Else
                    frmSaveLoadConfigurationFile.OpenFileDialog1.Filter = "*.garvidex|*.garvidex"
                End If
            End If

        Else
            ' Non-GARVIDEX types: AVC4000 gets .avc4, AVC2000 gets .avc2, and every other value,
            ' an empty DeviceType included, gets .avc6.
            If Mod1_PublicVars.DeviceType = "AVC4000" Then  'is the AVC 4000?
                frmSaveLoadConfigurationFile.OpenFileDialog1.Filter = "*.avc4|*.avc4"
            Else
                If Mod1_PublicVars.DeviceType = "AVC2000" Then  'is the AVC 2000?
                    frmSaveLoadConfigurationFile.OpenFileDialog1.Filter = "*.avc2|*.avc2"
                Else
                    frmSaveLoadConfigurationFile.OpenFileDialog1.Filter = "*.avc6|*.avc6"
                End If
            End If

        End If
        ' Clearing FileName first lets the empty test after ShowDialog tell a cancelled dialog
        ' apart from a name left over from an earlier use.
        frmSaveLoadConfigurationFile.OpenFileDialog1.FileName = ""
        ' The DialogResult is not read; cancellation is detected only through the empty FileName
        ' below.
        frmSaveLoadConfigurationFile.OpenFileDialog1.ShowDialog()
        ' Cancel path: no file has been opened and SleepX has not been changed, but it is still
        ' put back before the form is closed.
        If frmSaveLoadConfigurationFile.OpenFileDialog1.FileName = "" Then
            Mod1_PublicVars.TotalSeconds = 0
            Mod1_PublicVars.SleepX = tempSleepX
            frmSaveLoadConfigurationFile.UseWaitCursor = False
            frmSaveLoadConfigurationFile.Close()
            Exit Sub
        End If

        Dim DiskFileURL As String
        ' The full path returned by the dialog, used both for the extension test and for opening
        ' the file.
        DiskFileURL = frmSaveLoadConfigurationFile.OpenFileDialog1.FileName

        Dim FileNameExt As String = Path.GetExtension(DiskFileURL)

        ' Cleared before the branch; the line loop rebuilds it for each line anyway.
        ValueString = ""

        ' InStr returns a position, and Or here is a bitwise Or of those integers, so the test is
        ' nonzero when any one of the listed extensions is found. Those formats go whole to
        ' LoadAVC6File. Files ending in .avc2 or plain .garvidex fall through to the line-by-line loop
        ' below. SleepX has not been changed on the LoadAVC6File path, so nothing is restored
        ' before the Exit Sub that follows.
        If (InStr(FileNameExt, ".avc6") Or InStr(FileNameExt, ".garvidex6") Or
                                                InStr(FileNameExt, ".avc4") Or
                                                InStr(FileNameExt, ".garvidex4") Or
                                                InStr(FileNameExt, ".garvidex2")) <> 0 Then
            ' After LoadAVC6File returns, control falls through to the Exit Sub after the End If.
            ' This path does not touch the wait cursor or the dialog form here.
            LoadAVC6File(DiskFileURL)
        Else
            ' Opened for sequential text input. Every exit from the loop that follows, normal or
            ' failed, calls FileClose(2) on its way out.
            FileOpen(2, DiskFileURL, OpenMode.Input)
            frmSaveLoadConfigurationFile.UseWaitCursor = True

            ' SleepX is the pause in milliseconds after each PollData call below, so 100 here sets
            ' the delay between commands while the file is sent.
            Mod1_PublicVars.SleepX = 100  'for disk downloads
            ' A fixed scale of 29 steps. Only the generic send path steps this bar, and the Value
            ' < Maximum guard stops it at 29, so a file with 40 ordinary lines leaves the bar full
            ' for its last 11.
            frmSaveLoadConfigurationFile.DiskProgressBar.Maximum = 29
            frmSaveLoadConfigurationFile.DiskProgressBar.Value = 0

            ' Response becomes True when a vavCfg block has already sent the current line, so the
            ' generic send further down is skipped for that line. KPResponse is the exit flag of
            ' each echo wait loop.
            Dim Response As Boolean
            Dim KPResponse As Boolean
            ' One file line per pass. The loop has no exit condition of its own; it ends only
            ' through an Exit Sub (end of file, a rejected file or a timeout) or through a runtime
            ' error that jumps to Locked.
            Do
                ' LineInput returns the next line without its line terminator. On an empty file
                ' the first call raises the past-end error and the handler reports "No Additional
                ' Data Found".
                ReadResponce = LineInput(2)
                ' When the global UseFileEncryption is set, every line is expected in scrambled
                ' form and is passed through Unscramble before any test.
                If UseFileEncryption Then
                    ' The test runs on every line, not just the first, so lines before the one
                    ' that trips it have already been sent to the device.
                    If InStr(ReadResponce, "cpuId=") Then 'if we have an encrypt file but it is decrypted
                        FileClose(2)
                        openMessageForm("Improper File Configuration", PublicMessageOptions.EXCLAMATION, "File Error")
                        Mod1_PublicVars.SleepX = tempSleepX
                        frmSaveLoadConfigurationFile.Close()
                        frmSaveLoadConfigurationFile.UseWaitCursor = False
                        Exit Sub
                    End If
                    ' Unscrambling is done per line, so each line of the file must decode on its
                    ' own.
                    inString = Unscramble(ReadResponce)
                Else
                    inString = ReadResponce
                End If

                ' IndexOf is case sensitive and returns -1 when the text is absent; only the -1
                ' result is used.
                Dim version As Integer = (inString.IndexOf("version"))
                ' Only the first line is checked. If it lacks "version", the file is rejected
                ' before any command reaches the device.
                If (FirstLine And version = -1) Then
                    FileClose(2)
                    openMessageForm("Improper File Configuration", PublicMessageOptions.EXCLAMATION, "File Error")
                    Mod1_PublicVars.SleepX = tempSleepX
                    frmSaveLoadConfigurationFile.Close()
                    frmSaveLoadConfigurationFile.UseWaitCursor = False
                    Exit Sub
                Else
                    ' This Else runs for every line that passes, so FirstLine stays False from the
                    ' second line on and later lines need not contain "version".
                    FirstLine = False
                End If
                ' Must be cleared for each line, because the loop below only appends to it.
                ValueString = ""
                ' IndexOf gives the 0-based position of '=', so adding 1 gives the 1-based Mid
                ' position of '=' itself. For "eSn = 1234", '=' is at index 4, the loop runs x = 1
                ' to 5, and the non-space characters give "eSn=". A line with no '=' makes the
                ' range 1 To 0, so ValueString stays empty.
                For x = 1 To inString.IndexOf("=") + 1
                    If Mid(inString, x, 1) <> " " Then
                        ValueString = ValueString + Mid(inString, x, 1)
                    End If
                Next
                ' Each wait below resets StartTime just before it starts counting, so this first
                ' value only seeds the variable.
                Dim StartTime As Date = Now

                ' The file holds vavCfg keys with a space after '=', as in "vavCfg= 0", while the
                ' commands built below are written as "vavCfg=0,..." with no space. The four
                ' vavCfg tests are separate Ifs, not ElseIf, so each line is tested against all
                ' four.
                If InStr(inString, "vavCfg= 0") Then
                    ' Val reads the leading number of FirmwareLevelTest and gives 0 for
                    ' non-numeric text. The range is inclusive at both ends, so a level equal to
                    ' the start or end value also takes the six-command path.
                    If ((Val(Mod1_AVCPublicVars.FirmwareLevelTest) >= Mod1_AVCPublicVars.AVC5_FirmwareLevelFHMStart) And
                                                          (Val(Mod1_AVCPublicVars.FirmwareLevelTest) <= Mod1_AVCPublicVars.AVC5_FirmwareLevelFHMEnd)) Then

                        ' Runs on the file line before the six command strings are built, and
                        ' those strings read the AVC5_vavCfg0 values.
                        Mod8_AVCPublicFunctions.ParsesData(inString)
                        ' Format "vavCfg=0,set,<setpoint>,<min>,<max>," followed by a carriage
                        ' return; each of the six commands ends in a trailing comma and vbCr.
                        Dim setpoint As String = "vavCfg=0,set," & Mod1_AVCPublicVars.AVC5_vavCfg0Setpoint & "," & Mod1_AVCPublicVars.AVC5_vavCfg0CfmMinVol _
                            & "," & Mod1_AVCPublicVars.AVC5_vavCfg0CfmMaxVol & "," & vbCr

                        ' Five fields after the sub-command name: in delay, out delay, lower
                        ' limit, upper limit and enable. The cfmdev, fvalrm, fvdev and sashalrm
                        ' strings below use the same five-field layout.
                        Dim cfmalrm As String = "vavCfg=0,cfmalrm," & Mod1_AVCPublicVars.AVC5_vavCfg0CfmAlarmInDelay & "," & Mod1_AVCPublicVars.AVC5_vavCfg0CfmAlarmOutDelay &
                            "," & Mod1_AVCPublicVars.AVC5_vavCfg0CfmAlarmLowerLimit & "," & Mod1_AVCPublicVars.AVC5_vavCfg0CfmAlarmUpperLimit &
                            "," & Mod1_AVCPublicVars.AVC5_vavCfg0CfmAlarmEnable & "," & vbCr
                        Dim cfmdev As String = "vavCfg=0,cfmdev," & Mod1_AVCPublicVars.AVC5_vavCfg0CfmDevAlarmInDelay & "," & Mod1_AVCPublicVars.AVC5_vavCfg0CfmDevAlarmOutDelay _
                            & "," & Mod1_AVCPublicVars.AVC5_vavCfg0CfmDevAlarmLowerLimit & "," & Mod1_AVCPublicVars.AVC5_vavCfg0CfmDevAlarmUpperLimit _
                            & "," & Mod1_AVCPublicVars.AVC5_vavCfg0CfmDevAlarmEnable & "," & vbCr
                        Dim fvalrm As String = "vavCfg=0,fvalrm," & Mod1_AVCPublicVars.AVC5_vavCfg0FvAlarmInDelay & "," & Mod1_AVCPublicVars.AVC5_vavCfg0FvAlarmOutDelay _
                           & "," & Mod1_AVCPublicVars.AVC5_vavCfg0FvAlarmLowerLimit & "," & Mod1_AVCPublicVars.AVC5_vavCfg0FvAlarmUpperLimit _
                           & "," & Mod1_AVCPublicVars.AVC5_vavCfg0FvAlarmEnable & "," & vbCr
                        Dim fvdev As String = "vavCfg=0,fvdev," & Mod1_AVCPublicVars.AVC5_vavCfg0FvDevAlarmInDelay & "," & Mod1_AVCPublicVars.AVC5_vavCfg0FvDevAlarmOutDelay _
                           & "," & Mod1_AVCPublicVars.AVC5_vavCfg0FvDevAlarmLowerLimit & "," & Mod1_AVCPublicVars.AVC5_vavCfg0FvDevAlarmUpperLimit _
                           & "," & Mod1_AVCPublicVars.AVC5_vavCfg0FvDevAlarmEnable & "," & vbCr

                        ' The enable field is read from the member as it is spelled,
                        ' SashPositinAlarmEnable.
                        Dim sashalrm As String = "vavCfg=0,sashalrm," & Mod1_AVCPublicVars.AVC5_vavCfg0SashPositionAlarmIndelay & "," & Mod1_AVCPublicVars.AVC5_vavCfg0SashPositionAlarmOutDelay _
                            & "," & Mod1_AVCPublicVars.AVC5_vavCfg0SashPositionAlarmLowerLimit & "," & Mod1_AVCPublicVars.AVC5_vavCfg0SashPositionAlarmUpperLimit _
                            & "," & Mod1_AVCPublicVars.AVC5_vavCfg0SashPositinAlarmEnable & "," & vbCr

                        ' The first argument is the key without a space ("vavCfg=0"). The reply is
                        ' not taken from the return value; the wait below reads ResponceString
                        ' instead.
                        frmCommunications.PollData("vavCfg=0", setpoint)
                        ' Marks the line as already sent, so the generic send at the end of the
                        ' pass is skipped and Response is reset there for the next line.
                        Response = True
                        'Wait until know response
                        System.Threading.Thread.Sleep(Mod1_PublicVars.SleepX)
                        ' Must be reset before every wait, or a True left over from the previous
                        ' command would skip the loop entirely.
                        KPResponse = False
                        StartTime = Now
                        ' The loop has no pause of its own. It rechecks the shared ResponceString
                        ' on every pass until the text appears or the time limit passes.
                        Do Until KPResponse
                            ' Only for this first sub-command the match text has no trailing
                            ' comma. The five later waits for channel 0 look for "vavCfg= 0,".
                            If InStr(Mod1_PublicVars.ResponceString, "vavCfg= 0") Then KPResponse = True
                            ' DateDiff in seconds counts whole-second boundaries crossed, not
                            ' elapsed time: from 10:00:00.900 to 10:00:01.100 it gives 1. With
                            ' TotalWaitSeconds at 5, the wait ends once the count reaches 6.
                            Dim temp1 As Object = DateDiff(DateInterval.Second, StartTime, Now())
                            If temp1 > Mod1_PublicVars.TotalWaitSeconds Then
                                ReadResponce = Mod1_PublicVars.ResponceString
                                ' On this timeout path the file is closed and SleepX restored, but
                                ' the dialog form is not closed.
                                openMessageForm("Communications Error. Please verify AVC USB Comm Port is connected.", PublicMessageOptions.CRITICAL, "") 'No device response after # of tries, close
                                FileClose(2)
                                frmSaveLoadConfigurationFile.UseWaitCursor = False
                                Mod1_PublicVars.SleepX = tempSleepX
                                Exit Sub
                            End If
                        Loop 'Response
                        ' Both external bars step once per sub-command, so a fully sent vavCfg
                        ' line moves each of them six steps. The guard stops at Maximum.
                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then frmAVC_System.DiskProgressBar.PerformStep()
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        '------------------------------cfmalrm
                        KPResponse = False
                        ' Sent only after the set command has been echoed, so the six sub-commands
                        ' always go out in the order set, cfmalrm, cfmdev, fvalrm, fvdev,
                        ' sashalrm, one at a time.
                        frmCommunications.PollData("vavCfg=0", cfmalrm)
                        Response = True
                        'Wait until know response
                        System.Threading.Thread.Sleep(Mod1_PublicVars.SleepX)
                        StartTime = Now
                        Do Until KPResponse
                            If InStr(Mod1_PublicVars.ResponceString, "vavCfg= 0,") Then KPResponse = True
                            Dim temp1 As Object = DateDiff(DateInterval.Second, StartTime, Now())
                            If temp1 > Mod1_PublicVars.TotalWaitSeconds Then
                                ReadResponce = Mod1_PublicVars.ResponceString
                                openMessageForm("Communications Error. Please verify AVC USB Comm Port is connected.", PublicMessageOptions.CRITICAL, "") 'No device response after # of tries, close
                                FileClose(2)
                                frmSaveLoadConfigurationFile.UseWaitCursor = False
                                Mod1_PublicVars.SleepX = tempSleepX
                                Exit Sub
                            End If
                        Loop 'Response
                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then frmAVC_System.DiskProgressBar.PerformStep()
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        '---------------------------------------cfmdev

                        KPResponse = False
                        ' Same send, sleep, wait and step pattern as above. Each command gets its
                        ' own full TotalWaitSeconds window, counted from its own StartTime.
                        frmCommunications.PollData("vavCfg=0", cfmdev)
                        Response = True
                        'Wait until know response
                        System.Threading.Thread.Sleep(Mod1_PublicVars.SleepX)
                        StartTime = Now
                        Do Until KPResponse
                            If InStr(Mod1_PublicVars.ResponceString, "vavCfg= 0,") Then KPResponse = True
                            Dim temp1 As Object = DateDiff(DateInterval.Second, StartTime, Now())
                            If temp1 > Mod1_PublicVars.TotalWaitSeconds Then
                                ReadResponce = Mod1_PublicVars.ResponceString
                                openMessageForm("Communications Error. Please verify AVC USB Comm Port is connected.", PublicMessageOptions.CRITICAL, "") 'No device response after # of tries, close
                                FileClose(2)
                                frmSaveLoadConfigurationFile.UseWaitCursor = False
                                Mod1_PublicVars.SleepX = tempSleepX
                                Exit Sub
                            End If
                        Loop 'Response
                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then frmAVC_System.DiskProgressBar.PerformStep()
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        '--------------------------------------------------fvalrm
                        KPResponse = False
                        ' Fourth of the six channel 0 commands. A timeout here leaves the first
                        ' three already applied on the device.
                        frmCommunications.PollData("vavCfg=0", fvalrm)
                        Response = True
                        'Wait until know response
                        System.Threading.Thread.Sleep(Mod1_PublicVars.SleepX)
                        StartTime = Now
                        Do Until KPResponse
                            If InStr(Mod1_PublicVars.ResponceString, "vavCfg= 0,") Then KPResponse = True
                            Dim temp1 As Object = DateDiff(DateInterval.Second, StartTime, Now())
                            If temp1 > Mod1_PublicVars.TotalWaitSeconds Then
                                ReadResponce = Mod1_PublicVars.ResponceString
                                openMessageForm("Communications Error. Please verify AVC USB Comm Port is connected.", PublicMessageOptions.CRITICAL, "") 'No device response after # of tries, close
                                FileClose(2)
                                frmSaveLoadConfigurationFile.UseWaitCursor = False
                                Mod1_PublicVars.SleepX = tempSleepX
                                Exit Sub
                            End If
                        Loop 'Response
                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then frmAVC_System.DiskProgressBar.PerformStep()
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()

                        KPResponse = False
                        ' Fifth command, with the same timeout handling and the same substring
                        ' match on "vavCfg= 0,".
                        frmCommunications.PollData("vavCfg=0", fvdev)
                        Response = True
                        'Wait until know response
                        System.Threading.Thread.Sleep(Mod1_PublicVars.SleepX)
                        StartTime = Now
                        Do Until KPResponse
                            If InStr(Mod1_PublicVars.ResponceString, "vavCfg= 0,") Then KPResponse = True
                            Dim temp1 As Object = DateDiff(DateInterval.Second, StartTime, Now())
                            If temp1 > Mod1_PublicVars.TotalWaitSeconds Then
                                ReadResponce = Mod1_PublicVars.ResponceString
                                openMessageForm("Communications Error. Please verify AVC USB Comm Port is connected.", PublicMessageOptions.CRITICAL, "") 'No device response after # of tries, close
                                FileClose(2)
                                frmSaveLoadConfigurationFile.UseWaitCursor = False
                                Mod1_PublicVars.SleepX = tempSleepX
                                Exit Sub
                            End If
                        Loop 'Response
                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then frmAVC_System.DiskProgressBar.PerformStep()
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()

                        KPResponse = False
                        ' Last of the six channel 0 commands. After its echo the pass goes on to
                        ' the channel 1, 2 and 3 tests, and then to the Response check.
                        frmCommunications.PollData("vavCfg=0", sashalrm)
                        Response = True
                        'Wait until know response
                        System.Threading.Thread.Sleep(Mod1_PublicVars.SleepX)
                        StartTime = Now
                        Do Until KPResponse
                            If InStr(Mod1_PublicVars.ResponceString, "vavCfg= 0,") Then KPResponse = True
                            Dim temp1 As Object = DateDiff(DateInterval.Second, StartTime, Now())
                            If temp1 > Mod1_PublicVars.TotalWaitSeconds Then
                                ReadResponce = Mod1_PublicVars.ResponceString
                                openMessageForm("Communications Error. Please verify AVC USB Comm Port is connected.", PublicMessageOptions.CRITICAL, "") 'No device response after # of tries, close
                                FileClose(2)
                                frmSaveLoadConfigurationFile.UseWaitCursor = False
                                Mod1_PublicVars.SleepX = tempSleepX
                                Exit Sub
                            End If
                        Loop 'Response
                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then frmAVC_System.DiskProgressBar.PerformStep()
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                    Else
                        ' Firmware outside the range: the vavCfg line is replaced so the generic
                        ' path sends "eSn=" as both the command and the echo key, and the original
                        ' vavCfg settings are not written. The rewritten text also fails the later
                        ' vavCfg tests.
                        inString = "eSn="
                        ValueString = "eSn="
                    End If
                End If
                'vavCfg=1
                If InStr(inString, "vavCfg= 1") Then
                    ' Same inclusive firmware range test as for channel 0; each channel repeats it
                    ' on its own.
                    If ((Val(Mod1_AVCPublicVars.FirmwareLevelTest) >= Mod1_AVCPublicVars.AVC5_FirmwareLevelFHMStart) And
                                                           (Val(Mod1_AVCPublicVars.FirmwareLevelTest) <= Mod1_AVCPublicVars.AVC5_FirmwareLevelFHMEnd)) Then

                        ' Runs on the line before the channel 1 command strings read the
                        ' AVC5_vavCfg1 values.
                        Mod8_AVCPublicFunctions.ParsesData(inString)
                        Dim setpoint As String = "vavCfg=1,set," & Mod1_AVCPublicVars.AVC5_vavCfg1Setpoint & "," & Mod1_AVCPublicVars.AVC5_vavCfg1CfmMinVol _
                            & "," & Mod1_AVCPublicVars.AVC5_vavCfg1CfmMaxVol & "," & vbCr
                        Dim cfmalrm As String = "vavCfg=1,cfmalrm," & Mod1_AVCPublicVars.AVC5_vavCfg1CfmAlarmInDelay & "," & Mod1_AVCPublicVars.AVC5_vavCfg1CfmAlarmOutDelay &
                       "," & Mod1_AVCPublicVars.AVC5_vavCfg1CfmAlarmLowerLimit & "," & Mod1_AVCPublicVars.AVC5_vavCfg1CfmAlarmUpperLimit &
                       "," & Mod1_AVCPublicVars.AVC5_vavCfg1CfmAlarmEnable & "," & vbCr
                        Dim cfmdev As String = "vavCfg=1,cfmdev," & Mod1_AVCPublicVars.AVC5_vavCfg1CfmDevAlarmInDelay & "," & Mod1_AVCPublicVars.AVC5_vavCfg1CfmDevAlarmOutDelay _
                            & "," & Mod1_AVCPublicVars.AVC5_vavCfg1CfmDevAlarmLowerLimit & "," & Mod1_AVCPublicVars.AVC5_vavCfg1CfmDevAlarmUpperLimit _
                            & "," & Mod1_AVCPublicVars.AVC5_vavCfg1CfmDevAlarmEnable & "," & vbCr
                        Dim fvalrm As String = "vavCfg=1,fvalrm," & Mod1_AVCPublicVars.AVC5_vavCfg1FvAlarmInDelay & "," & Mod1_AVCPublicVars.AVC5_vavCfg1FvAlarmOutDelay _
                           & "," & Mod1_AVCPublicVars.AVC5_vavCfg1FvAlarmLowerLimit & "," & Mod1_AVCPublicVars.AVC5_vavCfg1FvAlarmUpperLimit _
                           & "," & Mod1_AVCPublicVars.AVC5_vavCfg1FvAlarmEnable & "," & vbCr
                        Dim fvdev As String = "vavCfg=1,fvdev," & Mod1_AVCPublicVars.AVC5_vavCfg1FvDevAlarmInDelay & "," & Mod1_AVCPublicVars.AVC5_vavCfg1FvDevAlarmOutDelay _
                           & "," & Mod1_AVCPublicVars.AVC5_vavCfg1FvDevAlarmLowerLimit & "," & Mod1_AVCPublicVars.AVC5_vavCfg1FvDevAlarmUpperLimit _
                           & "," & Mod1_AVCPublicVars.AVC5_vavCfg1FvDevAlarmEnable & "," & vbCr

                        Dim sashalrm As String = "vavCfg=1,sashalrm," & Mod1_AVCPublicVars.AVC5_vavCfg1SashPositionAlarmIndelay & "," & Mod1_AVCPublicVars.AVC5_vavCfg1SashPositionAlarmOutDelay _
                            & "," & Mod1_AVCPublicVars.AVC5_vavCfg1SashPositionAlarmLowerLimit & "," & Mod1_AVCPublicVars.AVC5_vavCfg1SashPositionAlarmUpperLimit _
                            & "," & Mod1_AVCPublicVars.AVC5_vavCfg1SashPositinAlarmEnable & "," & vbCr

                        ' Channel 1 uses the same six-command sequence. Unlike channel 0, even its
                        ' first wait looks for the text with a trailing comma, "vavCfg= 1,".
                        frmCommunications.PollData("vavCfg=1", setpoint)
                        Response = True
                        'Wait until know response
                        System.Threading.Thread.Sleep(Mod1_PublicVars.SleepX)
                        KPResponse = False
                        StartTime = Now
                        Do Until KPResponse
                            ' Any reply text containing "vavCfg= 1," ends the wait, whichever of
                            ' the six sub-commands it answers.
                            If InStr(Mod1_PublicVars.ResponceString, "vavCfg= 1,") Then KPResponse = True
                            Dim temp1 As Object = DateDiff(DateInterval.Second, StartTime, Now())
                            If temp1 > Mod1_PublicVars.TotalWaitSeconds Then
                                ReadResponce = Mod1_PublicVars.ResponceString
                                openMessageForm("Communications Error. Please verify AVC USB Comm Port is connected.", PublicMessageOptions.CRITICAL, "") 'No device response after # of tries, close
                                FileClose(2)
                                frmSaveLoadConfigurationFile.UseWaitCursor = False
                                Mod1_PublicVars.SleepX = tempSleepX
                                Exit Sub
                            End If
                        Loop 'Response
                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then frmAVC_System.DiskProgressBar.PerformStep()
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        '------------------------------cfmalrm
                        KPResponse = False
                        ' Second channel 1 command, sent only after the set command's echo or not
                        ' at all if that wait timed out.
                        frmCommunications.PollData("vavCfg=1", cfmalrm)
                        Response = True
                        'Wait until know response
                        System.Threading.Thread.Sleep(Mod1_PublicVars.SleepX)
                        StartTime = Now
                        Do Until KPResponse
                            If InStr(Mod1_PublicVars.ResponceString, "vavCfg= 1,") Then KPResponse = True
                            Dim temp1 As Object = DateDiff(DateInterval.Second, StartTime, Now())
                            If temp1 > Mod1_PublicVars.TotalWaitSeconds Then
                                ReadResponce = Mod1_PublicVars.ResponceString
                                openMessageForm("Communications Error. Please verify AVC USB Comm Port is connected.", PublicMessageOptions.CRITICAL, "") 'No device response after # of tries, close
                                FileClose(2)
                                frmSaveLoadConfigurationFile.UseWaitCursor = False
                                Mod1_PublicVars.SleepX = tempSleepX
                                Exit Sub
                            End If
                        Loop 'Response
                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then frmAVC_System.DiskProgressBar.PerformStep()
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        '---------------------------------------cfmdev

                        KPResponse = False
                        ' Third channel 1 command; from here on the pattern matches the channel 0
                        ' block except for the channel number.
                        frmCommunications.PollData("vavCfg=1", cfmdev)
                        Response = True
                        'Wait until know response
                        System.Threading.Thread.Sleep(Mod1_PublicVars.SleepX)
                        StartTime = Now
                        Do Until KPResponse
                            If InStr(Mod1_PublicVars.ResponceString, "vavCfg= 1,") Then KPResponse = True
                            Dim temp1 As Object = DateDiff(DateInterval.Second, StartTime, Now())
                            If temp1 > Mod1_PublicVars.TotalWaitSeconds Then
                                ReadResponce = Mod1_PublicVars.ResponceString
                                openMessageForm("Communications Error. Please verify AVC USB Comm Port is connected.", PublicMessageOptions.CRITICAL, "") 'No device response after # of tries, close
                                FileClose(2)
                                frmSaveLoadConfigurationFile.UseWaitCursor = False
                                Mod1_PublicVars.SleepX = tempSleepX
                                Exit Sub
                            End If
                        Loop 'Response
                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then frmAVC_System.DiskProgressBar.PerformStep()
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        '--------------------------------------------------fvalrm
                        KPResponse = False
                        ' Fourth channel 1 command, again with its own timer and the two guarded
                        ' progress steps after the echo.
                        frmCommunications.PollData("vavCfg=1", fvalrm)
                        Response = True
                        'Wait until know response
                        System.Threading.Thread.Sleep(Mod1_PublicVars.SleepX)
                        StartTime = Now
                        Do Until KPResponse
                            If InStr(Mod1_PublicVars.ResponceString, "vavCfg= 1,") Then KPResponse = True
                            Dim temp1 As Object = DateDiff(DateInterval.Second, StartTime, Now())
                            If temp1 > Mod1_PublicVars.TotalWaitSeconds Then
                                ReadResponce = Mod1_PublicVars.ResponceString
                                openMessageForm("Communications Error. Please verify AVC USB Comm Port is connected.", PublicMessageOptions.CRITICAL, "") 'No device response after # of tries, close
                                FileClose(2)
                                frmSaveLoadConfigurationFile.UseWaitCursor = False
                                Mod1_PublicVars.SleepX = tempSleepX
                                Exit Sub
                            End If
                        Loop 'Response
                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then frmAVC_System.DiskProgressBar.PerformStep()
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()

                        KPResponse = False
                        ' Fifth channel 1 command; a timeout here ends the whole load with file 2
                        ' closed.
                        frmCommunications.PollData("vavCfg=1", fvdev)
                        Response = True
                        'Wait until know response
                        System.Threading.Thread.Sleep(Mod1_PublicVars.SleepX)
                        StartTime = Now
                        Do Until KPResponse
                            If InStr(Mod1_PublicVars.ResponceString, "vavCfg= 1,") Then KPResponse = True
                            Dim temp1 As Object = DateDiff(DateInterval.Second, StartTime, Now())
                            If temp1 > Mod1_PublicVars.TotalWaitSeconds Then
                                ReadResponce = Mod1_PublicVars.ResponceString
                                openMessageForm("Communications Error. Please verify AVC USB Comm Port is connected.", PublicMessageOptions.CRITICAL, "") 'No device response after # of tries, close
                                FileClose(2)
                                frmSaveLoadConfigurationFile.UseWaitCursor = False
                                Mod1_PublicVars.SleepX = tempSleepX
                                Exit Sub
                            End If
                        Loop 'Response
                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then frmAVC_System.DiskProgressBar.PerformStep()
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()

                        KPResponse = False
                        ' Last channel 1 command. After its echo the progress bars have advanced
                        ' six steps for this line.
                        frmCommunications.PollData("vavCfg=1", sashalrm)
                        Response = True
                        'Wait until know response
                        System.Threading.Thread.Sleep(Mod1_PublicVars.SleepX)
                        StartTime = Now
                        Do Until KPResponse
                            If InStr(Mod1_PublicVars.ResponceString, "vavCfg= 1,") Then KPResponse = True
                            Dim temp1 As Object = DateDiff(DateInterval.Second, StartTime, Now())
                            If temp1 > Mod1_PublicVars.TotalWaitSeconds Then
                                ReadResponce = Mod1_PublicVars.ResponceString
                                openMessageForm("Communications Error. Please verify AVC USB Comm Port is connected.", PublicMessageOptions.CRITICAL, "") 'No device response after # of tries, close
                                FileClose(2)
                                frmSaveLoadConfigurationFile.UseWaitCursor = False
                                Mod1_PublicVars.SleepX = tempSleepX
                                Exit Sub
                            End If
                        Loop 'Response
                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then frmAVC_System.DiskProgressBar.PerformStep()
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                    Else
                        ' Firmware outside the range: the channel 1 line is replaced by "eSn=" for
                        ' the generic path, the same as for channel 0.
                        inString = "eSn="
                        ValueString = "eSn="
                    End If
                End If
                'vavCfg=2
                If InStr(inString, "vavCfg= 2") Then
                    ' Inclusive firmware range test for channel 2.
                    If ((Val(Mod1_AVCPublicVars.FirmwareLevelTest) >= Mod1_AVCPublicVars.AVC5_FirmwareLevelFHMStart) And
                                                          (Val(Mod1_AVCPublicVars.FirmwareLevelTest) <= Mod1_AVCPublicVars.AVC5_FirmwareLevelFHMEnd)) Then

                        ' Runs on the line before the channel 2 strings read the AVC5_vavCfg2
                        ' values.
                        Mod8_AVCPublicFunctions.ParsesData(inString)
                        Dim setpoint As String = "vavCfg=2,set," & Mod1_AVCPublicVars.AVC5_vavCfg2Setpoint & "," & Mod1_AVCPublicVars.AVC5_vavCfg2CfmMinVol _
                            & "," & Mod1_AVCPublicVars.AVC5_vavCfg2CfmMaxVol & "," & vbCr
                        Dim cfmalrm As String = "vavCfg=2,cfmalrm," & Mod1_AVCPublicVars.AVC5_vavCfg2CfmAlarmInDelay & "," & Mod1_AVCPublicVars.AVC5_vavCfg2CfmAlarmOutDelay &
                       "," & Mod1_AVCPublicVars.AVC5_vavCfg2CfmAlarmLowerLimit & "," & Mod1_AVCPublicVars.AVC5_vavCfg2CfmAlarmUpperLimit &
                       "," & Mod1_AVCPublicVars.AVC5_vavCfg2CfmAlarmEnable & "," & vbCr
                        Dim cfmdev As String = "vavCfg=2,cfmdev," & Mod1_AVCPublicVars.AVC5_vavCfg2CfmDevAlarmInDelay & "," & Mod1_AVCPublicVars.AVC5_vavCfg2CfmDevAlarmOutDelay _
                            & "," & Mod1_AVCPublicVars.AVC5_vavCfg2CfmDevAlarmLowerLimit & "," & Mod1_AVCPublicVars.AVC5_vavCfg2CfmDevAlarmUpperLimit _
                            & "," & Mod1_AVCPublicVars.AVC5_vavCfg2CfmDevAlarmEnable & "," & vbCr
                        Dim fvalrm As String = "vavCfg=2,fvalrm," & Mod1_AVCPublicVars.AVC5_vavCfg2FvAlarmInDelay & "," & Mod1_AVCPublicVars.AVC5_vavCfg2FvAlarmOutDelay _
                           & "," & Mod1_AVCPublicVars.AVC5_vavCfg2FvAlarmLowerLimit & "," & Mod1_AVCPublicVars.AVC5_vavCfg2FvAlarmUpperLimit _
                           & "," & Mod1_AVCPublicVars.AVC5_vavCfg2FvAlarmEnable & "," & vbCr
                        Dim fvdev As String = "vavCfg=2,fvdev," & Mod1_AVCPublicVars.AVC5_vavCfg2FvDevAlarmInDelay & "," & Mod1_AVCPublicVars.AVC5_vavCfg2FvDevAlarmOutDelay _
                           & "," & Mod1_AVCPublicVars.AVC5_vavCfg2FvDevAlarmLowerLimit & "," & Mod1_AVCPublicVars.AVC5_vavCfg2FvDevAlarmUpperLimit _
                           & "," & Mod1_AVCPublicVars.AVC5_vavCfg2FvDevAlarmEnable & "," & vbCr

                        Dim sashalrm As String = "vavCfg=2,sashalrm," & Mod1_AVCPublicVars.AVC5_vavCfg2SashPositionAlarmIndelay & "," & Mod1_AVCPublicVars.AVC5_vavCfg2SashPositionAlarmOutDelay _
                            & "," & Mod1_AVCPublicVars.AVC5_vavCfg2SashPositionAlarmLowerLimit & "," & Mod1_AVCPublicVars.AVC5_vavCfg2SashPositionAlarmUpperLimit _
                            & "," & Mod1_AVCPublicVars.AVC5_vavCfg2SashPositinAlarmEnable & "," & vbCr

                        ' Channel 2 sequence. Its waits all match "vavCfg= 2,", including the
                        ' first one.
                        frmCommunications.PollData("vavCfg=2", setpoint)
                        Response = True
                        'Wait until know response
                        System.Threading.Thread.Sleep(Mod1_PublicVars.SleepX)
                        KPResponse = False
                        StartTime = Now
                        Do Until KPResponse
                            If InStr(Mod1_PublicVars.ResponceString, "vavCfg= 2,") Then KPResponse = True
                            Dim temp1 As Object = DateDiff(DateInterval.Second, StartTime, Now())
                            If temp1 > Mod1_PublicVars.TotalWaitSeconds Then
                                ReadResponce = Mod1_PublicVars.ResponceString
                                openMessageForm("Communications Error. Please verify AVC USB Comm Port is connected.", PublicMessageOptions.CRITICAL, "") 'No device response after # of tries, close
                                FileClose(2)
                                frmSaveLoadConfigurationFile.UseWaitCursor = False
                                Mod1_PublicVars.SleepX = tempSleepX
                                Exit Sub
                            End If
                        Loop 'Response
                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then frmAVC_System.DiskProgressBar.PerformStep()
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        '------------------------------cfmalrm
                        KPResponse = False
                        ' Second channel 2 command, issued only after the first is echoed.
                        frmCommunications.PollData("vavCfg=2", cfmalrm)
                        Response = True
                        'Wait until know response
                        System.Threading.Thread.Sleep(Mod1_PublicVars.SleepX)
                        StartTime = Now
                        Do Until KPResponse
                            If InStr(Mod1_PublicVars.ResponceString, "vavCfg= 2,") Then KPResponse = True
                            Dim temp1 As Object = DateDiff(DateInterval.Second, StartTime, Now())
                            If temp1 > Mod1_PublicVars.TotalWaitSeconds Then
                                ReadResponce = Mod1_PublicVars.ResponceString
                                openMessageForm("Communications Error. Please verify AVC USB Comm Port is connected.", PublicMessageOptions.CRITICAL, "") 'No device response after # of tries, close
                                FileClose(2)
                                frmSaveLoadConfigurationFile.UseWaitCursor = False
                                Mod1_PublicVars.SleepX = tempSleepX
                                Exit Sub
                            End If
                        Loop 'Response
                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then frmAVC_System.DiskProgressBar.PerformStep()
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        '---------------------------------------cfmdev

                        KPResponse = False
                        ' Third channel 2 command, following the same send, sleep and wait steps.
                        frmCommunications.PollData("vavCfg=2", cfmdev)
                        Response = True
                        'Wait until know response
                        System.Threading.Thread.Sleep(Mod1_PublicVars.SleepX)
                        StartTime = Now
                        Do Until KPResponse
                            If InStr(Mod1_PublicVars.ResponceString, "vavCfg= 2,") Then KPResponse = True
                            Dim temp1 As Object = DateDiff(DateInterval.Second, StartTime, Now())
                            If temp1 > Mod1_PublicVars.TotalWaitSeconds Then
                                ReadResponce = Mod1_PublicVars.ResponceString
                                openMessageForm("Communications Error. Please verify AVC USB Comm Port is connected.", PublicMessageOptions.CRITICAL, "") 'No device response after # of tries, close
                                FileClose(2)
                                frmSaveLoadConfigurationFile.UseWaitCursor = False
                                Mod1_PublicVars.SleepX = tempSleepX
                                Exit Sub
                            End If
                        Loop 'Response
                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then frmAVC_System.DiskProgressBar.PerformStep()
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        '--------------------------------------------------fvalrm
                        KPResponse = False
                        ' Fourth channel 2 command.
                        frmCommunications.PollData("vavCfg=2", fvalrm)
                        Response = True
                        'Wait until know response
                        System.Threading.Thread.Sleep(Mod1_PublicVars.SleepX)
                        StartTime = Now
                        Do Until KPResponse
                            If InStr(Mod1_PublicVars.ResponceString, "vavCfg= 2,") Then KPResponse = True
                            Dim temp1 As Object = DateDiff(DateInterval.Second, StartTime, Now())
                            If temp1 > Mod1_PublicVars.TotalWaitSeconds Then
                                ReadResponce = Mod1_PublicVars.ResponceString
                                openMessageForm("Communications Error. Please verify AVC USB Comm Port is connected.", PublicMessageOptions.CRITICAL, "") 'No device response after # of tries, close
                                FileClose(2)
                                frmSaveLoadConfigurationFile.UseWaitCursor = False
                                Mod1_PublicVars.SleepX = tempSleepX
                                Exit Sub
                            End If
                        Loop 'Response
                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then frmAVC_System.DiskProgressBar.PerformStep()
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()

                        KPResponse = False
                        ' Fifth channel 2 command.
                        frmCommunications.PollData("vavCfg=2", fvdev)
                        Response = True
                        'Wait until know response
                        System.Threading.Thread.Sleep(Mod1_PublicVars.SleepX)
                        StartTime = Now
                        Do Until KPResponse
                            If InStr(Mod1_PublicVars.ResponceString, "vavCfg= 2,") Then KPResponse = True
                            Dim temp1 As Object = DateDiff(DateInterval.Second, StartTime, Now())
                            If temp1 > Mod1_PublicVars.TotalWaitSeconds Then
                                ReadResponce = Mod1_PublicVars.ResponceString
                                openMessageForm("Communications Error. Please verify AVC USB Comm Port is connected.", PublicMessageOptions.CRITICAL, "") 'No device response after # of tries, close
                                FileClose(2)
                                frmSaveLoadConfigurationFile.UseWaitCursor = False
                                Mod1_PublicVars.SleepX = tempSleepX
                                Exit Sub
                            End If
                        Loop 'Response
                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then frmAVC_System.DiskProgressBar.PerformStep()
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()

                        KPResponse = False
                        ' Last channel 2 command; the progress bars step for the sixth time for
                        ' this line after its echo.
                        frmCommunications.PollData("vavCfg=2", sashalrm)
                        Response = True
                        'Wait until know response
                        System.Threading.Thread.Sleep(Mod1_PublicVars.SleepX)
                        StartTime = Now
                        Do Until KPResponse
                            If InStr(Mod1_PublicVars.ResponceString, "vavCfg= 2,") Then KPResponse = True
                            Dim temp1 As Object = DateDiff(DateInterval.Second, StartTime, Now())
                            If temp1 > Mod1_PublicVars.TotalWaitSeconds Then
                                ReadResponce = Mod1_PublicVars.ResponceString
                                openMessageForm("Communications Error. Please verify AVC USB Comm Port is connected.", PublicMessageOptions.CRITICAL, "") 'No device response after # of tries, close
                                FileClose(2)
                                frmSaveLoadConfigurationFile.UseWaitCursor = False
                                Mod1_PublicVars.SleepX = tempSleepX
                                Exit Sub
                            End If
                        Loop 'Response
                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then frmAVC_System.DiskProgressBar.PerformStep()
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                    Else
                        ' Firmware outside the range: the channel 2 line is sent as "eSn=" by the
                        ' generic path instead.
                        inString = "eSn="
                        ValueString = "eSn="
                    End If
                End If
                'vavCfg=3

                If InStr(inString, "vavCfg= 3") Then
                    ' Inclusive firmware range test for channel 3, the last of the four channels
                    ' handled.
                    If ((Val(Mod1_AVCPublicVars.FirmwareLevelTest) >= Mod1_AVCPublicVars.AVC5_FirmwareLevelFHMStart) And
                                                          (Val(Mod1_AVCPublicVars.FirmwareLevelTest) <= Mod1_AVCPublicVars.AVC5_FirmwareLevelFHMEnd)) Then

                        ' Runs on the line before the channel 3 strings read the AVC5_vavCfg3
                        ' values.
                        Mod8_AVCPublicFunctions.ParsesData(inString)
                        Dim setpoint As String = "vavCfg=3,set," & Mod1_AVCPublicVars.AVC5_vavCfg3Setpoint & "," & Mod1_AVCPublicVars.AVC5_vavCfg3CfmMinVol _
                            & "," & Mod1_AVCPublicVars.AVC5_vavCfg3CfmMaxVol & "," & vbCr
                        Dim cfmalrm As String = "vavCfg=3,cfmalrm," & Mod1_AVCPublicVars.AVC5_vavCfg3CfmAlarmInDelay & "," & Mod1_AVCPublicVars.AVC5_vavCfg3CfmAlarmOutDelay &
                       "," & Mod1_AVCPublicVars.AVC5_vavCfg3CfmAlarmLowerLimit & "," & Mod1_AVCPublicVars.AVC5_vavCfg3CfmAlarmUpperLimit &
                       "," & Mod1_AVCPublicVars.AVC5_vavCfg3CfmAlarmEnable & "," & vbCr
                        Dim cfmdev As String = "vavCfg=3,cfmdev," & Mod1_AVCPublicVars.AVC5_vavCfg3CfmDevAlarmInDelay & "," & Mod1_AVCPublicVars.AVC5_vavCfg3CfmDevAlarmOutDelay _
                            & "," & Mod1_AVCPublicVars.AVC5_vavCfg3CfmDevAlarmLowerLimit & "," & Mod1_AVCPublicVars.AVC5_vavCfg3CfmDevAlarmUpperLimit _
                            & "," & Mod1_AVCPublicVars.AVC5_vavCfg3CfmDevAlarmEnable & "," & vbCr
                        Dim fvalrm As String = "vavCfg=3,fvalrm," & Mod1_AVCPublicVars.AVC5_vavCfg3FvAlarmInDelay & "," & Mod1_AVCPublicVars.AVC5_vavCfg3FvAlarmOutDelay _
                           & "," & Mod1_AVCPublicVars.AVC5_vavCfg3FvAlarmLowerLimit & "," & Mod1_AVCPublicVars.AVC5_vavCfg3FvAlarmUpperLimit _
                           & "," & Mod1_AVCPublicVars.AVC5_vavCfg3FvAlarmEnable & "," & vbCr
                        Dim fvdev As String = "vavCfg=3,fvdev," & Mod1_AVCPublicVars.AVC5_vavCfg3FvDevAlarmInDelay & "," & Mod1_AVCPublicVars.AVC5_vavCfg3FvDevAlarmOutDelay _
                           & "," & Mod1_AVCPublicVars.AVC5_vavCfg3FvDevAlarmLowerLimit & "," & Mod1_AVCPublicVars.AVC5_vavCfg3FvDevAlarmUpperLimit _
                           & "," & Mod1_AVCPublicVars.AVC5_vavCfg3FvDevAlarmEnable & "," & vbCr

                        Dim sashalrm As String = "vavCfg=3,sashalrm," & Mod1_AVCPublicVars.AVC5_vavCfg3SashPositionAlarmIndelay & "," & Mod1_AVCPublicVars.AVC5_vavCfg3SashPositionAlarmOutDelay _
                            & "," & Mod1_AVCPublicVars.AVC5_vavCfg3SashPositionAlarmLowerLimit & "," & Mod1_AVCPublicVars.AVC5_vavCfg3SashPositionAlarmUpperLimit _
                            & "," & Mod1_AVCPublicVars.AVC5_vavCfg3SashPositinAlarmEnable & "," & vbCr

                        ' Channel 3 sequence, matching "vavCfg= 3," in each of its six waits.
                        frmCommunications.PollData("vavCfg=3", setpoint)
                        Response = True
                        'Wait until know response
                        System.Threading.Thread.Sleep(Mod1_PublicVars.SleepX)
                        KPResponse = False
                        StartTime = Now
                        Do Until KPResponse
                            If InStr(Mod1_PublicVars.ResponceString, "vavCfg= 3,") Then KPResponse = True
                            Dim temp1 As Object = DateDiff(DateInterval.Second, StartTime, Now())
                            If temp1 > Mod1_PublicVars.TotalWaitSeconds Then
                                ReadResponce = Mod1_PublicVars.ResponceString
                                openMessageForm("Communications Error. Please verify AVC USB Comm Port is connected.", PublicMessageOptions.CRITICAL, "") 'No device response after # of tries, close
                                FileClose(2)
                                frmSaveLoadConfigurationFile.UseWaitCursor = False
                                Mod1_PublicVars.SleepX = tempSleepX
                                Exit Sub
                            End If
                        Loop 'Response
                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then frmAVC_System.DiskProgressBar.PerformStep()
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        '------------------------------cfmalrm
                        KPResponse = False
                        ' Second channel 3 command.
                        frmCommunications.PollData("vavCfg=3", cfmalrm)
                        Response = True
                        'Wait until know response
                        System.Threading.Thread.Sleep(Mod1_PublicVars.SleepX)
                        StartTime = Now
                        Do Until KPResponse
                            If InStr(Mod1_PublicVars.ResponceString, "vavCfg= 3,") Then KPResponse = True
                            Dim temp1 As Object = DateDiff(DateInterval.Second, StartTime, Now())
                            If temp1 > Mod1_PublicVars.TotalWaitSeconds Then
                                ReadResponce = Mod1_PublicVars.ResponceString
                                openMessageForm("Communications Error. Please verify AVC USB Comm Port is connected.", PublicMessageOptions.CRITICAL, "") 'No device response after # of tries, close
                                FileClose(2)
                                frmSaveLoadConfigurationFile.UseWaitCursor = False
                                Mod1_PublicVars.SleepX = tempSleepX
                                Exit Sub
                            End If
                        Loop 'Response
                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then frmAVC_System.DiskProgressBar.PerformStep()
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        '---------------------------------------cfmdev

                        KPResponse = False
                        ' Third channel 3 command.
                        frmCommunications.PollData("vavCfg=3", cfmdev)
                        Response = True
                        'Wait until know response
                        System.Threading.Thread.Sleep(Mod1_PublicVars.SleepX)
                        StartTime = Now
                        Do Until KPResponse
                            If InStr(Mod1_PublicVars.ResponceString, "vavCfg= 3,") Then KPResponse = True
                            Dim temp1 As Object = DateDiff(DateInterval.Second, StartTime, Now())
                            If temp1 > Mod1_PublicVars.TotalWaitSeconds Then
                                ReadResponce = Mod1_PublicVars.ResponceString
                                openMessageForm("Communications Error. Please verify AVC USB Comm Port is connected.", PublicMessageOptions.CRITICAL, "") 'No device response after # of tries, close
                                FileClose(2)
                                frmSaveLoadConfigurationFile.UseWaitCursor = False
                                Mod1_PublicVars.SleepX = tempSleepX
                                Exit Sub
                            End If
                        Loop 'Response
                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then frmAVC_System.DiskProgressBar.PerformStep()
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                        '--------------------------------------------------fvalrm
                        KPResponse = False
                        ' Fourth channel 3 command.
                        frmCommunications.PollData("vavCfg=3", fvalrm)
                        Response = True
                        'Wait until know response
                        System.Threading.Thread.Sleep(Mod1_PublicVars.SleepX)
                        StartTime = Now
                        Do Until KPResponse
                            If InStr(Mod1_PublicVars.ResponceString, "vavCfg= 3,") Then KPResponse = True
                            Dim temp1 As Object = DateDiff(DateInterval.Second, StartTime, Now())
                            If temp1 > Mod1_PublicVars.TotalWaitSeconds Then
                                ReadResponce = Mod1_PublicVars.ResponceString
                                openMessageForm("Communications Error. Please verify AVC USB Comm Port is connected.", PublicMessageOptions.CRITICAL, "") 'No device response after # of tries, close
                                FileClose(2)
                                frmSaveLoadConfigurationFile.UseWaitCursor = False
                                Mod1_PublicVars.SleepX = tempSleepX
                                Exit Sub
                            End If
                        Loop 'Response
                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then frmAVC_System.DiskProgressBar.PerformStep()
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()

                        KPResponse = False
                        ' Fifth channel 3 command.
                        frmCommunications.PollData("vavCfg=3", fvdev)
                        Response = True
                        'Wait until know response
                        System.Threading.Thread.Sleep(Mod1_PublicVars.SleepX)
                        StartTime = Now
                        Do Until KPResponse
                            If InStr(Mod1_PublicVars.ResponceString, "vavCfg= 3,") Then KPResponse = True
                            Dim temp1 As Object = DateDiff(DateInterval.Second, StartTime, Now())
                            If temp1 > Mod1_PublicVars.TotalWaitSeconds Then
                                ReadResponce = Mod1_PublicVars.ResponceString
                                openMessageForm("Communications Error. Please verify AVC USB Comm Port is connected.", PublicMessageOptions.CRITICAL, "") 'No device response after # of tries, close
                                FileClose(2)
                                frmSaveLoadConfigurationFile.UseWaitCursor = False
                                Mod1_PublicVars.SleepX = tempSleepX
                                Exit Sub
                            End If
                        Loop 'Response
                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then frmAVC_System.DiskProgressBar.PerformStep()
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()

                        KPResponse = False
                        ' Last channel 3 command. Once it is echoed, Response is still True, so
                        ' the generic send below is skipped for this line.
                        frmCommunications.PollData("vavCfg=3", sashalrm)
                        Response = True
                        'Wait until know response
                        System.Threading.Thread.Sleep(Mod1_PublicVars.SleepX)
                        StartTime = Now
                        Do Until KPResponse
                            If InStr(Mod1_PublicVars.ResponceString, "vavCfg= 3,") Then KPResponse = True
                            Dim temp1 As Object = DateDiff(DateInterval.Second, StartTime, Now())
                            If temp1 > Mod1_PublicVars.TotalWaitSeconds Then
                                ReadResponce = Mod1_PublicVars.ResponceString
                                openMessageForm("Communications Error. Please verify AVC USB Comm Port is connected.", PublicMessageOptions.CRITICAL, "") 'No device response after # of tries, close
                                FileClose(2)
                                frmSaveLoadConfigurationFile.UseWaitCursor = False
                                Mod1_PublicVars.SleepX = tempSleepX
                                Exit Sub
                            End If
                        Loop 'Response
                        If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then frmAVC_System.DiskProgressBar.PerformStep()
                        If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                    Else
                        ' Firmware outside the range: the channel 3 line is sent as "eSn=" by the
                        ' generic path instead.
                        inString = "eSn="
                        ValueString = "eSn="
                    End If
                End If
                ' Generic path for every line no vavCfg block has already sent. This includes
                ' lines rewritten to "eSn=" and the first "version" line itself.
                If Response = False Then
                    'need to make sure no nulls get thru
                    If InStr(inString, "flshCnt=") Then
                        ' Lines carrying flshCnt= or bleConfig1= are never written from a file;
                        ' they are turned into an "eSn=" request instead.
                        inString = "eSn="
                        ValueString = "eSn="
                    End If
                    If InStr(inString, "bleConfig1=") Then
                        inString = "eSn="
                        ValueString = "eSn="
                    End If

                    ' Sends the stripped key and the full line. For "eSn = 1234" the call gets
                    ' "eSn=" and "eSn = 1234". The returned reply is kept in data4.
                    Dim data4 = frmCommunications.PollData(ValueString, inString)
                    WaitTicker(10)
                    ' Writing the reply into the shared ResponceString lets the echo wait below
                    ' finish at once when the reply already contains the key.
                    Mod1_PublicVars.ResponceString = data4
                    ' InStr returns a position and the comparison a Boolean, so Or here is nonzero
                    ' when the reply contains "Unknown Command/Key" or is exactly "ERROR".
                    If InStr(data4, "Unknown Command/Key") Or
                        data4 = "ERROR" Then
                        ' The reply is shown as both text and title. The load is not stopped; the
                        ' echo wait below still runs for this line.
                        openMessageForm(data4, PublicMessageOptions.CRITICAL, data4)
                        If Mod1_PublicVars.LogRxErrors = True Then
                            ' Appends one line per rejected command to file 3 in the form
                            ' "<time>_Command: <line>Response: <reply>", with no separator before
                            ' "Response:".
                            PrintLine(3, TimeOfDay & "_" & "Command: " & inString & "Response: " & data4)
                        End If

                    Else
                        ' A reply that is not an error is shown as the tooltip of the version
                        ' button on the communications form.
                        frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_version, data4)
                    End If
                    System.Threading.Thread.Sleep(Mod1_PublicVars.SleepX)
                    KPResponse = False
                    StartTime = Now
                    ' The wait ends when the reply contains the stripped key or equals the whole
                    ' sent line exactly, whichever comes first.
                    Do Until KPResponse
                        If InStr(Mod1_PublicVars.ResponceString, ValueString) Then KPResponse = True
                        If Mod1_PublicVars.ResponceString = inString Then KPResponse = True
                        Dim temp1 As Object = DateDiff(DateInterval.Second, StartTime, Now())
                        If temp1 > Mod1_PublicVars.TotalWaitSeconds Then
                            ReadResponce = Mod1_PublicVars.ResponceString
                            ' Same timeout rule as the vavCfg waits but a different message. The
                            ' dialog form is not closed on this path either.
                            openMessageForm("Communications Timeout. Please verify Device USB Comm Port selected then reconnect.", PublicMessageOptions.CRITICAL, "") 'No device response after # of tries, close
                            FileClose(2)
                            temp1 = 0
                            Mod1_PublicVars.SleepX = tempSleepX
                            frmSaveLoadConfigurationFile.UseWaitCursor = False
                            Exit Sub
                        End If
                    Loop 'Response
                    ' Only this path steps the dialog's own bar, once per generically sent line,
                    ' alongside the two external bars.
                    If frmSaveLoadConfigurationFile.DiskProgressBar.Value < frmSaveLoadConfigurationFile.DiskProgressBar.Maximum Then frmSaveLoadConfigurationFile.DiskProgressBar.PerformStep()
                    If frmAVC_System.DiskProgressBar.Value < frmAVC_System.DiskProgressBar.Maximum Then frmAVC_System.DiskProgressBar.PerformStep()
                    If frmAVC_SelectSetpointInput.ProgressBar1.Value < frmAVC_SelectSetpointInput.ProgressBar1.Maximum Then frmAVC_SelectSetpointInput.ProgressBar1.PerformStep()
                Else
                    ' Reset here so that the next line starts on the generic path unless a vavCfg
                    ' block sends it.
                    Response = False
                End If

                ' EOF is tested only after the current line has been sent, so the last line is
                ' processed before the file is closed. A file read to its end finishes here rather
                ' than through the past-end error.
                If EOF(2) Then
                    FileClose(2)
                    If FlashWrite Then
                        If Val(Mod1_PublicVars.FlashCount) < 9999 Then
                            If frmCommunications.SerialPort1.IsOpen Or Mod1_PublicVars.OffLineMode Then
                                Dim unixData = DateTimeToUnixTimestamp(Now)
                                Mod1_PublicVars.v1 = unixData.ToString
                                Write_mfrDate()
                                Write_flshWrite()
                                flDirty()
                                openMessageForm("Flash Updated")
                            Else
                                openMessageForm("Communications Error")
                            End If
                        Else
                            openMessageForm("The Number Of Transmitter Flash Writes Has Been Exceeded", PublicMessageOptions.CRITICAL, "FLASH WRITES EXCEEDED")
                        End If
                    End If
                    Response = False
                    ' The dialog form is closed before the AVC re-query, so it is gone while
                    ' AVC5QueryAllCalls runs.
                    frmSaveLoadConfigurationFile.UseWaitCursor = False
                    frmSaveLoadConfigurationFile.Close()
                    ' InStr matches any DeviceType containing "AVC", such as AVC2000 or AVC4000;
                    ' GARVIDEX names do not contain it, so those devices skip the re-query.
                    If InStr(Mod1_PublicVars.DeviceType, "AVC") Then
                        AVC5QueryAllCalls()
                        ' A longer tick wait after the re-query, before the success message is
                        ' shown.
                        WaitTicker(100)
                    End If
                    openMessageForm("Configuration Loaded")
                    Response = False
                    Mod1_PublicVars.SleepX = tempSleepX
                    ' Only this successful end of the line loop sets PollForData to True; every
                    ' other exit leaves it as it was.
                    Mod1_PublicVars.PollForData = True
                    Exit Sub
                End If
            Loop
        End If
        ' Reached only after LoadAVC6File returns, since the line loop is left only through its
        ' own Exit Sub statements or the error handler.
        Exit Sub

' Entered for any runtime error after On Error GoTo. SleepX is restored first, whichever error
' occurred.
Locked:
        Mod1_PublicVars.SleepX = tempSleepX
        Select Case Err.Number
            ' 53 is the runtime's file-not-found code, raised by FileOpen. No file is open at that
            ' point, so this case does not call FileClose.
            Case 53 'must generate config file
                openMessageForm("You must first generate a configuration file")
                Mod1_PublicVars.TotalSeconds = 0
                frmSaveLoadConfigurationFile.Close()
                frmSaveLoadConfigurationFile.UseWaitCursor = False
            ' 62 is the runtime's input-past-end code, raised by LineInput when it reads past the
            ' last line. An empty file hits this on its first read, before the version check.
            Case 62 'not enough data in file
                FileClose(2)
                openMessageForm("No Additional Data Found")
                Mod1_PublicVars.TotalSeconds = 0
                frmSaveLoadConfigurationFile.Close()
                frmSaveLoadConfigurationFile.UseWaitCursor = False
            ' Every other error closes file 2, resets TotalSeconds and closes the form without
            ' showing any message.
            Case Else
                FileClose(2)
                Mod1_PublicVars.TotalSeconds = 0
                frmSaveLoadConfigurationFile.UseWaitCursor = False
                frmSaveLoadConfigurationFile.Close()
        End Select
    End Sub


End Module
