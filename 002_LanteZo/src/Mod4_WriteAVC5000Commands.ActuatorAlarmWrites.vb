' Writes actuator limit, actuator override, CFM alarm, max CFM and deviation alarm settings to the
' AVC5000 through frmCommunications.PollData, then parses the device's "key=a,b,..." reply back
' into module-level fields. Each method builds its command from the shared values v1 to v7, so
' callers must set those first, and each raises the process priority to High before polling. A
' reply containing "Unknown Command/Key", or equal to "ERROR", gets a critical message box instead
' of being parsed. Write_AVC5_maxCfm has no Try block, so its exceptions reach the caller, while
' the other methods route theirs to debug-flag dialogs.
Partial Module Mod4_WriteAVC5000Commands


#Region "AVC5000 Commands"
    'Create scripts for live data and command change input

    Public Sub Write_AVC5_actLimit()
        Try
            ' Priority is raised to High here and never lowered in these methods, so it stays High
            ' after the call returns.
            Dim currentProcess As Process = Process.GetCurrentProcess()
            currentProcess.PriorityClass = ProcessPriorityClass.High
            ' With v1 to v4 set to 10, 90, 5 and 3 the command sent is "actLimit=10,90,5,3"; the
            ' raw reply is kept in ResponceString.
            Dim temp = frmCommunications.PollData("actLimit", "actLimit=" & v1 & "," & v2 & "," & v3 & "," & v4)
            ResponceString = temp
            ' A nonzero InStr position or a True comparison makes the Or nonzero, so either error
            ' form skips parsing.
            If InStr(temp, "Unknown Command/Key") Or temp = "ERROR" Then
                'Put up a message
                MsgBox(temp, MsgBoxStyle.Critical, temp)

            Else

                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_macAddr, temp)
                ' Only the text after the first "=" is kept, so a reply with no "=" raises an
                ' index error, which lands in the Catch below.
                temp = temp.split("="c)
                temp = Trim(temp(1))
                ' Fields fill by position, so "actLimit=10,90,5,3" gives lo "10", hi "90",
                ' deviation percent "5" and in-delay "3"; fewer than four items throws after the
                ' earlier fields are already assigned.
                Dim strArray() As String = temp.Split(","c)
                AVC5_actLimit_lo = strArray(0)
                AVC5_actLimit_hi = strArray(1)
                AVC5_actLimit_ActuatorDeviationFaultPercent = strArray(2)
                AVC5_actLimit_ActuatorFaultInDelay = strArray(3)

            End If

        Catch ex As Exception
            ' With DebugModeFlag set, the user may force an exit; ForceCloseFromMainUI is set
            ' before Application.Exit, and End then stops the process at once.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")

                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            ' DebugModeVFlag shows the message and stack trace as separate boxes; with neither
            ' flag set, the exception is swallowed and the method just returns.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try

    End Sub

    Public Sub Write_AVC5_actOvr()
        Try
            Dim currentProcess As Process = Process.GetCurrentProcess()
            currentProcess.PriorityClass = ProcessPriorityClass.High
            ' A reply of "actOvr=1,50" sets Enabled to "1" and Position to "50".
            Dim temp = frmCommunications.PollData("actOvr", "actOvr=" & v1 & "," & v2)
            ResponceString = temp
            If InStr(temp, "Unknown Command/Key") Or temp = "ERROR" Then
                'Put up a message
                MsgBox(temp, MsgBoxStyle.Critical, temp)

            Else
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_macAddr, temp)
                temp = temp.split("="c)
                temp = Trim(temp(1))
                Dim strArray() As String = temp.Split(","c)
                AVC5_actOvr_Enabled = strArray(0)
                AVC5_actOvr_Position = strArray(1)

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
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try

    End Sub


    Public Sub Write_AVC5_cfmAlrm()
        Try
            Dim currentProcess As Process = Process.GetCurrentProcess()
            currentProcess.PriorityClass = ProcessPriorityClass.High
            ' The seven values are read back in the same order: out delay, in delay, lower
            ' threshold, upper threshold, polarity, enabled and status.
            Dim temp = frmCommunications.PollData("cfmAlrm", "cfmAlrm=" & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5 & "," & v6 & "," & v7)
            ResponceString = temp
            If InStr(temp, "Unknown Command/Key") Or temp = "ERROR" Then
                'Put up a message
                MsgBox(temp, MsgBoxStyle.Critical, temp)

            Else
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_macAddr, temp)
                temp = temp.split("="c)
                temp = Trim(temp(1))
                Dim strArray() As String = temp.Split(","c)
                AVC5_cfmAlrmOutDelay = strArray(0)
                AVC5_cfmAlrmIndelay = strArray(1)
                AVC5_cfmAlrmLowerthreshold = strArray(2)
                AVC5_cfmAlrmUpperThreshold = strArray(3)
                AVC5_cfmAlrmPolarity = strArray(4)
                AVC5_cfmAlrmEnabled = strArray(5)
                AVC5_cfmAlrmStatus = strArray(6)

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
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Unlike its neighbours, this method does not update ResponceString and catches nothing, so a
    ''' bad reply throws to the caller.
    ''' </summary>
    Public Sub Write_AVC5_maxCfm()

        Dim currentProcess As Process = Process.GetCurrentProcess()
        currentProcess.PriorityClass = ProcessPriorityClass.High
        Dim temp = frmCommunications.PollData("maxCfm", "maxCfm=" & v1 & "," & v2)
        If InStr(temp, "Unknown Command/Key") Or temp = "ERROR" Then
            'Put up a message
            MsgBox(temp, MsgBoxStyle.Critical, temp)

            ' Only rejected replies are logged, each prefixed with the time of day.
            If LogRxErrors = True Then
                ' File number 3 must already be open whenever LogRxErrors is set, or PrintLine
                ' throws.
                PrintLine(3, TimeOfDay & "_" & "Command: " & "maxCfm=" & v1 & "," & v2 & "Response: " & temp)
            End If
        Else

            ' The raw reply goes on the btn_MaxCfm tooltip rather than btn_macAddr.
            frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_MaxCfm, temp)
            temp = temp.split("="c)
            temp = Trim(temp(1))
            Dim strArray() As String = temp.Split(","c)
            ' Values are parsed with the invariant culture, so a reply such as "maxCfm=1200.5,900"
            ' parses whatever the machine's decimal separator.
            maxCfm1_2 = Double.Parse(strArray(0), Globalization.CultureInfo.InvariantCulture)
            ' A reply such as "maxCfm=1200.5,900" gives 1200.5 and 900; non-numeric text raises a
            ' FormatException that is not caught here.
            maxCfm3_4 = Double.Parse(strArray(1), Globalization.CultureInfo.InvariantCulture)

        End If

    End Sub
    Public Sub Write_AVC5_devAlrm()
        Try
            Dim currentProcess As Process = Process.GetCurrentProcess()
            currentProcess.PriorityClass = ProcessPriorityClass.High
            ' Uses the same seven-field layout as cfmAlrm but fills the separate devAlrm fields.
            Dim temp = frmCommunications.PollData("devAlrm", "devAlrm=" & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5 & "," & v6 & "," & v7)
            ResponceString = temp
            If InStr(temp, "Unknown Command/Key") Or temp = "ERROR" Then
                'Put up a message
                MsgBox(temp, MsgBoxStyle.Critical, temp)

            Else
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_macAddr, temp)
                temp = temp.split("="c)
                temp = Trim(temp(1))
                Dim strArray() As String = temp.Split(","c)
                AVC5_devAlrmOutDelay = strArray(0)
                AVC5_devAlrmIndelay = strArray(1)
                AVC5_devAlrmLowerthreshold = strArray(2)
                AVC5_devAlrmUpperThreshold = strArray(3)
                AVC5_devAlrmPolarity = strArray(4)
                AVC5_devAlrmEnabled = strArray(5)
                AVC5_devAlrmStatus = strArray(6)

            End If

        Catch ex As Exception
            ' Error handling matches the other methods: dialogs appear only when the debug flags
            ' are set.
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
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

#End Region


End Module
