' Sends one text command each to the device through frmCommunications.PollData and unpacks the
' reply into module-level fields. Every routine follows the same path: it raises the process
' priority, polls, and stores the raw reply in ResponceString. On an error reply it shows a
' message box; otherwise it records AVC_command, puts the reply in the version button's tooltip,
' takes the text after the first "=", and splits it on commas into the fields. Exceptions only
' surface to the user when the debug flags are set.
Partial Module Mod2_PollAVC5000Commands

#Region "AccuMate 5XXX Commands"

    'Polls for revision information
#Region "Normal version (ASCII only) command"
    Sub AVC5_version()
        Try
            'using If then for type safety
            'the error check if all good returns strings

            Dim pollTimer As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
            ' The whole process is raised to High priority before the poll, and nothing here
            ' resets it, so it stays raised after the method returns.
            pollTimer.PriorityClass = ProcessPriorityClass.High


            ' The reply is held in ResVal and also copied to the shared ResponceString, so other
            ' code can read the last raw reply whether or not it parsed.
            Dim ResVal = frmCommunications.PollData("version", "version=1")
            ResponceString = ResVal

            ' InStr gives the match position, which is zero when the text is absent. The Or is
            ' therefore true when the reply contains the unknown-command text anywhere or is
            ' exactly "ERROR". In that case no field is touched and the previous values stay.
            If InStr(ResVal, "Unknown Command/Key") Or ResVal = "ERROR" Then
                MsgBox(ResVal, MsgBoxStyle.Critical, ResVal)
            Else
                ' AVC_command records the last command whose reply passed the error check.
                AVC_command = "version="
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_version, ResVal)

                ' ResVal is reused: first it holds the split array, then the trimmed text after
                ' the first "=". Anything after a second "=" is dropped, because only element 1 is
                ' kept.
                ResVal = ResVal.split("="c)
                ResVal = Trim(ResVal(1))


                Dim exV As Char = ","
                Dim myVal As String() = ResVal.Split(exV)

                AVC5_TransmitterVersion = myVal(0) 'revision
                Dim RevStr As String() = myVal(0).Split(".")
                FWVersionMajor = CInt(RevStr(0).Substring(1))
                FWVersionMinor = Val(RevStr(1))
                FWVersionBeta = Val(RevStr(2))
                ' A revision with fewer than four dot parts, or a fourth part shorter than three
                ' characters, throws here. The Catch then handles it, and the compile time and
                ' display version keep their old values.
                FWVersionAlpha = Val(RevStr(3).Substring(0, 3))
                ' Fields are read by position, so the reply must list revision, compile time and
                ' display version in that order, separated by commas.
                AVC5_TransmitterCompileTime = myVal(1) 'compiletime
                AVC5_DisplayVersion = myVal(2) 'displayVer
            End If
        Catch ex As Exception
            ' In debug mode the full exception is shown, and the user may force the program
            ' closed.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ' ForceCloseFromMainUI is set before Application.Exit so other code can tell
                    ' that this exit was forced. End then stops the process outright.
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            ' A second, separate flag shows only the message and the stack trace. With both flags
            ' off, the exception is swallowed silently.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub
#End Region

#Region "Normal diPoll (ASCII only) command"
    Sub AVC5_diPoll()
        Try
            'using If then for type safety
            'the error check if all good returns strings

            Dim pollTimer As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
            pollTimer.PriorityClass = ProcessPriorityClass.High

            ' This poll and the ones after it pass "name=" as the second argument, while the
            ' version poll passes "version=1".
            Dim ResVal = frmCommunications.PollData("diPoll", "diPoll=")
            ResponceString = ResVal

            If InStr(ResVal, "Unknown Command/Key") Or ResVal = "ERROR" Then
                MsgBox(ResVal, MsgBoxStyle.Critical, ResVal)
            Else
                AVC_command = "diPoll="
                ' The tooltip target is btn_version here as well, so the version button shows
                ' whichever poll reply last passed.
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_version, ResVal)

                ResVal = ResVal.split("="c)
                ResVal = Trim(ResVal(1))


                Dim exV As Char = ","
                Dim myVal As String() = ResVal.Split(exV)

                ' The first comma field is the plain value and the second is the filtered value. A
                ' reply with only one field throws on the second index, after the first has
                ' already been stored.
                AVC5_diPollValue = myVal(0) 'diValue
                AVC5_diPollValueFiltered = myVal(1) 'diValueFilt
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
#End Region

#Region "Normal doSet (ASCII only) command"
    Sub AVC5_doSet()
        Try
            'using If then for type safety
            'the error check if all good returns strings

            Dim pollTimer As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
            pollTimer.PriorityClass = ProcessPriorityClass.High

            ' doSet expects six comma-separated fields. Assignments run in order, so a short reply
            ' updates the leading fields before the exception, and the rest keep their old values.
            Dim ResVal = frmCommunications.PollData("doSet", "doSet=")
            ResponceString = ResVal

            If InStr(ResVal, "Unknown Command/Key") Or ResVal = "ERROR" Then
                MsgBox(ResVal, MsgBoxStyle.Critical, ResVal)
            Else
                AVC_command = "doSet="
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_version, ResVal)

                ResVal = ResVal.split("="c)
                ResVal = Trim(ResVal(1))


                Dim exV As Char = ","
                Dim myVal As String() = ResVal.Split(exV)

                ' Values are stored as the raw text between commas, without any number conversion.
                AVC5_doSetValue = myVal(0)
                AVC5_doSetMinVolHighFvDevPercent = myVal(1)
                AVC5_doSetMinVolHighFvTimeout = myVal(2)
                AVC5_doSetReBeepIntervalMins = myVal(3)
                AVC5_doSetReBeepExpMins = myVal(4)
                AVC5_doSetSashClosedLedColor = myVal(5)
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
#End Region

#Region "Normal flow (ASCII only) command"
    Sub AVC5_flow()
        Try
            'using If then for type safety
            'the error check if all good returns strings

            Dim pollTimer As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
            pollTimer.PriorityClass = ProcessPriorityClass.High

            ' The flow reply is read only up to its first comma field. Any further fields are
            ' ignored.
            Dim ResVal = frmCommunications.PollData("flow", "flow=")
            ResponceString = ResVal

            If InStr(ResVal, "Unknown Command/Key") Or ResVal = "ERROR" Then
                MsgBox(ResVal, MsgBoxStyle.Critical, ResVal)
            Else
                AVC_command = "flow="
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_version, ResVal)

                ResVal = ResVal.split("="c)
                ResVal = Trim(ResVal(1))


                Dim exV As Char = ","
                Dim myVal As String() = ResVal.Split(exV)

                ' A reply with nothing after "=" gives an empty first field, because Split always
                ' returns at least one element.
                AVC5_flowValue = myVal(0)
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
#End Region

#Region "Polls for PID flow values"
    Sub AVC5pidFlow()
        Try
            'using If then for type safety
            'the error check if all good returns strings

            Dim pollTimer As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
            pollTimer.PriorityClass = ProcessPriorityClass.High

            ' pidFlow expects twelve comma-separated fields, indexed 0 through 11.
            Dim ResVal = frmCommunications.PollData("pidFlow", "pidFlow=")
            ResponceString = ResVal

            If InStr(ResVal, "Unknown Command/Key") Or ResVal = "ERROR" Then
                MsgBox(ResVal, MsgBoxStyle.Critical, ResVal)
            Else
                AVC_command = "pidFlow="
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_version, ResVal)

                ResVal = ResVal.split("="c)
                ResVal = Trim(ResVal(1))


                Dim exV As Char = ","
                Dim myVal As String() = ResVal.Split(exV)

                ' Field order is fixed by position: flow, setpoint, output, integral, two
                ' readings, open percent, open area, alarm status, then the commanded setpoint and
                ' its min and max.
                AVC5_pidFflowCfm = myVal(0)
                AVC5_pidFflowSetpoint = myVal(1)
                AVC5_pidFlowOutput = myVal(2)
                AVC5_pidFlowIntegral = myVal(3)
                AVC5_pidFlowFv = myVal(4)
                AVC5_pidFlowSahaOpenPercent = myVal(5)
                AVC5_pidFlowFv2 = myVal(6)
                AVC5_pidFlowHoodTotalOpenArea = myVal(7)
                AVC5_pidFlowGalarmStatus = myVal(8)
                AVC5_pidFlowSetpointCmd = myVal(9)
                AVC5_pidFlowSetpointMin = myVal(10)
                ' A reply with eleven fields stores the first eleven and then throws here, leaving
                ' the max setpoint unchanged.
                AVC5_pidFlowSetpointMax = myVal(11)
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
            ' The error handling is the same as in the other polls, so a parse failure here is
            ' visible only with a debug flag on.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub
#End Region
#End Region

End Module
