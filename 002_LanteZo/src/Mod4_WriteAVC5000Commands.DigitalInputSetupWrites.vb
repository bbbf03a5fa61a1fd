' Sends configuration writes to the connected controller and copies the parsed reply fields into
' module-level AVC5_ variables. Each routine builds a command from the shared values v1 to v7 and
' passes a key and that command to frmCommunications.PollData. It stores the raw reply in
' ResponceString and reports an unknown-command or ERROR reply in a message box. Otherwise it
' takes the text after "=", splits it on commas and assigns the fields by fixed position. Every
' routine first raises the whole process to High priority and never lowers it again.
Partial Module Mod4_WriteAVC5000Commands
    Public Sub Write_AVC5_vavCfg_3()
        Try
            Dim MyProcess As Process = Process.GetCurrentProcess()
            MyProcess.PriorityClass = ProcessPriorityClass.High
            Dim response As Object
            ' The command is the key "vavCfg", then 3 as its first field, then the seven shared
            ' values v1 to v7 joined by commas.
            response = frmCommunications.PollData("vavCfg", "vavCfg=3" & "," & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5 & "," & v6 & "," & v7)

            ResponceString = response
            ' InStr returns the 1-based position of the text, or 0 when the text is absent, so any
            ' nonzero result counts as a rejected command.
            If InStr(response, "Unknown Command/Key") Or response = "ERROR" Then
                MsgBox(response, MsgBoxStyle.Critical, response)
            Else
                ' After a write is accepted, block 3 is polled again with no values, and the
                ' fields come from this read-back rather than from the write reply.
                response = frmCommunications.PollData("vavCfg", "vavCfg=3")
                ResponceString = response
                If InStr(response, "Unknown Command/Key") Or response = "ERROR" Then
                    MsgBox(response, MsgBoxStyle.Critical, response)
                Else
                    ' The full read-back text becomes the tooltip of the poll button, so the last
                    ' raw reply can be seen by hovering over it.
                    frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, response)

                    ' response is declared Object, so Split, indexing and Trim are resolved at run
                    ' time, and the variable changes from a string to an array and back to a
                    ' string. Only the segment between the first and second "=" is kept, so a
                    ' reply such as "k=a,b" yields "a,b".
                    response = response.split("="c)
                    response = Trim(response(1))
                    Dim SplitChar As Char = ","c
                    Dim Data() As String = response.Split(SplitChar)

                    ' Data(0) is read past and not stored. The reply must hold at least 30 comma
                    ' fields, because a shorter reply throws at the first missing index. Fields
                    ' before that index have already been assigned at that point, while later ones
                    ' keep their old values.
                    AVC5_vavCfg3Setpoint = Data(1)
                    AVC5_vavCfg3CfmMinVol = Data(2)
                    AVC5_vavCfg3CfmMaxVol = Data(3)
                    AVC5_vavCfg3CfmAlarmInDelay = Data(4)
                    AVC5_vavCfg3CfmAlarmOutDelay = Data(5)
                    AVC5_vavCfg3CfmAlarmLowerLimit = Data(6)
                    AVC5_vavCfg3CfmAlarmUpperLimit = Data(7)
                    AVC5_vavCfg3CfmAlarmEnable = Data(8)
                    AVC5_vavCfg3CfmDevAlarmInDelay = Data(9)
                    AVC5_vavCfg3CfmDevAlarmOutDelay = Data(10)
                    AVC5_vavCfg3CfmDevAlarmLowerLimit = Data(11)
                    AVC5_vavCfg3CfmDevAlarmUpperLimit = Data(12)
                    AVC5_vavCfg3CfmDevAlarmEnable = Data(13)
                    AVC5_vavCfg3FvAlarmInDelay = Data(14)
                    AVC5_vavCfg3FvAlarmOutDelay = Data(15)
                    AVC5_vavCfg3FvAlarmLowerLimit = Data(16)
                    AVC5_vavCfg3FvAlarmUpperLimit = Data(17)
                    AVC5_vavCfg3FvAlarmEnable = Data(18)
                    AVC5_vavCfg3FvDevAlarmInDelay = Data(19)
                    AVC5_vavCfg3FvDevAlarmOutDelay = Data(20)
                    AVC5_vavCfg3FvDevAlarmLowerLimit = Data(21)
                    AVC5_vavCfg3FvDevAlarmUpperLimit = Data(22)
                    AVC5_vavCfg3FvDevAlarmEnable = Data(23)
                    AVC5_vavCfg3SashPositionAlarmIndelay = Data(24)
                    AVC5_vavCfg3SashPositionAlarmOutDelay = Data(25)
                    AVC5_vavCfg3SashPositionAlarmLowerLimit = Data(26)
                    AVC5_vavCfg3SashPositionAlarmUpperLimit = Data(27)
                    AVC5_vavCfg3SashPositinAlarmEnable = Data(28)
                    AVC5_vavCfg3RelayInverted = Data(29)
                End If
            End If
        Catch ex As Exception
            ' With DebugModeFlag set, the exception is shown and the user may force a shutdown. In
            ' that case ForceCloseFromMainUI is set before Application.Exit, and End then stops
            ' the process at once.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    System.Windows.Forms.Application.Exit()
                    End
                End If
            End If
            ' With neither debug flag set, the exception is dropped silently and the caller gets
            ' no sign that the write failed.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

    Public Sub Write_AVC5_EnrgConsAlrm()
        Try
            Dim MyProcess As Process = Process.GetCurrentProcess()
            MyProcess.PriorityClass = ProcessPriorityClass.High
            Dim response As Object
            ' The command starts straight after "=" with v1, so all seven shared values are sent
            ' with no leading index field.
            response = frmCommunications.PollData("EnrgConsAlrm", "EnrgConsAlrm=" & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5 & "," & v6 & "," & v7)

            ResponceString = response
            If InStr(response, "Unknown Command/Key") Or response = "ERROR" Then
                MsgBox(response, MsgBoxStyle.Critical, response)
            Else
                ' Unlike the vavCfg routine, this one parses the reply to the write itself and
                ' makes no separate read-back poll.
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_macAddr, response)
                response = response.split("="c)
                response = Trim(response(1))
                Dim SplitChar As Char = ","c
                Dim Data() As String = response.Split(SplitChar)

                ' Indexing here starts at Data(0), so the reply needs at least 7 fields, and fewer
                ' throw into the Catch block.
                AVC5_EnrgConsAlrmState = Data(0)
                AVC5_EnrgConsAlrmEnabled = Data(1)
                AVC5_EnrgConsAlrmSensorDigitalInput = Data(2)
                AVC5_EnrgConsAlrmPresenceDetectedState = Data(3)
                AVC5_EnrgConsAlrmSashMaxOpenTrigger = Data(4)
                AVC5_EnrgConsAlrmInDelay = Data(5)
                AVC5_EnrgConsAlrmOutDelay = Data(6)
            End If
        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    System.Windows.Forms.Application.Exit()
                    End
                End If
            End If
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

    Public Sub Write_AVC5_BACnetFHSetpoint()
        Try
            Dim MyProcess As Process = Process.GetCurrentProcess()
            MyProcess.PriorityClass = ProcessPriorityClass.High
            Dim response As Object
            ' The command text is "BACnetFHSetpoint=," followed by v1 to v6, so the first field
            ' sent is empty and only six shared values are used.
            response = frmCommunications.PollData("BACnetFHSetpoint", "BACnetFHSetpoint=," & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5 & "," & v6)

            ResponceString = response
            If InStr(response, "Unknown Command/Key") Or response = "ERROR" Then
                MsgBox(response, MsgBoxStyle.Critical, response)
            Else
                ' This routine and the two around it all write the reply to the tooltip of
                ' btn_macAddr, so each one overwrites the tooltip left by the last.
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_macAddr, response)
                response = response.split("="c)
                response = Trim(response(1))
                Dim SplitChar As Char = ","c
                Dim Data() As String = response.Split(SplitChar)

                ' Six fields are read from Data(0) to Data(5), so a reply with fewer than 6 comma
                ' fields throws part way through these assignments.
                AVC5_BACnetFHSetpointValue = Data(0)
                AVC5_BACnetFHSetpointText = Data(1)
                AVC5_BACnetFHSetpointDi1Enabled = Data(2)
                AVC5_BACnetFHSetpointDi2Enabled = Data(3)
                AVC5_BACnetFHSetpointDi1State = Data(4)
                AVC5_BACnetFHSetpointDi2State = Data(5)
            End If
        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    System.Windows.Forms.Application.Exit()
                    End
                End If
            End If
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

    Public Sub Write_AVC5diCfg0()
        Try
            Dim MyProcess As Process = Process.GetCurrentProcess()
            MyProcess.PriorityClass = ProcessPriorityClass.High
            Dim response As Object
            ' Input 0 is chosen by the leading "0," and only v1 to v4 follow it, so any values
            ' left in v5 to v7 are not sent.
            response = frmCommunications.PollData("diCfg", "diCfg=0," & v1 & "," & v2 & "," & v3 & "," & v4)

            ResponceString = response
            If InStr(response, "Unknown Command/Key") Or response = "ERROR" Then
                MsgBox(response, MsgBoxStyle.Critical, response)
            Else
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_macAddr, response)
                response = response.split("="c)
                response = Trim(response(1))
                Dim SplitChar As Char = ","c
                Dim Data() As String = response.Split(SplitChar)

                ' The fields are read from index 1, and Data(0) is not stored. A reply needs at
                ' least 5 fields, for example "diCfg=0,a,b,c,d" gives ActiveInactiveDelay "a" and
                ' LcdMessage "d".
                AVC5_diCfg0ActiveInactiveDelay = Data(1)
                AVC5_diCfg0InactiveActiveDelay = Data(2)
                AVC5_diCfg0Enable = Data(3)
                AVC5_diCfg0LcdMessage = Data(4)
            End If
        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    System.Windows.Forms.Application.Exit()
                    End
                End If
            End If
            ' DebugModeVFlag is checked on its own, so with both flags set the stack trace shows
            ' only if the user declined the forced exit.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

End Module
