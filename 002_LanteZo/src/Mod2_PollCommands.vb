' Maps a button's command name to a routine that polls the connected device and stores what it
' reports. Each poll routine shown here raises the process priority to High and sends a command
' plus its request text through frmCommunications.PollData. It then keeps the raw reply in
' ResponceString and shows it as the tooltip of the matching button. Finally it splits the text
' after '=' on commas into shared module-level variables that other code reads. Error replies
' produce a message box, and exceptions are reported only when a debug flag is set.
Partial Module Mod2_PollCommands
    Public Sub CallButtomCommand(sender As Object)
        ' sender is compared to string literals, so only an exact, case-sensitive command name
        ' reaches a routine. Every handled case then calls WaitTicker(10) after the poll returns.
        Select Case sender
            Case "actCh"
                actCh()
                WaitTicker(10)
            Case "adjCfm"
                adjCfm()
                WaitTicker(10)
            Case "rawHz"
                rawHz()
                WaitTicker(10)
            Case "version" ' firmware version device
                version()
                WaitTicker(10)
            Case "actCh"
                actCh()
                WaitTicker(10)
            Case "aoCfg"
                aoCfg()
                WaitTicker(10)
            Case "aoPoll"
                aoPoll()
                WaitTicker(10)
            Case "aoScale"
                aoScale()
                WaitTicker(10)
            Case "bacBaud"
                bacBaud()
                WaitTicker(10)
            Case "bacDevId"
                bacDevId()
                WaitTicker(10)
            Case "bacStatus"
                bacStatus()
                WaitTicker(10)
            Case "cpuId"
                cpuId()
                WaitTicker(10)
            Case "cpuPass"
                cpuPass()
                WaitTicker(10)
            Case "cpuType"
                cpuType()
                WaitTicker(10)
            Case "eSn"
                eSn()
                WaitTicker(10)
            Case "fArea"
                fArea()
                WaitTicker(10)
            Case "filtc"
                filtc()
                WaitTicker(10)
            Case "flDirty"
                flDirty()
                WaitTicker(10)
            Case "flowStatus"
                flowStatus()
                WaitTicker(10)
            Case "flshCnt"
                flshCnt()
                WaitTicker(10)
            Case "flUnits"
                flUnits()
                WaitTicker(10)
            Case "cfmCal=0"
                cfmCal_0()
                WaitTicker(10)
            Case "cfmCal=1"
                cfmCal_1()
                WaitTicker(10)
            Case "ftune"
                ftune()
                WaitTicker(10)
            Case "macAddr"
                macAddr()
                WaitTicker(10)
            Case "mfrDate"
                mfrDate()
                WaitTicker(10)
            Case "modelString"
                modelString()
                WaitTicker(10)
            Case "sysInfo1GARVIDEX"
                sysInfo1GARVIDEX()
                WaitTicker(10)
            Case "sysInfo1AVC5"
                Mod2_PollAVC5000Commands.sysInfo1AVC5()
                WaitTicker(10)
            Case "tagString"
                tagString()
                WaitTicker(10)
            Case "usbStatus"
                usbStatus()
                WaitTicker(10)
            Case "maxCfm"
                maxCfm()
                WaitTicker(10)
            Case "fCut"
                fCut()
                WaitTicker(10)
            Case "lfecOn"
                lfecOn()
                WaitTicker(10)
            Case "lfecOff"
                lfecOff()
                WaitTicker(10)
            Case "lfecCut"
                lfecCut()
                WaitTicker(10)
            Case "flshRest"
                flshRest()
                WaitTicker(10)
            Case "flshWrite"
                flshWrite()
                WaitTicker(10)
            Case "flshDflt"
                flshDflt()
                WaitTicker(10)
            Case "mark"
                mark()
                WaitTicker(10)
            Case "sysReset"
                sysReset()
                WaitTicker(10)
            Case "dataDump"
                dataDump()
                WaitTicker(10)
            Case "bslReq"
                bslReq()
                WaitTicker(10)
            Case "demoMode"
                demoMode()
                WaitTicker(10)
            ' An unrecognised name does nothing unless DebugModeFlag is on, so with debugging off
            ' a misspelled button call fails silently.
            Case Else
                'error
                If DebugModeFlag = True Then
                    MessageResponse = MsgBox("INVALID Button Call = " & sender, MsgBoxStyle.Critical, "OOPS! Something went wrong")
                End If
        End Select


    End Sub
    '********************************2.1
    Public Sub version()
        Try
            Dim p As Process = Process.GetCurrentProcess
            ' Priority is raised before the poll and is not lowered again afterwards, so the
            ' process stays at High after the first poll.
            p.PriorityClass = ProcessPriorityClass.High
            ' The second argument is the request text sent for this command; for version it
            ' carries "=1", unlike the empty "rawHz=" and "cpuId=" requests.
            Dim response = frmCommunications.PollData("version", "version=1")
            ResponceString = response
            ' InStr returns the match position, so a nonzero result anywhere in the reply counts
            ' as a device rejection, as does an exact "ERROR". In both cases the shared version
            ' fields keep their previous values.
            If InStr(response, "Unknown Command/Key") Or response = "ERROR" Then
                MsgBox(response, MsgBoxStyle.Critical, response)
            Else
                Call frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_version, response)
                ' response is reused: it first holds the parts split on '=' and then the trimmed
                ' text after the first '='. A reply with no '=' makes index 1 throw, which lands
                ' in the Catch below.
                response = response.split("="c)
                response = Trim(response(1))
                Dim separators As Char = ","c
                Dim words As String() = response.Split(separators)
                ' For a reply "version=A, B,C", words are "A", " B" and "C", so
                ' TransmitterCompileDate keeps its leading space. Fewer than three fields throws
                ' after the earlier fields have already been assigned.
                TransmitterVersion = words(0)
                TransmitterCompileDate = words(1)
                DisplayVersion = words(2)

            End If
        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ' Choosing Yes sets ForceCloseFromMainUI before Application.Exit, and the End
                    ' statement that follows stops the process at once.
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If

            End If
            ' DebugModeVFlag is checked independently, so both flags can show their dialogs for
            ' one exception. With both flags off the exception is swallowed and the caller sees no
            ' sign of failure.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace) 'with version or debug1 on, displays error
            End If

        End Try

    End Sub

    '********************************3.3 /4.5 /6.1
    Public Sub rawHz()
        Try
            Dim p As Process = Process.GetCurrentProcess
            p.PriorityClass = ProcessPriorityClass.High
            Dim response = frmCommunications.PollData("rawHz", "rawHz=")
            ResponceString = response

            ' The same rejection test as in version, applied to the rawHz reply.
            If InStr(response, "Unknown Command/Key") Or response = "ERROR" Then
                MsgBox(response, MsgBoxStyle.Critical, response)
            Else
                Call frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_rawHz, response)
                response = response.split("="c)
                response = Trim(response(1))
                Dim separators As Char = ","c
                Dim words As String() = response.Split(separators)
                ' Val reads the leading number and skips blanks, so " 30" gives 30 and a
                ' non-numeric field such as "x" gives 0 instead of throwing. A reply such as
                ' "rawHz=12.5,30,x,7" yields 12.5, 30, 0 and 7.
                RawHz1 = Val(words(0))
                RawHz2 = Val(words(1))
                RawHz3 = Val(words(2))
                ' A reply with only three fields throws here after RawHz1 to RawHz3 have already
                ' been updated, leaving RawHz4 stale.
                RawHz4 = Val(words(3))

            End If
        Catch ex As Exception
            ' Same debug-only handling as in version.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace) 'with version or debug1 on, displays error
            End If

        End Try

    End Sub
    '********************************3.7

    Public Sub cpuId()
        Try
            Dim p As Process = Process.GetCurrentProcess
            p.PriorityClass = ProcessPriorityClass.High
            Dim response = frmCommunications.PollData("cpuId", "cpuId=")
            ResponceString = response
            ' The same rejection test as in version; on rejection CpuIdNumber keeps its old value.
            If InStr(response, "Unknown Command/Key") Or response = "ERROR" Then
                MsgBox(response, MsgBoxStyle.Critical, response)
            Else
                Call frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_cpuId, response)
                response = response.split("="c)
                response = Trim(response(1))
                Dim separators As Char = ","c
                ' Only the first comma field is kept. A reply with no comma leaves the whole
                ' trimmed value after '=' as that field.
                Dim words As String() = response.Split(separators)
                ' Stored as text without Val, so any non-numeric characters in the identifier are
                ' preserved.
                CpuIdNumber = words(0)

            End If
        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            ' Same independent verbose-flag reporting as in version and rawHz.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace) 'with version or debug1 on, displays error
            End If

        End Try

    End Sub
End Module
