' Each public sub reads one setting from the AVC5000 controller and has no return value. It
' queries through frmCommunications.PollData and keeps the raw reply in ResponceString. On success
' it cuts the text after "=" at each comma and copies the pieces, by position, into module-level
' fields that callers read afterwards. Every sub follows the same steps: raise the process
' priority, poll, reject "Unknown Command/Key" or "ERROR" replies, record AVC_command, put the raw
' reply in a tooltip, then parse. Exceptions are reported only when a debug flag is set, and
' otherwise pass silently.
Partial Module Mod2_PollAVC5000Commands

    ''' <summary>
    ''' Expects four comma-separated values. For example, the reply "actLimit= 10,90,5,3" splits at
    ''' "=" into "actLimit" and " 10,90,5,3". Trim then gives "10,90,5,3", and the comma split fills
    ''' lo=10, hi=90, then 5 and 3 for the last two fields.
    ''' </summary>
    Public Sub AVC5_actLimit()
        Dim thisprocess As Process
        Dim AVC_ret As Object
        Dim delimit_char As Char
        Dim BiasRecords() As String
        Try
            thisprocess = System.Diagnostics.Process.GetCurrentProcess
            ' The priority change applies to the whole process and is never restored here, so it
            ' stays High after the sub returns.
            thisprocess.PriorityClass = ProcessPriorityClass.High
            AVC_ret = frmCommunications.PollData("actLimit", "actLimit=")
            ' Stored before the error check, so ResponceString holds the reply even when it is an
            ' error text.
            ResponceString = AVC_ret

            ' InStr returns a position, and Or combines it bitwise with the Boolean; any nonzero
            ' result counts as true. This Or does not short-circuit, so both tests always run.
            If InStr(AVC_ret, "Unknown Command/Key") Or AVC_ret = "ERROR" Then
                ' The reply is shown as both text and caption, and parsing is skipped, so the
                ' fields keep their earlier values.
                MsgBox(AVC_ret, MsgBoxStyle.Critical, AVC_ret)
            Else
                ' Set only on the success path, so after a rejected reply AVC_command still names
                ' the previous successful command.
                AVC_command = "actLimit="
                ' Each successful poll overwrites the button's tooltip, so it shows the most
                ' recent raw reply.
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_macAddr, AVC_ret)
                ' AVC_ret is an Object, so Split and Trim are late-bound here; the variable holds
                ' an array and then a string again. Only element 1 is kept, so any text after a
                ' second "=" is dropped.
                AVC_ret = AVC_ret.split("="c)
                AVC_ret = Trim(AVC_ret(1))
                delimit_char = ","
                ' If the reply has fewer pieces than are read below, indexing throws and the Catch
                ' runs. Fields assigned before the failing index keep their new values, and later
                ' ones keep their old values.
                BiasRecords = AVC_ret.Split(delimit_char)
                AVC5_actLimit_lo = BiasRecords(0)
                AVC5_actLimit_hi = BiasRecords(1)
                AVC5_actLimit_ActuatorDeviationFaultPercent = BiasRecords(2)
                AVC5_actLimit_ActuatorFaultInDelay = BiasRecords(3)
            End If
        Catch ex As Exception
            ' In debug mode the full exception is shown and the user may force an exit. Answering
            ' Yes sets ForceCloseFromMainUI before Application.Exit, and End then stops the
            ' program at once.
            If DebugModeFlag Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            ' Checked independently of DebugModeFlag, so both sets of messages can appear. If
            ' neither flag is set, the exception is swallowed with no notice.
            If DebugModeVFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Expects two values. The first goes to AVC5_actOvr_Enabled and the second to
    ''' AVC5_actOvr_Position, with the same parsing and error handling as AVC5_actLimit.
    ''' </summary>
    Public Sub AVC5_actOvr()
        Dim thisprocess As Process
        Dim AVC_ret As Object
        Dim delimit_char As Char
        Dim BiasRecords() As String
        Try
            thisprocess = System.Diagnostics.Process.GetCurrentProcess
            thisprocess.PriorityClass = ProcessPriorityClass.High

            AVC_ret = frmCommunications.PollData("actOvr", "actOvr=")
            ResponceString = AVC_ret

            If InStr(AVC_ret, "Unknown Command/Key") Or AVC_ret = "ERROR" Then
                MsgBox(AVC_ret, MsgBoxStyle.Critical, AVC_ret)
            Else
                AVC_command = "actOvr="
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_macAddr, AVC_ret)
                AVC_ret = AVC_ret.split("="c)
                AVC_ret = Trim(AVC_ret(1))
                delimit_char = ","
                BiasRecords = AVC_ret.Split(delimit_char)
                AVC5_actOvr_Enabled = BiasRecords(0)
                AVC5_actOvr_Position = BiasRecords(1)
            End If
        Catch ex As Exception
            If DebugModeFlag Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            If DebugModeVFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Expects seven values in this order: out delay, in delay, lower threshold, upper threshold,
    ''' polarity, enabled, status. A shorter reply updates only the leading fields before the index
    ''' error.
    ''' </summary>
    Public Sub AVC5_cfmAlrm()
        Dim thisprocess As Process
        Dim AVC_ret As Object
        Dim delimit_char As Char
        Dim BiasRecords() As String
        Try
            thisprocess = System.Diagnostics.Process.GetCurrentProcess
            thisprocess.PriorityClass = ProcessPriorityClass.High
            AVC_ret = frmCommunications.PollData("cfmAlrm", "cfmAlrm=")
            ResponceString = AVC_ret

            If InStr(AVC_ret, "Unknown Command/Key") Or AVC_ret = "ERROR" Then
                MsgBox(AVC_ret, MsgBoxStyle.Critical, AVC_ret)
            Else
                AVC_command = "cfmAlrm="
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_macAddr, AVC_ret)
                AVC_ret = AVC_ret.split("="c)
                AVC_ret = Trim(AVC_ret(1))
                delimit_char = ","
                BiasRecords = AVC_ret.Split(delimit_char)
                AVC5_cfmAlrmOutDelay = BiasRecords(0)
                AVC5_cfmAlrmIndelay = BiasRecords(1)
                AVC5_cfmAlrmLowerthreshold = BiasRecords(2)
                AVC5_cfmAlrmUpperThreshold = BiasRecords(3)
                AVC5_cfmAlrmPolarity = BiasRecords(4)
                AVC5_cfmAlrmEnabled = BiasRecords(5)
                AVC5_cfmAlrmStatus = BiasRecords(6)

            End If
        Catch ex As Exception
            If DebugModeFlag Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            If DebugModeVFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same seven-value layout as AVC5_cfmAlrm but fills the devAlrm fields. A reply such
    ''' as "devAlrm=1,2,3,4,5,6,7" maps 1 to AVC5_devAlrmOutDelay through 7 to AVC5_devAlrmStatus.
    ''' </summary>
    Public Sub AVC5_devAlrm()
        Dim thisprocess As Process
        Dim AVC_ret As Object
        Dim delimit_char As Char
        Dim BiasRecords() As String
        Try
            thisprocess = System.Diagnostics.Process.GetCurrentProcess
            thisprocess.PriorityClass = ProcessPriorityClass.High
            AVC_ret = frmCommunications.PollData("devAlrm", "devAlrm=")
            ResponceString = AVC_ret

            If InStr(AVC_ret, "Unknown Command/Key") Or AVC_ret = "ERROR" Then
                MsgBox(AVC_ret, MsgBoxStyle.Critical, AVC_ret)
            Else
                AVC_command = "devAlrm="
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_macAddr, AVC_ret)
                AVC_ret = AVC_ret.split("="c)
                AVC_ret = Trim(AVC_ret(1))
                delimit_char = ","
                BiasRecords = AVC_ret.Split(delimit_char)
                AVC5_devAlrmOutDelay = BiasRecords(0)
                AVC5_devAlrmIndelay = BiasRecords(1)
                AVC5_devAlrmLowerthreshold = BiasRecords(2)
                AVC5_devAlrmUpperThreshold = BiasRecords(3)
                AVC5_devAlrmPolarity = BiasRecords(4)
                AVC5_devAlrmEnabled = BiasRecords(5)
                AVC5_devAlrmStatus = BiasRecords(6)

            End If
        Catch ex As Exception
            If DebugModeFlag Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            If DebugModeVFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Only the first value is used. A reply without commas still parses, because Split returns a
    ''' one-element array, and extra values are ignored.
    ''' </summary>
    Public Sub AVC5_cfmBiasSet()
        Dim thisprocess As Process
        Dim AVC_ret As Object
        Dim delimit_char As Char
        Dim BiasRecords() As String
        Try
            thisprocess = System.Diagnostics.Process.GetCurrentProcess
            thisprocess.PriorityClass = ProcessPriorityClass.High
            AVC_ret = frmCommunications.PollData("cfmBiasSet", "cfmBiasSet=")
            ResponceString = AVC_ret

            If InStr(AVC_ret, "Unknown Command/Key") Or AVC_ret = "ERROR" Then
                MsgBox(AVC_ret, MsgBoxStyle.Critical, AVC_ret)
            Else
                AVC_command = "cfmBiasSet="
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_macAddr, AVC_ret)
                AVC_ret = AVC_ret.split("="c)
                AVC_ret = Trim(AVC_ret(1))
                delimit_char = ","
                BiasRecords = AVC_ret.Split(delimit_char)
                ' An empty text after "=" gives an empty string here rather than an error, since
                ' Split of an empty string yields one empty element.
                AVC5_cfmBiasSetValue = BiasRecords(0)
            End If
        Catch ex As Exception
            If DebugModeFlag Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            If DebugModeVFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

End Module
