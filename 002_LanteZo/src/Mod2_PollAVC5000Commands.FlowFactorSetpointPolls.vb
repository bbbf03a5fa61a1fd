' Polls the controller for five settings (flow factor, flow PID, cavSet, avSet and flSafeSet) and
' copies the reply values into module-level fields. Each Sub sends its key through
' frmCommunications.PollData, stores the raw reply in ResponceString, and rejects replies that
' contain "Unknown Command/Key" or equal "ERROR". Otherwise it records the command in AVC_command,
' shows the raw reply as a tooltip, takes the text after the first "=", splits it on commas and
' assigns fields by position. Exceptions are shown only when a debug flag is set; otherwise they
' are swallowed, and fields not yet assigned keep their previous values.
Partial Module Mod2_PollAVC5000Commands
    Sub AVC5_flFact()
        Try
            Dim proc = Process.GetCurrentProcess()
            ' Raises the priority of the whole process on every poll, and nothing here lowers it
            ' again afterwards.
            proc.PriorityClass = ProcessPriorityClass.High
            ' POLLData is an Object so late binding lets it hold the reply string, then the "="
            ' split array, then the trimmed value text.
            Dim POLLData As Object : POLLData = frmCommunications.PollData("flFact", "flFact=")
            ResponceString = POLLData
            ' InStr returns a position above zero when the marker is found, which makes the test
            ' true. The message box shows the reply as both its text and its title.
            If InStr(POLLData, "Unknown Command/Key") Or POLLData = "ERROR" Then
                MsgBox(POLLData, MsgBoxStyle.Critical, POLLData)
            Else
                ' AVC_command is only updated on a usable reply, so after a rejected one it still
                ' names the previous command.
                AVC_command = "flFact="
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_macAddr, POLLData)
                ' For "flFact=1.25" index 1 is "1.25". A reply with no "=" has no index 1, so the
                ' exception handler runs. Text after a second "=" is dropped.
                POLLData = POLLData.split("="c)
                POLLData = Trim(POLLData(1))
                Dim POLLDelimiter As Char : POLLDelimiter = ","
                Dim VALUE() As String : VALUE = POLLData.Split(POLLDelimiter)
                ' Only the first comma field is kept, and any further fields are ignored.
                AVC5_flFactor = VALUE(0)
            End If
        Catch ex As Exception
            ' With DebugModeFlag set, the user can force an exit. ForceCloseFromMainUI is set
            ' before Application.Exit, and End then stops the process at once.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            ' This flag is checked on its own, so with both flags on, all five message boxes
            ' appear in turn.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub
    Sub AVC5_flPid()
        Try
            Dim proc = Process.GetCurrentProcess()
            proc.PriorityClass = ProcessPriorityClass.High
            Dim POLLData As Object : POLLData = frmCommunications.PollData("flPid", "flPid=")
            ResponceString = POLLData
            If InStr(POLLData, "Unknown Command/Key") Or POLLData = "ERROR" Then
                MsgBox(POLLData, MsgBoxStyle.Critical, POLLData)
            Else
                AVC_command = "flPid="
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_macAddr, POLLData)
                POLLData = POLLData.split("="c)
                POLLData = Trim(POLLData(1))
                Dim POLLDelimiter As Char : POLLDelimiter = ","
                Dim VALUE() As String : VALUE = POLLData.Split(POLLDelimiter)
                ' The reply must carry seven comma fields in this order. With fewer fields, the
                ' earlier ones are assigned before the index error stops the rest, leaving those
                ' fields stale.
                AVC5_flPid_P = VALUE(0)
                AVC5_flPid_I = VALUE(1)
                AVC5_flPid_D = VALUE(2)
                AVC5_flPid_Action = VALUE(3)
                AVC5_flPid_DeadBand = VALUE(4)
                AVC5_flPid_BacPrioLvl = VALUE(5)
                AVC5_flPid_MinFlow = VALUE(6)
            End If
        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub
    Sub AVC5_cavSet()
        Try
            Dim proc = Process.GetCurrentProcess()
            proc.PriorityClass = ProcessPriorityClass.High
            Dim POLLData As Object : POLLData = frmCommunications.PollData("cavSet", "cavSet=")
            ResponceString = POLLData
            If InStr(POLLData, "Unknown Command/Key") Or POLLData = "ERROR" Then
                MsgBox(POLLData, MsgBoxStyle.Critical, POLLData)
            Else
                AVC_command = "cavSet="
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_macAddr, POLLData)
                POLLData = POLLData.split("="c)
                POLLData = Trim(POLLData(1))
                Dim POLLDelimiter As Char : POLLDelimiter = ","
                Dim VALUE() As String : VALUE = POLLData.Split(POLLDelimiter)
                ' Four positional fields are expected. A shorter reply updates only the leading
                ' ones before the exception.
                AVC5_cavSet1 = VALUE(0)
                AVC5_cavSet2 = VALUE(1)
                AVC5_cavSet3 = VALUE(2)
                AVC5_cavSet4 = VALUE(3)
            End If
        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub
    Sub AVC5_avSet()
        Try
            Dim proc = Process.GetCurrentProcess()
            proc.PriorityClass = ProcessPriorityClass.High
            Dim POLLData As Object : POLLData = frmCommunications.PollData("avSet", "avSet=")
            ResponceString = POLLData
            If InStr(POLLData, "Unknown Command/Key") Or POLLData = "ERROR" Then
                MsgBox(POLLData, MsgBoxStyle.Critical, POLLData)
            Else
                AVC_command = "avSet="
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_macAddr, POLLData)
                POLLData = POLLData.split("="c)
                POLLData = Trim(POLLData(1))
                Dim POLLDelimiter As Char : POLLDelimiter = ","
                Dim VALUE() As String : VALUE = POLLData.Split(POLLDelimiter)
                ' Field 0 is the mode, field 1 the out-of-service minimum sash percent and field 2
                ' the out-of-service volume setpoint, as the target names state.
                AVC5_avSet1_Mode = VALUE(0)
                AVC5_avSet2_oosMinSashPercent = VALUE(1)
                AVC5_avSet3_oosVolCtrlStpt = VALUE(2)
                ' Val parses the leading number, so "4" and "4.0" both set hibernate mode.
                ' Non-numeric text gives 0 and clears it.
                If Val(AVC5_avSet1_Mode) = 4 Then AVC_HibernateMode = True Else AVC_HibernateMode = False
            End If
        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub
    Sub AVC5_flSafeSet()
        Try
            Dim proc = Process.GetCurrentProcess()
            proc.PriorityClass = ProcessPriorityClass.High
            Dim POLLData As Object : POLLData = frmCommunications.PollData("flSafeSet", "flSafeSet=")
            ResponceString = POLLData
            If InStr(POLLData, "Unknown Command/Key") Or POLLData = "ERROR" Then
                MsgBox(POLLData, MsgBoxStyle.Critical, POLLData)
            Else
                AVC_command = "flSafeSet="
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_macAddr, POLLData)
                POLLData = POLLData.split("="c)
                POLLData = Trim(POLLData(1))
                Dim POLLDelimiter As Char : POLLDelimiter = ","
                Dim VALUE() As String : VALUE = POLLData.Split(POLLDelimiter)
                ' Only the first field of the flSafeSet reply is used, as the BACnet default
                ' setpoint.
                AVC5_flSafeSet_bacNETDefaultStpt = VALUE(0)
            End If
        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            ' Same debug reporting as the other polls. On the non-debug path nothing is reported,
            ' and the earlier fields stay as they were.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub
End Module
