#Region "IMPORTS"
Imports System.IO.Ports
Imports VB = Microsoft.VisualBasic
Imports System.Management
Imports System.Threading
Imports BLELibrary.BLECommsClass
#End Region

Partial Module Mod3_PublicFunctions

    ''' <summary>
    ''' Asks the connected device for each setting in a fixed order and writes each reply as one
    ''' line of the chosen file. GARVIDEX devices that pass GARVIDEXFirmwareTest are handed to
    ''' AVC_Save_Config_To_Disk instead. Every normal exit puts SleepX back and resets TotalSeconds.
    ''' </summary>
    Public Sub Save_Config_To_Disk()
        'this routine saves the current configuration of the device to disk
        Dim Temp As String

        ' Declared before the Try so the Catch block can read it. A variable declared inside the
        ' Try block would be out of scope there, and the Catch needs this copy to restore SleepX.
        Dim TempSleepX As Integer

        ' Any exception from here on lands in the Catch below, which closes file number 1 and
        ' resets TotalSeconds and SleepX. That includes the dialog, FileOpen, PrintLine or any of
        ' the request calls.
        Try

            ' SleepX is shared state. It is forced to 100 below and restored from this copy on
            ' every exit.
            TempSleepX = SleepX
            ' FileOpen(1, ...) below fails if file number 1 is still open, so this clears any
            ' handle left open before this save started.
            FileClose(1)
            ' TotalSeconds is zeroed here as well as on each exit. Between those points it holds
            ' the elapsed seconds of the most recent poll.
            TotalSeconds = 0
            ' The dialog opens in the Custom Configuration Files folder beside the program's
            ' executable. The path is built by plain string concatenation with a leading
            ' backslash.
            frmSaveLoadConfigurationFile.SaveFileDialog1.InitialDirectory = Application.StartupPath + "\Custom Configuration Files"
            ' InStr is nonzero when "GARVIDEX" appears anywhere in DeviceType, so every GARVIDEX model takes
            ' this branch.
            If (InStr(DeviceType, "GARVIDEX")) Then
                ' When GARVIDEXFirmwareTest returns False, control falls through to the plain
                ' .garvidex filter below. The device is then read with the same 24 requests as any
                ' non-GARVIDEX model.
                If (GARVIDEXFirmwareTest()) Then
                    ' Only the exact name GARVIDEX4000 gets the .garvidex4 filter. Every other GARVIDEX model
                    ' gets .garvidex6.
                    If DeviceType = "GARVIDEX4000" Then
                        ' Each filter is a pair of description|pattern entries. The first pair is
                        ' the device-specific extension and the second admits any file.
                        frmSaveLoadConfigurationFile.SaveFileDialog1.Filter = "*.garvidex4|*.garvidex4|*.*|*.*"
                    Else
                        frmSaveLoadConfigurationFile.SaveFileDialog1.Filter = "*.garvidex6|*.garvidex6|*.*|*.*"
                    End If
                    ' Cleared for the same reason as the name clear further down, so a name left
                    ' from an earlier save is not offered again in this dialog.
                    frmSaveLoadConfigurationFile.SaveFileDialog1.FileName = ""
                    ' The dialog's return value is not checked on this path. Whatever
                    ' SaveFileDialog1.FileName holds when it closes, including an empty name after
                    ' a cancel, is still on the form when AVC_Save_Config_To_Disk runs.
                    frmSaveLoadConfigurationFile.SaveFileDialog1.ShowDialog()
                    ' For this firmware the save is done by AVC_Save_Config_To_Disk. None of the
                    ' request blocks below run, and file number 1 is not opened here.
                    AVC_Save_Config_To_Disk()
                    ' This exit happens before SleepX is changed or the wait cursor is set. SleepX
                    ' still holds its entry value, and the only shared value touched so far,
                    ' TotalSeconds, is already zero.
                    Exit Sub
                End If
                ' Reached only by GARVIDEX devices whose firmware test returned False. They get
                ' the generic .garvidex extension and go through the request sequence below.
                frmSaveLoadConfigurationFile.SaveFileDialog1.Filter = "*.garvidex|*.garvidex|*.*|*.*"
            Else
                ' Any DeviceType without GARVIDEX anywhere in it gets the .avc extension.
                frmSaveLoadConfigurationFile.SaveFileDialog1.Filter = "*.avc|*.avc|*.*|*.*"
            End If
            ' Cleared before showing the dialog, so a name from an earlier save cannot be taken as
            ' a fresh choice. The empty check below depends on this.
            frmSaveLoadConfigurationFile.SaveFileDialog1.FileName = ""
            ' ShowDialog is modal, so nothing below runs until the user closes it. Its return
            ' value is ignored, and the FileName check that follows decides whether to go on.
            frmSaveLoadConfigurationFile.SaveFileDialog1.ShowDialog()
            ' A cancelled dialog leaves FileName empty. Nothing is opened in that case.
            If (frmSaveLoadConfigurationFile.SaveFileDialog1.FileName = "") Then
                ' Nothing else has changed yet on this path, so resetting these two values is all
                ' the cleanup a cancel needs. The wait cursor was never set and no file is open.
                TotalSeconds = 0
                SleepX = TempSleepX
                Exit Sub
            End If
            ' Temp holds the full path returned by the dialog. It is used only as the FileOpen
            ' target.
            Temp = frmSaveLoadConfigurationFile.SaveFileDialog1.FileName
            ' OpenMode.Output creates the file or truncates an existing one, so an overwritten
            ' file is emptied before the first reply arrives.
            FileOpen(1, Temp, OpenMode.Output)
            ' The wait cursor stays on through all 24 requests. It is turned off on each exit that
            ' follows: every timeout exit, the success path and the Catch block.
            frmSaveLoadConfigurationFile.UseWaitCursor = True
            ' A single flag serves all 24 waits. Each block sets it False before its request, and
            ' only that block's key match sets it True.
            Dim Success As Boolean
            ' Each request below sleeps this long after its WaitTicker(10). Across 24 requests
            ' that adds at least 2.4 seconds.
            SleepX = 100
            ' This first value is never read. Each block, including the first, assigns StartTime
            ' again after its sleep and before its loop.
            Dim StartTime As Date = Now()
            ' The bar's Maximum of 28 is larger than the 24 requests that step it. How far it
            ' fills depends on its Step and starting Value, and neither is set in this routine.
            frmSaveLoadConfigurationFile.DiskProgressBar.Maximum = 28
            ' Success is already False from its declaration. Setting it here makes the first block
            ' match the pattern of every later one.
            Success = False
            ' Every block below follows one pattern: send a request, pause, poll ResponceString
            ' until the reply key appears or TotalWaitSeconds runs out, then write the reply as
            ' one line. Lines land in request order, so moving, adding or removing a block changes
            ' the file layout.
            version()
            WaitTicker(10)
            System.Threading.Thread.Sleep(SleepX)
            ' The timer restarts here, after WaitTicker and the sleep, so those delays do not
            ' count against TotalWaitSeconds.
            StartTime = Now()
            ' The loop neither sleeps nor yields between checks. It ends only when ResponceString
            ' is changed by code outside this loop, or on timeout.
            While Success = False
                ' InStr finds the key anywhere in ResponceString, so extra text around the reply
                ' still matches. The whole string, not just the matching part, is what gets
                ' written.
                If (InStr(ResponceString, "version=")) Then Success = True
                ' DateDiff in seconds counts second boundaries crossed, not exact elapsed time.
                ' With TotalWaitSeconds = 5, the wait ends at 6 boundaries, which is between 5 and
                ' 6 real seconds after StartTime.
                TotalSeconds = VB.DateDiff(DateInterval.Second, StartTime, Now)
                If TotalSeconds > TotalWaitSeconds Then
                    Dim dummystring As String = ResponceString
                    ' The same timeout text is used by every block, so it does not say which
                    ' request failed. The message is shown before the file is closed.
                    openMessageForm("Communications Timeout. Please verify Device USB Comm Port selected then reconnect.", _
                      PublicMessageOptions.CRITICAL, "")
                    ' Lines already written stay in the file. The file is closed, not removed, so
                    ' a timeout leaves the replies received so far on disk.
                    FileClose(1)

                    TotalSeconds = 0
                    SleepX = TempSleepX
                    frmSaveLoadConfigurationFile.UseWaitCursor = False
                    ' A timeout leaves the form open, with the progress bar at the last step
                    ' reached, and leaves AutopollEnable as it was.
                    Exit Sub
                End If
            End While
            ' With UseFileEncryption set, the whole reply line, key included, goes through
            ' Scramble before it is written.
            If (UseFileEncryption = False) Then
                ' PrintLine writes the reply followed by a line break. A reply that itself
                ' contains line breaks would take up more than one line of the file and shift the
                ' position of every later reply.
                PrintLine(1, ResponceString)
            Else
                ' Scramble is called once per reply. Each line is transformed on its own rather
                ' than the file as a whole.
                PrintLine(1, Scramble(ResponceString))
            End If
            ' The guard stops stepping once the bar has reached Maximum.
            If (frmSaveLoadConfigurationFile.DiskProgressBar.Value < frmSaveLoadConfigurationFile.DiskProgressBar.Maximum) Then frmSaveLoadConfigurationFile.DiskProgressBar.PerformStep()
            ' Without this reset the next While would be skipped at once. The actCh line would
            ' then be written with whatever ResponceString still held from the version reply.
            Success = False
            actCh()
            WaitTicker(10)
            System.Threading.Thread.Sleep(SleepX)
            StartTime = Now()
            While Success = False
                ' ResponceString is not cleared in this routine between requests, so it may still
                ' hold the version reply here. The wait ends only when actCh= appears in it, not
                ' merely when the string changes.
                If (InStr(ResponceString, "actCh=")) Then Success = True
                TotalSeconds = VB.DateDiff(DateInterval.Second, StartTime, Now)
                If TotalSeconds > (TotalWaitSeconds) Then
                    Dim dummystring As String = ResponceString
                    openMessageForm("Communications Timeout. Please verify Device USB Comm Port selected then reconnect.", _
                      PublicMessageOptions.CRITICAL, "")
                    ' A timeout on this second request leaves exactly one line, the version reply,
                    ' in the file.
                    FileClose(1)
                    TotalSeconds = 0
                    SleepX = TempSleepX
                    frmSaveLoadConfigurationFile.UseWaitCursor = False
                    Exit Sub
                End If
            End While
            If (UseFileEncryption = False) Then
                PrintLine(1, ResponceString)
            Else
                PrintLine(1, Scramble(ResponceString))
            End If
            If (frmSaveLoadConfigurationFile.DiskProgressBar.Value < frmSaveLoadConfigurationFile.DiskProgressBar.Maximum) Then frmSaveLoadConfigurationFile.DiskProgressBar.PerformStep()
            Success = False
            adjCfm()
            WaitTicker(10)
            System.Threading.Thread.Sleep(SleepX)
            StartTime = Now()
            While Success = False
                ' The check includes the adj prefix, so a maxCfm= reply would not satisfy it. That
                ' key is requested only much later in the sequence.
                If (InStr(ResponceString, "adjCfm=")) Then Success = True
                TotalSeconds = VB.DateDiff(DateInterval.Second, StartTime, Now)
                If TotalSeconds > TotalWaitSeconds Then
                    Dim dummystring As String = ResponceString
                    openMessageForm("Communications Timeout. Please verify Device USB Comm Port selected then reconnect.", _
                      PublicMessageOptions.CRITICAL, "")
                    ' A timeout here leaves two lines in the file, for version and actCh.
                    FileClose(1)
                    TotalSeconds = 0
                    SleepX = TempSleepX
                    frmSaveLoadConfigurationFile.UseWaitCursor = False
                    Exit Sub
                End If
            End While
            If (UseFileEncryption = False) Then
                PrintLine(1, ResponceString)
            Else
                PrintLine(1, Scramble(ResponceString))
            End If
            If (frmSaveLoadConfigurationFile.DiskProgressBar.Value < frmSaveLoadConfigurationFile.DiskProgressBar.Maximum) Then frmSaveLoadConfigurationFile.DiskProgressBar.PerformStep()
            Success = False
            aoCfg()
            WaitTicker(10)
            System.Threading.Thread.Sleep(SleepX)
            StartTime = Now()
            While Success = False
                ' aoCfg= and aoScale= share the ao prefix. Matching the whole key up to the equals
                ' sign keeps either reply from ending the other's wait.
                If (InStr(ResponceString, "aoCfg=")) Then Success = True
                TotalSeconds = VB.DateDiff(DateInterval.Second, StartTime, Now)
                If TotalSeconds > TotalWaitSeconds Then
                    Dim dummystring As String = ResponceString
                    openMessageForm("Communications Timeout. Please verify Device USB Comm Port selected then reconnect.", _
                    PublicMessageOptions.CRITICAL, "")
                    ' A timeout on aoCfg, the fourth request, leaves three lines on disk.
                    FileClose(1)
                    TotalSeconds = 0
                    SleepX = TempSleepX
                    frmSaveLoadConfigurationFile.UseWaitCursor = False
                    Exit Sub
                End If
            End While
            If (UseFileEncryption = False) Then
                PrintLine(1, ResponceString)
            Else
                PrintLine(1, Scramble(ResponceString))
            End If
            If (frmSaveLoadConfigurationFile.DiskProgressBar.Value < frmSaveLoadConfigurationFile.DiskProgressBar.Maximum) Then frmSaveLoadConfigurationFile.DiskProgressBar.PerformStep()
            Success = False
            aoScale()
            WaitTicker(10)
            System.Threading.Thread.Sleep(SleepX)
            StartTime = Now()
            While Success = False
                If (InStr(ResponceString, "aoScale=")) Then Success = True
                TotalSeconds = VB.DateDiff(DateInterval.Second, StartTime, Now)
                If TotalSeconds > TotalWaitSeconds Then
                    Dim dummystring As String = ResponceString
                    openMessageForm("Communications Timeout. Please verify Device USB Comm Port selected then reconnect.", _
                    PublicMessageOptions.CRITICAL, "")
                    FileClose(1)
                    TotalSeconds = 0
                    SleepX = TempSleepX
                    frmSaveLoadConfigurationFile.UseWaitCursor = False
                    Exit Sub
                End If
            End While
            If (UseFileEncryption = False) Then
                PrintLine(1, ResponceString)
            Else
                PrintLine(1, Scramble(ResponceString))
            End If
            If (frmSaveLoadConfigurationFile.DiskProgressBar.Value < frmSaveLoadConfigurationFile.DiskProgressBar.Maximum) Then frmSaveLoadConfigurationFile.DiskProgressBar.PerformStep()
            ' Reset before the bacBaud request, the sixth in the sequence and so the sixth line of
            ' a complete file.
            Success = False
            bacBaud()
            WaitTicker(10)
            System.Threading.Thread.Sleep(SleepX)
            StartTime = Now()
            While Success = False
                ' bacBaud= and bacDevId= share the bac prefix. Neither key is a substring of the
                ' other, so each wait needs its own reply.
                If (InStr(ResponceString, "bacBaud=")) Then Success = True
                TotalSeconds = VB.DateDiff(DateInterval.Second, StartTime, Now)
                If TotalSeconds > TotalWaitSeconds Then
                    Dim dummystring As String = ResponceString
                    openMessageForm("Communications Timeout. Please verify Device USB Comm Port selected then reconnect.", _
                    PublicMessageOptions.CRITICAL, "")
                    FileClose(1)
                    TotalSeconds = 0
                    SleepX = TempSleepX
                    frmSaveLoadConfigurationFile.UseWaitCursor = False
                    Exit Sub
                End If
            End While
            If (UseFileEncryption = False) Then
                PrintLine(1, ResponceString)
            Else
                PrintLine(1, Scramble(ResponceString))
            End If
            If (frmSaveLoadConfigurationFile.DiskProgressBar.Value < frmSaveLoadConfigurationFile.DiskProgressBar.Maximum) Then frmSaveLoadConfigurationFile.DiskProgressBar.PerformStep()
            Success = False
            bacDevId()
            WaitTicker(10)
            System.Threading.Thread.Sleep(SleepX)
            StartTime = Now()
            While Success = False
                ' Same pattern as bacBaud. This reply becomes the seventh line.
                If (InStr(ResponceString, "bacDevId=")) Then Success = True
                TotalSeconds = VB.DateDiff(DateInterval.Second, StartTime, Now)
                If TotalSeconds > TotalWaitSeconds Then
                    Dim dummystring As String = ResponceString
                    openMessageForm("Communications Timeout. Please verify Device USB Comm Port selected then reconnect.", _
                    PublicMessageOptions.CRITICAL, "")
                    FileClose(1)
                    TotalSeconds = 0
                    SleepX = TempSleepX
                    frmSaveLoadConfigurationFile.UseWaitCursor = False
                    Exit Sub
                End If
            End While
            If (UseFileEncryption = False) Then
                PrintLine(1, ResponceString)
            Else
                PrintLine(1, Scramble(ResponceString))
            End If
            If (frmSaveLoadConfigurationFile.DiskProgressBar.Value < frmSaveLoadConfigurationFile.DiskProgressBar.Maximum) Then frmSaveLoadConfigurationFile.DiskProgressBar.PerformStep()
            Success = False
            fArea()
            WaitTicker(10)
            System.Threading.Thread.Sleep(SleepX)
            StartTime = Now()
            While Success = False
                ' Matched as fArea= with the equals sign, so the bare word appearing without it
                ' elsewhere in the string does not end the wait.
                If (InStr(ResponceString, "fArea=")) Then Success = True
                TotalSeconds = VB.DateDiff(DateInterval.Second, StartTime, Now)
                If TotalSeconds > TotalWaitSeconds Then
                    Dim dummystring As String = ResponceString
                    openMessageForm("Communications Timeout. Please verify Device USB Comm Port selected then reconnect.", _
                    PublicMessageOptions.CRITICAL, "")
                    FileClose(1)
                    TotalSeconds = 0
                    SleepX = TempSleepX
                    frmSaveLoadConfigurationFile.UseWaitCursor = False
                    Exit Sub
                End If
            End While
            If (UseFileEncryption = False) Then
                PrintLine(1, ResponceString)
            Else
                PrintLine(1, Scramble(ResponceString))
            End If
            If (frmSaveLoadConfigurationFile.DiskProgressBar.Value < frmSaveLoadConfigurationFile.DiskProgressBar.Maximum) Then frmSaveLoadConfigurationFile.DiskProgressBar.PerformStep()
            Success = False
            filtc()
            WaitTicker(10)
            System.Threading.Thread.Sleep(SleepX)
            StartTime = Now()
            While Success = False
                If (InStr(ResponceString, "filtc=")) Then Success = True
                TotalSeconds = VB.DateDiff(DateInterval.Second, StartTime, Now)
                If TotalSeconds > TotalWaitSeconds Then
                    Dim dummystring As String = ResponceString
                    openMessageForm("Communications Timeout. Please verify Device USB Comm Port selected then reconnect.", _
                    PublicMessageOptions.CRITICAL, "")
                    ' A timeout on filtc, the ninth request, leaves eight lines in the file.
                    FileClose(1)
                    TotalSeconds = 0
                    SleepX = TempSleepX
                    frmSaveLoadConfigurationFile.UseWaitCursor = False
                    Exit Sub
                End If
            End While
            If (UseFileEncryption = False) Then
                PrintLine(1, ResponceString)
            Else
                PrintLine(1, Scramble(ResponceString))
            End If
            If (frmSaveLoadConfigurationFile.DiskProgressBar.Value < frmSaveLoadConfigurationFile.DiskProgressBar.Maximum) Then frmSaveLoadConfigurationFile.DiskProgressBar.PerformStep()
            Success = False
            flshCnt()
            WaitTicker(10)
            System.Threading.Thread.Sleep(SleepX)
            StartTime = Now()
            While Success = False
                If (InStr(ResponceString, "flshCnt=")) Then Success = True
                TotalSeconds = VB.DateDiff(DateInterval.Second, StartTime, Now)
                If TotalSeconds > TotalWaitSeconds Then
                    Dim dummystring As String = ResponceString
                    openMessageForm("Communications Timeout. Please verify Device USB Comm Port selected then reconnect.", _
                    PublicMessageOptions.CRITICAL, "")
                    FileClose(1)
                    TotalSeconds = 0
                    SleepX = TempSleepX
                    frmSaveLoadConfigurationFile.UseWaitCursor = False
                    Exit Sub
                End If
            End While
            If (UseFileEncryption = False) Then
                PrintLine(1, ResponceString)
            Else
                PrintLine(1, Scramble(ResponceString))
            End If
            If (frmSaveLoadConfigurationFile.DiskProgressBar.Value < frmSaveLoadConfigurationFile.DiskProgressBar.Maximum) Then frmSaveLoadConfigurationFile.DiskProgressBar.PerformStep()
            Success = False
            flUnits()
            WaitTicker(10)
            System.Threading.Thread.Sleep(SleepX)
            StartTime = Now()
            While Success = False
                If (InStr(ResponceString, "flUnits=")) Then Success = True
                TotalSeconds = VB.DateDiff(DateInterval.Second, StartTime, Now)
                If TotalSeconds > TotalWaitSeconds Then
                    Dim dummystring As String = ResponceString
                    openMessageForm("Communications Timeout. Please verify Device USB Comm Port selected then reconnect.", _
                    PublicMessageOptions.CRITICAL, "")
                    ' A timeout on flUnits, the eleventh request, leaves ten lines in the file.
                    FileClose(1)
                    TotalSeconds = 0
                    SleepX = TempSleepX
                    frmSaveLoadConfigurationFile.UseWaitCursor = False
                    Exit Sub
                End If
            End While
            If (UseFileEncryption = False) Then
                PrintLine(1, ResponceString)
            Else
                PrintLine(1, Scramble(ResponceString))
            End If
            If (frmSaveLoadConfigurationFile.DiskProgressBar.Value < frmSaveLoadConfigurationFile.DiskProgressBar.Maximum) Then frmSaveLoadConfigurationFile.DiskProgressBar.PerformStep()
            Success = False
            cfmCal_0()
            WaitTicker(10)
            System.Threading.Thread.Sleep(SleepX)
            StartTime = Now()
            While Success = False
                ' The digit is part of the match, so only the reply for point 0 ends this wait.
                ' Because the next key is "cfmCal=1", a "cfmCal=0" reply still held in
                ' ResponceString cannot end that wait too.
                If (InStr(ResponceString, "cfmCal=0")) Then Success = True
                TotalSeconds = VB.DateDiff(DateInterval.Second, StartTime, Now)
                If TotalSeconds > TotalWaitSeconds Then
                    Dim dummystring As String = ResponceString
                    openMessageForm("Communications Timeout. Please verify Device USB Comm Port selected then reconnect.", _
                    PublicMessageOptions.CRITICAL, "")
                    ' A timeout waiting for point 0 leaves eleven lines and no calibration lines
                    ' in the file.
                    FileClose(1)
                    TotalSeconds = 0
                    SleepX = TempSleepX
                    frmSaveLoadConfigurationFile.UseWaitCursor = False
                    Exit Sub
                End If
            End While
            If (UseFileEncryption = False) Then
                PrintLine(1, ResponceString)
            Else
                PrintLine(1, Scramble(ResponceString))
            End If
            If (frmSaveLoadConfigurationFile.DiskProgressBar.Value < frmSaveLoadConfigurationFile.DiskProgressBar.Maximum) Then frmSaveLoadConfigurationFile.DiskProgressBar.PerformStep()
            Success = False
            cfmCal_1()
            WaitTicker(10)
            System.Threading.Thread.Sleep(SleepX)
            StartTime = Now()
            While Success = False
                ' Distinct from the point 0 key for the same reason. These two lines must stay in
                ' 0-then-1 order within the file.
                If (InStr(ResponceString, "cfmCal=1")) Then Success = True
                TotalSeconds = VB.DateDiff(DateInterval.Second, StartTime, Now)
                If TotalSeconds > TotalWaitSeconds Then
                    Dim dummystring As String = ResponceString
                    openMessageForm("Communications Timeout. Please verify Device USB Comm Port selected then reconnect.", _
                    PublicMessageOptions.CRITICAL, "")
                    ' A timeout here leaves the point 0 line without a point 1 line, twelve lines
                    ' in all.
                    FileClose(1)
                    TotalSeconds = 0
                    SleepX = TempSleepX
                    frmSaveLoadConfigurationFile.UseWaitCursor = False
                    Exit Sub
                End If
            End While
            If (UseFileEncryption = False) Then
                PrintLine(1, ResponceString)
            Else
                PrintLine(1, Scramble(ResponceString))
            End If
            If (frmSaveLoadConfigurationFile.DiskProgressBar.Value < frmSaveLoadConfigurationFile.DiskProgressBar.Maximum) Then frmSaveLoadConfigurationFile.DiskProgressBar.PerformStep()
            Success = False
            'ftune
            ftune()
            WaitTicker(10)
            System.Threading.Thread.Sleep(SleepX)
            StartTime = Now()
            While Success = False
                If (InStr(ResponceString, "ftune=")) Then Success = True
                TotalSeconds = VB.DateDiff(DateInterval.Second, StartTime, Now)
                If TotalSeconds > TotalWaitSeconds Then
                    Dim dummystring As String = ResponceString
                    openMessageForm("Communications Timeout. Please verify Device USB Comm Port selected then reconnect.", _
                     PublicMessageOptions.CRITICAL, "")
                    ' A timeout on ftune leaves thirteen lines in the file.
                    FileClose(1)
                    TotalSeconds = 0
                    SleepX = TempSleepX
                    frmSaveLoadConfigurationFile.UseWaitCursor = False
                    Exit Sub
                End If
            End While
            If (UseFileEncryption = False) Then
                PrintLine(1, ResponceString)
            Else
                PrintLine(1, Scramble(ResponceString))
            End If
            If (frmSaveLoadConfigurationFile.DiskProgressBar.Value < frmSaveLoadConfigurationFile.DiskProgressBar.Maximum) Then frmSaveLoadConfigurationFile.DiskProgressBar.PerformStep()
            Success = False
            macAddr()
            WaitTicker(10)
            System.Threading.Thread.Sleep(SleepX)
            StartTime = Now()
            ' In the check inside this loop, Or combines the two InStr positions bitwise. The
            ' result is nonzero whenever either key is found. For example, positions 0 and 1 give
            ' 1 and positions 3 and 0 give 3, so the If treats the result as True.
            While Success = False
                ' Either a macAddr= or a baPoll= reply ends this wait, and whichever one arrived
                ' is written as this line.
                If (InStr(ResponceString, "macAddr=") Or InStr(ResponceString, "baPoll=")) Then Success = True
                TotalSeconds = VB.DateDiff(DateInterval.Second, StartTime, Now)
                If TotalSeconds > TotalWaitSeconds Then
                    Dim dummystring As String = ResponceString
                    openMessageForm("Communications Timeout. Please verify Device USB Comm Port selected then reconnect.", _
                     PublicMessageOptions.CRITICAL, "")
                    ' A timeout here means neither key arrived within the limit. It leaves
                    ' fourteen lines in the file.
                    FileClose(1)
                    TotalSeconds = 0
                    SleepX = TempSleepX
                    frmSaveLoadConfigurationFile.UseWaitCursor = False
                    Exit Sub
                End If
            End While
            If (UseFileEncryption = False) Then
                PrintLine(1, ResponceString)
            Else
                PrintLine(1, Scramble(ResponceString))
            End If
            If (frmSaveLoadConfigurationFile.DiskProgressBar.Value < frmSaveLoadConfigurationFile.DiskProgressBar.Maximum) Then frmSaveLoadConfigurationFile.DiskProgressBar.PerformStep()
            Success = False
            mfrDate()
            WaitTicker(10)
            System.Threading.Thread.Sleep(SleepX)
            StartTime = Now()
            While Success = False
                If (InStr(ResponceString, "mfrDate=")) Then Success = True
                TotalSeconds = VB.DateDiff(DateInterval.Second, StartTime, Now)
                If TotalSeconds > TotalWaitSeconds Then
                    Dim dummystring As String = ResponceString
                    openMessageForm("Communications Timeout. Please verify Device USB Comm Port selected then reconnect.", _
                     PublicMessageOptions.CRITICAL, "")
                    FileClose(1)
                    TotalSeconds = 0
                    SleepX = TempSleepX
                    frmSaveLoadConfigurationFile.UseWaitCursor = False
                    Exit Sub
                End If
            End While
            If (UseFileEncryption = False) Then
                PrintLine(1, ResponceString)
            Else
                PrintLine(1, Scramble(ResponceString))
            End If
            If (frmSaveLoadConfigurationFile.DiskProgressBar.Value < frmSaveLoadConfigurationFile.DiskProgressBar.Maximum) Then frmSaveLoadConfigurationFile.DiskProgressBar.PerformStep()
            Success = False
            modelString()
            WaitTicker(10)
            System.Threading.Thread.Sleep(SleepX)
            StartTime = Now()
            While Success = False
                ' modelString= and tagString= share the String= ending. Each key includes its own
                ' prefix, so neither reply ends the other's wait.
                If (InStr(ResponceString, "modelString=")) Then Success = True
                TotalSeconds = VB.DateDiff(DateInterval.Second, StartTime, Now)
                If TotalSeconds > TotalWaitSeconds Then
                    Dim dummystring As String = ResponceString
                    openMessageForm("Communications Timeout. Please verify Device USB Comm Port selected then reconnect.", _
                     PublicMessageOptions.CRITICAL, "")
                    FileClose(1)
                    TotalSeconds = 0
                    SleepX = TempSleepX
                    frmSaveLoadConfigurationFile.UseWaitCursor = False
                    Exit Sub
                End If
            End While
            If (UseFileEncryption = False) Then
                PrintLine(1, ResponceString)
            Else
                PrintLine(1, Scramble(ResponceString))
            End If
            If (frmSaveLoadConfigurationFile.DiskProgressBar.Value < frmSaveLoadConfigurationFile.DiskProgressBar.Maximum) Then frmSaveLoadConfigurationFile.DiskProgressBar.PerformStep()
            Success = False
            tagString()
            WaitTicker(10)
            System.Threading.Thread.Sleep(SleepX)
            StartTime = Now()
            While Success = False
                If (InStr(ResponceString, "tagString=")) Then Success = True
                TotalSeconds = VB.DateDiff(DateInterval.Second, StartTime, Now)
                If TotalSeconds > TotalWaitSeconds Then
                    Dim dummystring As String = ResponceString
                    openMessageForm("Communications Timeout. Please verify Device USB Comm Port selected then reconnect.", _
                     PublicMessageOptions.CRITICAL, "")
                    ' A timeout on tagString, the eighteenth request, leaves seventeen lines in
                    ' the file.
                    FileClose(1)
                    TotalSeconds = 0
                    SleepX = TempSleepX
                    frmSaveLoadConfigurationFile.UseWaitCursor = False
                    Exit Sub
                End If
            End While
            If (UseFileEncryption = False) Then
                PrintLine(1, ResponceString)
            Else
                PrintLine(1, Scramble(ResponceString))
            End If
            If (frmSaveLoadConfigurationFile.DiskProgressBar.Value < frmSaveLoadConfigurationFile.DiskProgressBar.Maximum) Then frmSaveLoadConfigurationFile.DiskProgressBar.PerformStep()
            Success = False
            maxCfm()
            WaitTicker(10)
            System.Threading.Thread.Sleep(SleepX)
            StartTime = Now()
            While Success = False
                If (InStr(ResponceString, "maxCfm=")) Then Success = True
                TotalSeconds = VB.DateDiff(DateInterval.Second, StartTime, Now)
                If TotalSeconds > TotalWaitSeconds Then
                    Dim dummystring As String = ResponceString
                    openMessageForm("Communications Timeout. Please verify Device USB Comm Port selected then reconnect.", _
                     PublicMessageOptions.CRITICAL, "")
                    FileClose(1)
                    TotalSeconds = 0
                    SleepX = TempSleepX
                    frmSaveLoadConfigurationFile.UseWaitCursor = False
                    Exit Sub
                End If
            End While
            If (UseFileEncryption = False) Then
                PrintLine(1, ResponceString)
            Else
                PrintLine(1, Scramble(ResponceString))
            End If
            If (frmSaveLoadConfigurationFile.DiskProgressBar.Value < frmSaveLoadConfigurationFile.DiskProgressBar.Maximum) Then frmSaveLoadConfigurationFile.DiskProgressBar.PerformStep()
            Success = False
            fCut()
            WaitTicker(10)
            System.Threading.Thread.Sleep(SleepX)
            StartTime = Now()
            While Success = False
                ' The key begins with f, so it is not found inside lfecCut=. In that text the f is
                ' followed by e, not by Cut.
                If (InStr(ResponceString, "fCut=")) Then Success = True
                TotalSeconds = VB.DateDiff(DateInterval.Second, StartTime, Now)
                If TotalSeconds > TotalWaitSeconds Then
                    Dim dummystring As String = ResponceString
                    openMessageForm("Communications Timeout. Please verify Device USB Comm Port selected then reconnect.", _
                     PublicMessageOptions.CRITICAL, "")
                    ' A timeout on fCut, the twentieth request, leaves nineteen lines on disk.
                    FileClose(1)
                    TotalSeconds = 0
                    SleepX = TempSleepX
                    frmSaveLoadConfigurationFile.UseWaitCursor = False
                    Exit Sub
                End If
            End While
            If (UseFileEncryption = False) Then
                PrintLine(1, ResponceString)
            Else
                PrintLine(1, Scramble(ResponceString))
            End If
            If (frmSaveLoadConfigurationFile.DiskProgressBar.Value < frmSaveLoadConfigurationFile.DiskProgressBar.Maximum) Then frmSaveLoadConfigurationFile.DiskProgressBar.PerformStep()
            Success = False
            lfecOn()
            WaitTicker(10)
            System.Threading.Thread.Sleep(SleepX)
            StartTime = Now()
            While Success = False
                ' lfecOn=, lfecOff= and lfecCut= share the lfec prefix. Because the equals sign
                ' follows directly, lfecOn= is not found inside lfecOff=, and each of the three
                ' waits needs its own reply.
                If (InStr(ResponceString, "lfecOn=")) Then Success = True
                TotalSeconds = VB.DateDiff(DateInterval.Second, StartTime, Now)
                If TotalSeconds > TotalWaitSeconds Then
                    Dim dummystring As String = ResponceString
                    openMessageForm("Communications Timeout. Please verify Device USB Comm Port selected then reconnect.", _
                     PublicMessageOptions.CRITICAL, "")
                    FileClose(1)
                    TotalSeconds = 0
                    SleepX = TempSleepX
                    frmSaveLoadConfigurationFile.UseWaitCursor = False
                    Exit Sub
                End If
            End While
            If (UseFileEncryption = False) Then
                PrintLine(1, ResponceString)
            Else
                PrintLine(1, Scramble(ResponceString))
            End If
            If (frmSaveLoadConfigurationFile.DiskProgressBar.Value < frmSaveLoadConfigurationFile.DiskProgressBar.Maximum) Then frmSaveLoadConfigurationFile.DiskProgressBar.PerformStep()
            Success = False
            lfecOff()
            WaitTicker(10)
            System.Threading.Thread.Sleep(SleepX)
            StartTime = Now()
            While Success = False
                If (InStr(ResponceString, "lfecOff=")) Then Success = True
                TotalSeconds = VB.DateDiff(DateInterval.Second, StartTime, Now)
                If TotalSeconds > TotalWaitSeconds Then
                    Dim dummystring As String = ResponceString
                    openMessageForm("Communications Timeout. Please verify Device USB Comm Port selected then reconnect.", _
                     PublicMessageOptions.CRITICAL, "")
                    ' A timeout on lfecOff, the twenty-second request, leaves twenty-one lines in
                    ' the file.
                    FileClose(1)
                    TotalSeconds = 0
                    SleepX = TempSleepX
                    frmSaveLoadConfigurationFile.UseWaitCursor = False
                    Exit Sub
                End If
            End While
            If (UseFileEncryption = False) Then
                PrintLine(1, ResponceString)
            Else
                PrintLine(1, Scramble(ResponceString))
            End If
            If (frmSaveLoadConfigurationFile.DiskProgressBar.Value < frmSaveLoadConfigurationFile.DiskProgressBar.Maximum) Then frmSaveLoadConfigurationFile.DiskProgressBar.PerformStep()
            Success = False
            lfecCut()
            WaitTicker(10)
            System.Threading.Thread.Sleep(SleepX)
            StartTime = Now()
            While Success = False
                If (InStr(ResponceString, "lfecCut=")) Then Success = True
                TotalSeconds = VB.DateDiff(DateInterval.Second, StartTime, Now)
                If TotalSeconds > TotalWaitSeconds Then
                    Dim dummystring As String = ResponceString
                    openMessageForm("Communications Timeout. Please verify Device USB Comm Port selected then reconnect.", _
                     PublicMessageOptions.CRITICAL, "")
                    FileClose(1)
                    TotalSeconds = 0
                    SleepX = TempSleepX
                    frmSaveLoadConfigurationFile.UseWaitCursor = False
                    Exit Sub
                End If
            End While
            If (UseFileEncryption = False) Then
                PrintLine(1, ResponceString)
            Else
                PrintLine(1, Scramble(ResponceString))
            End If
            If (frmSaveLoadConfigurationFile.DiskProgressBar.Value < frmSaveLoadConfigurationFile.DiskProgressBar.Maximum) Then frmSaveLoadConfigurationFile.DiskProgressBar.PerformStep()
            Success = False
            ' Last request. Once its reply is written the file holds 24 lines, one per request.
            eSn()
            WaitTicker(10)
            System.Threading.Thread.Sleep(SleepX)
            StartTime = Now()
            While Success = False
                If (InStr(ResponceString, "eSn=")) Then Success = True
                TotalSeconds = VB.DateDiff(DateInterval.Second, StartTime, Now)
                If TotalSeconds > TotalWaitSeconds Then
                    Dim dummystring As String = ResponceString
                    openMessageForm("Communications Timeout. Please verify Device USB Comm Port selected then reconnect.", _
                     PublicMessageOptions.CRITICAL, "")
                    ' A timeout on this last request leaves twenty-three lines, everything except
                    ' the eSn reply.
                    FileClose(1)
                    TotalSeconds = 0
                    SleepX = TempSleepX
                    frmSaveLoadConfigurationFile.UseWaitCursor = False
                    Exit Sub
                End If
            End While
            If (UseFileEncryption = False) Then
                PrintLine(1, ResponceString)
            Else
                PrintLine(1, Scramble(ResponceString))
            End If
            ' This is the twenty-fourth and final PerformStep call of a full save.
            If (frmSaveLoadConfigurationFile.DiskProgressBar.Value < frmSaveLoadConfigurationFile.DiskProgressBar.Maximum) Then frmSaveLoadConfigurationFile.DiskProgressBar.PerformStep()
            ' Only the success path clears AutopollEnable. Timeouts and exceptions leave it
            ' unchanged.
            AutopollEnable = False
            ' Closing flushes the written lines to disk.
            FileClose(1)
            ' The wait cursor is cleared before the form is closed. The success message below is
            ' then shown with the normal cursor.
            frmSaveLoadConfigurationFile.UseWaitCursor = False
            ' The form closes only after a full save. Timeouts and cancels leave it open.
            frmSaveLoadConfigurationFile.Close()
            ' MsgBox is modal, so the restores of TotalSeconds and SleepX below run only after the
            ' user dismisses it. Until then SleepX stays at 100.
            MsgBox("Transmitter Configuration Saved")
            TotalSeconds = 0
            ' With this line, SleepX is restored on the success path as well as on each timeout
            ' exit, on the cancel path and in the Catch block.
            SleepX = TempSleepX

        Catch ex As Exception
            ' File number 1 is closed and SleepX restored. Unless DebugModeFlag or DebugModeVFlag
            ' is set, the user is told the save did not complete.
            FileClose(1)
            ' This is the same cleanup as the timeout exits. It runs whether the exception came
            ' before or after FileOpen.
            TotalSeconds = 0
            SleepX = TempSleepX
            frmSaveLoadConfigurationFile.UseWaitCursor = False
            ' With neither debug flag set this is the only message. With either flag set, the
            ' generic message is replaced by the exception details below.
            If (Not DebugModeFlag AndAlso Not DebugModeVFlag) Then MsgBox("Transmitter Configuration Not Saved", MsgBoxStyle.Exclamation, "ERROR")

            ' ex.ToString shows the exception type, message and stack trace together in one box
            ' before the exit prompt.
            If (DebugModeFlag) Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                ' MessageResponse is shared state, not a local. The answer stays stored in it
                ' after this routine returns.
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                ' Only a Yes answer ends the program. A No answer falls through to the
                ' DebugModeVFlag check and then returns normally to the caller.
                If MessageResponse = vbYes Then
                    ' The flag is set before Application.Exit. The End that follows then stops the
                    ' process at once rather than returning to the caller.
                    ForceCloseFromMainUI = True
                    ' Application.Exit asks the message loops to stop and forms to close. The End
                    ' statement after it then stops the process without returning.
                    Application.Exit()
                    End
                End If

            End If
            ' This flag is checked separately from DebugModeFlag, so with both set one exception
            ' produces all of these message boxes.
            If (DebugModeVFlag) Then
                ' The message and the stack trace are shown in two separate boxes, one after the
                ' other.
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

End Module
