' Sends single maintenance commands to a device over a serial link and opens or closes that link.
' Each command sub raises the process priority, passes PollData the command name plus that name
' followed by "=", and stores the raw reply in the shared ResponceString. A reply that contains
' "Unknown Command/Key" or equals "ERROR" is shown as a critical message box. demoMode also parses
' its reply into DemoModeCurrentState. OpenCommPort must succeed before commands can reach the
' device, and CloseCommPort clears PollForData and DeviceAvailable.
Partial Module Mod2_PollCommands


    Sub flshDflt()
        Try

            ' The priority is set to High before the poll, and nothing in this module lowers it
            ' again, so it stays raised after the sub returns.
            Dim p As Process = Process.GetCurrentProcess()
            p.PriorityClass = ProcessPriorityClass.High

            ' Declared without a type, so PollResponse is an Object and string members called on
            ' it later are bound at run time.
            Dim PollResponse
            ' PollData does the actual serial exchange; whatever it returns, including an error
            ' text, becomes the reply checked below.
            PollResponse = frmCommunications.PollData("flshDflt", "flshDflt=")
            ' The reply goes into the shared ResponceString before any check, so other code sees
            ' it even when it is a fault text.
            ResponceString = PollResponse
            ' InStr gives the 1-based position of the phrase or 0, and Or combines that Integer
            ' with the Boolean bitwise. For example, "Unknown Command/Key" found at position 1
            ' gives 1 Or 0, which is nonzero and so True. For a reply of "ERROR", InStr gives 0
            ' and the comparison gives -1, so 0 Or -1 is also True.
            Dim FaultFound As Boolean = (InStr(PollResponse, "Unknown Command/Key", Microsoft.VisualBasic.CompareMethod.Binary) Or PollResponse = "ERROR")

            ' The faulty reply is used as both the text and the title of the box; a good reply is
            ' kept silently in ResponceString.
            If FaultFound Then
                MsgBox(PollResponse, MsgBoxStyle.Critical, PollResponse)
            End If

        Catch ex As Exception
            ' The two debug flags are checked separately; if neither is set, the exception is
            ' swallowed and the sub simply returns.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                ' Application.Exit is followed by End, so choosing Yes ends the process at once
                ' instead of waiting for the message loop to finish.
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")

                If MessageResponse = MsgBoxResult.Yes Then
                    ' ForceCloseFromMainUI is set before the exit starts, so it is already true
                    ' while forms are being closed.
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If

            ' This shows the message and the stack trace in two separate boxes, one after the
            ' other.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

    Sub mark()
        Try
            Dim p As Process = Process.GetCurrentProcess()
            p.PriorityClass = ProcessPriorityClass.High

            Dim PollResponse
            ' Same round trip as flshDflt, using the "mark" command.
            PollResponse = frmCommunications.PollData("mark", "mark=")
            ResponceString = PollResponse
            Dim FaultFound As Boolean = (InStr(PollResponse, "Unknown Command/Key", Microsoft.VisualBasic.CompareMethod.Binary) Or PollResponse = "ERROR")

            If FaultFound Then
                MsgBox(PollResponse, MsgBoxStyle.Critical, PollResponse)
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

    Sub sysReset()
        Try
            Dim p As Process = Process.GetCurrentProcess()
            p.PriorityClass = ProcessPriorityClass.High

            Dim PollResponse
            ' Same round trip, using the "sysReset" command; nothing here waits for the device or
            ' reconnects after the reset.
            PollResponse = frmCommunications.PollData("sysReset", "sysReset=")
            ResponceString = PollResponse
            Dim FaultFound As Boolean = (InStr(PollResponse, "Unknown Command/Key", Microsoft.VisualBasic.CompareMethod.Binary) Or PollResponse = "ERROR")

            If FaultFound Then
                MsgBox(PollResponse, MsgBoxStyle.Critical, PollResponse)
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

    Sub dataDump()
        Try
            Dim p As Process = Process.GetCurrentProcess()
            p.PriorityClass = ProcessPriorityClass.High
            Dim PollResponse
            ' The dump reply is not parsed here; it is only kept in ResponceString.
            PollResponse = frmCommunications.PollData("dataDump", "dataDump=")
            ResponceString = PollResponse
            Dim FaultFound As Boolean = (InStr(PollResponse, "Unknown Command/Key", Microsoft.VisualBasic.CompareMethod.Binary) Or PollResponse = "ERROR")

            If FaultFound Then
                MsgBox(PollResponse, MsgBoxStyle.Critical, PollResponse)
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

    Sub dataDump1()
        Try
            Dim p As Process = Process.GetCurrentProcess()
            p.PriorityClass = ProcessPriorityClass.High
            Dim PollResponse
            ' Same as dataDump, with the "dataDump1" key.
            PollResponse = frmCommunications.PollData("dataDump1", "dataDump1=")
            ResponceString = PollResponse
            Dim FaultFound As Boolean = (InStr(PollResponse, "Unknown Command/Key", Microsoft.VisualBasic.CompareMethod.Binary) Or PollResponse = "ERROR")

            If FaultFound Then
                MsgBox(PollResponse, MsgBoxStyle.Critical, PollResponse)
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

    Sub dataDump2()
        Try
            Dim p As Process = Process.GetCurrentProcess()
            p.PriorityClass = ProcessPriorityClass.High
            Dim PollResponse
            ' Same as dataDump, with the "dataDump2" key.
            PollResponse = frmCommunications.PollData("dataDump2", "dataDump2=")
            ResponceString = PollResponse
            Dim FaultFound As Boolean = (InStr(PollResponse, "Unknown Command/Key", Microsoft.VisualBasic.CompareMethod.Binary) Or PollResponse = "ERROR")

            If FaultFound Then
                MsgBox(PollResponse, MsgBoxStyle.Critical, PollResponse)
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

    Sub demoMode()
        Try
            Dim p As Process = Process.GetCurrentProcess()
            p.PriorityClass = ProcessPriorityClass.High
            Dim PollResponse
            ' Unlike the other commands, a good reply here is parsed to update
            ' DemoModeCurrentState.
            PollResponse = frmCommunications.PollData("demoMode", "demoMode=")
            ResponceString = PollResponse
            Dim FaultFound As Boolean = (InStr(PollResponse, "Unknown Command/Key", Microsoft.VisualBasic.CompareMethod.Binary) Or PollResponse = "ERROR")

            If FaultFound Then
                MsgBox(PollResponse, MsgBoxStyle.Critical, PollResponse)
            Else
                ' The tooltip shows the full raw reply, set before parsing, so it still updates if
                ' the parsing below throws.
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_flowStatus, PollResponse)
                Dim content() As String
                ' Only the text between the first and second "=" is kept. If the reply has no "=",
                ' index 1 is out of range and the exception goes to the handler below, leaving
                ' DemoModeCurrentState unchanged.
                PollResponse = Trim(PollResponse.split("="c)(1))
                Dim delimiter As Char = ","c
                ' For example, "demoMode=1,5" becomes "1,5" above, and splitting on commas gives
                ' {"1","5"}.
                content = PollResponse.Split(delimiter)
                ' Only the first comma-separated field is stored; with "1,5" it is "1".
                DemoModeCurrentState = content(0)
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

    Sub bslReq()
        Try
            Dim p As Process = Process.GetCurrentProcess()
            p.PriorityClass = ProcessPriorityClass.High
            Dim PollResponse
            ' Same round trip, using the "bslReq" command.
            PollResponse = frmCommunications.PollData("bslReq", "bslReq=")
            ResponceString = PollResponse
            Dim FaultFound As Boolean = (InStr(PollResponse, "Unknown Command/Key", Microsoft.VisualBasic.CompareMethod.Binary) Or PollResponse = "ERROR")

            If FaultFound Then
                MsgBox(PollResponse, MsgBoxStyle.Critical, PollResponse)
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

    Sub OpenCommPort()
        Try
            Dim p As Process = Process.GetCurrentProcess()
            ' The port's own settings are not set here, so they must already be set before this
            ' sub opens it.
            p.PriorityClass = ProcessPriorityClass.High
            ' 1. Verify that a Comm port has been selected
            If (frmCommunications.lbUSBDevices.SelectedItem <> "") And (frmCommunications.cmboComBaud.SelectedItem <> "") Then
                ' 2. Open a Comm Connection
                If Not frmCommunications.SerialPort1.IsOpen Then ' Only open if not already connected. 
                    ' If Open throws, for example because the port is busy, control jumps to the
                    ' handler: DeviceAvailable stays as it was and the buttons below are not
                    ' changed.
                    frmCommunications.SerialPort1.Open()
                    DeviceAvailable = True
                End If
                ' The buttons are updated even when the port was already open, so the UI ends up
                ' in the connected state either way.
                frmCommunications.btnConnect.Enabled = False
                frmCommunications.btnDisconnect.Enabled = True
                frmCommunications.btnSend.Enabled = True
            Else
                ' With a missing selection the port is not touched and the buttons keep their
                ' current state.
                MsgBox("Please Check:" & vbNewLine & vbNewLine & "1. Insight Comm Port Selection." & vbNewLine & vbNewLine & "2. Computer Connection To The Device")
                Exit Sub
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

    ''' <summary>
    ''' There is no Try here, so an exception from Close goes to the caller, and the button updates
    ''' after it are then skipped.
    ''' </summary>
    Public Sub CloseCommPort()
        ' 1. Close the Comm Port
        frmMain.tssl1CommStatus.BackColor = Color.Transparent
        ' Polling is switched off before the port closes.
        PollForData = False
        frmCommunications.SerialPort1.Close()
        ' DeviceAvailable is cleared after Close, so it stays true if Close throws.
        DeviceAvailable = False
        frmCommunications.btnConnect.Enabled = True
        frmCommunications.btnDisconnect.Enabled = False
    End Sub


End Module
