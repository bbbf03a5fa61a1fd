' Reads setup values from the controller by sending one query per sub through
' frmCommunications.PollData and copying the comma-separated reply into AVC5_ module variables.
' Every sub follows the same path: raise the process priority, poll, save the raw reply in
' ResponceString, and reject replies that contain "Unknown Command/Key" or equal "ERROR". On
' success it records the command in AVC_command, shows the reply as a tooltip, keeps the text
' after the first "=" and splits it on commas. The vavCfg and diCfg subs store fields from index 1
' onward, while EnrgConsAlrm and BACnetFHSetpoint store from index 0. Any exception is caught and
' then shown or ignored depending on DebugModeFlag and DebugModeVFlag.
Partial Module Mod2_PollAVC5000Commands

#Region "This Section of subs do Polling for AVC5 Commands,  AVC500Poll File "
    'These subroutines should be called after firmware version has been determined.

    'This polling command should ONLY be called once during the initial polling of the AV device and stored
    '  as a constant in the AVC5_global_vars membervar file.
    '  or just child class the AVProbePoll file with a new version of this command
    'DO NOT added to the normal loop polling file.

#Region "AVC5 SETUP"

    '  '  =====================        NEW 5000 SERIERS PROBE COMMANDS =========================
    ' vavCfg 0..7
    Public Sub AVC5_vavCfg_3()
        Try
            ' Raises the priority of the whole application process to High, not just this thread.
            ' Nothing in this sub sets it back, so it stays High after the poll returns.
            Dim MyProcess As Process = Process.GetCurrentProcess()
            MyProcess.PriorityClass = ProcessPriorityClass.High
            ' Temp is declared with no type, so it is an Object. It first holds the reply string
            ' and later the String array from Split, and the Split and index calls on it are
            ' resolved late-bound at run time.
            Dim Temp

            ' Sends the text "vavCfg=3" through the communications form and treats whatever comes
            ' back as the reply string from here on.
            Temp = frmCommunications.PollData("vavCfg", "vavCfg=" & "3")
            ResponceString = Temp  ' revision for DEBUG report
            ' InStr returns a 1-based match position or 0, and Or combines it bitwise with the
            ' Boolean, so any match position counts as true. On either failure reply the message
            ' box uses the reply as both its text and its title, and no globals are changed.
            If InStr(Temp, "Unknown Command/Key") Or Temp = "ERROR" Then
                MsgBox(Temp, MsgBoxStyle.Critical, Temp)
            Else
                ' Records the last command that succeeded. This text has a space after the "=",
                ' unlike the text actually sent.
                AVC_command = "vavCfg= 3"
                '  Ok dokey command worked, so now strip all extraneous characters from the response..
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, Temp)
                ' Split breaks on every "=", so element 1 is only the text between the first and
                ' second "=". A reply with no "=" gives a one-element array, and Temp(1) then
                ' throws into the Catch before any global is set.
                Temp = Temp.split("="c)
                Temp = Trim(Temp(1))
                Dim myComma As Char = ","c
                ' For example, a reply "vavCfg= 3,120,80" trims to "3,120,80", which gives
                ' arrAOPollVals(0) = "3", (1) = "120" and (2) = "80". Element 0 is never stored by
                ' this sub.
                Dim arrAOPollVals As String() = Temp.Split(myComma)
                '   set global variables
                AVC5_vavCfg3Setpoint = arrAOPollVals(1)
                AVC5_vavCfg3CfmMinVol = arrAOPollVals(2)
                AVC5_vavCfg3CfmMaxVol = arrAOPollVals(3)
                AVC5_vavCfg3CfmAlarmInDelay = arrAOPollVals(4)
                AVC5_vavCfg3CfmAlarmOutDelay = arrAOPollVals(5)
                AVC5_vavCfg3CfmAlarmLowerLimit = arrAOPollVals(6)
                AVC5_vavCfg3CfmAlarmUpperLimit = arrAOPollVals(7)
                AVC5_vavCfg3CfmAlarmEnable = arrAOPollVals(8)
                AVC5_vavCfg3CfmDevAlarmInDelay = arrAOPollVals(9)
                AVC5_vavCfg3CfmDevAlarmOutDelay = arrAOPollVals(10)
                AVC5_vavCfg3CfmDevAlarmLowerLimit = arrAOPollVals(11)
                AVC5_vavCfg3CfmDevAlarmUpperLimit = arrAOPollVals(12)
                AVC5_vavCfg3CfmDevAlarmEnable = arrAOPollVals(13)
                AVC5_vavCfg3FvAlarmInDelay = arrAOPollVals(14)
                AVC5_vavCfg3FvAlarmOutDelay = arrAOPollVals(15)
                AVC5_vavCfg3FvAlarmLowerLimit = arrAOPollVals(16)
                AVC5_vavCfg3FvAlarmUpperLimit = arrAOPollVals(17)
                AVC5_vavCfg3FvAlarmEnable = arrAOPollVals(18)
                AVC5_vavCfg3FvDevAlarmInDelay = arrAOPollVals(19)
                AVC5_vavCfg3FvDevAlarmOutDelay = arrAOPollVals(20)
                AVC5_vavCfg3FvDevAlarmLowerLimit = arrAOPollVals(21)
                AVC5_vavCfg3FvDevAlarmUpperLimit = arrAOPollVals(22)
                AVC5_vavCfg3FvDevAlarmEnable = arrAOPollVals(23)
                AVC5_vavCfg3SashPositionAlarmIndelay = arrAOPollVals(24)
                AVC5_vavCfg3SashPositionAlarmOutDelay = arrAOPollVals(25)
                AVC5_vavCfg3SashPositionAlarmLowerLimit = arrAOPollVals(26)
                AVC5_vavCfg3SashPositionAlarmUpperLimit = arrAOPollVals(27)
                AVC5_vavCfg3SashPositinAlarmEnable = arrAOPollVals(28)
                ' Index 29 is read, so the reply must hold at least 30 comma fields. With fewer,
                ' an IndexOutOfRangeException is raised part way through, and the globals already
                ' assigned above keep their new values while the rest keep their old ones.
                AVC5_vavCfg3RelayInverted = arrAOPollVals(29)
            End If

        Catch ex As Exception
            ' With DebugModeFlag set, the full exception text is shown and the user may end the
            ' program. With neither flag set, the exception is swallowed and the sub simply
            ' returns.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, vbExclamation, "ERROR")
                MessageResponse = (MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong"))
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    ' Application.Exit asks the forms to close. The End statement that follows
                    ' stops the process at once, so no further code in this sub runs.
                    Application.Exit()
                    End
                End If
            End If
            ' This flag is checked independently of DebugModeFlag, so both sets of message boxes
            ' can appear for the same exception.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Reads the EnrgConsAlrm status using the same poll, check and parse steps as vavCfg. Here the
    ''' command carries no argument and fields are stored from index 0, so the reply needs at least
    ''' seven comma fields.
    ''' </summary>
    Public Sub AVC5_EnrgConsAlrm()
        Try
            Dim MyProcess As Process = Process.GetCurrentProcess()
            MyProcess.PriorityClass = ProcessPriorityClass.High
            Dim Temp

            Temp = frmCommunications.PollData("EnrgConsAlrm", "EnrgConsAlrm=")
            ResponceString = Temp  ' revision for DEBUG report
            If InStr(Temp, "Unknown Command/Key") Or Temp = "ERROR" Then
                MsgBox(Temp, MsgBoxStyle.Critical, Temp)
            Else
                ' Once the reply is accepted, it is shown as the tooltip of btn_macAddr, the same
                ' button the later subs use, so each of these polls replaces the previous one's
                ' tooltip.
                AVC_command = "EnrgConsAlrm="
                '  Ok dokey command worked, so now strip all extraneous characters from the response..
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_macAddr, Temp)
                Temp = Temp.split("="c)
                Temp = Trim(Temp(1))
                Dim myComma As Char = ","c
                Dim arrAOPollVals As String() = Temp.Split(myComma)
                '   set global variables
                AVC5_EnrgConsAlrmState = arrAOPollVals(0)
                AVC5_EnrgConsAlrmEnabled = arrAOPollVals(1)
                AVC5_EnrgConsAlrmSensorDigitalInput = arrAOPollVals(2)
                AVC5_EnrgConsAlrmPresenceDetectedState = arrAOPollVals(3)
                AVC5_EnrgConsAlrmSashMaxOpenTrigger = arrAOPollVals(4)
                AVC5_EnrgConsAlrmInDelay = arrAOPollVals(5)
                ' Index 6 is the last field read. A shorter reply throws only after the earlier
                ' fields have already been stored, and extra fields beyond index 6 are ignored.
                AVC5_EnrgConsAlrmOutDelay = arrAOPollVals(6)
            End If

        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, vbExclamation, "ERROR")
                MessageResponse = (MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong"))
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
    ''' Reads the BACnetFHSetpoint reply into six globals, from index 0 through 5. The split treats
    ''' no field specially, so a value or text field that contains a comma would shift every later
    ''' field by one.
    ''' </summary>
    Public Sub AVC5_BACnetFHSetpoint()
        Try
            Dim MyProcess As Process = Process.GetCurrentProcess()
            MyProcess.PriorityClass = ProcessPriorityClass.High
            Dim Temp

            Temp = frmCommunications.PollData("BACnetFHSetpoint", "BACnetFHSetpoint=")
            ResponceString = Temp  ' revision for DEBUG report
            If InStr(Temp, "Unknown Command/Key") Or Temp = "ERROR" Then
                MsgBox(Temp, MsgBoxStyle.Critical, Temp)
            Else
                AVC_command = "BACnetFHSetpoint="
                '  Ok dokey command worked, so now strip all extraneous characters from the response..
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_macAddr, Temp)
                Temp = Temp.split("="c)
                Temp = Trim(Temp(1))
                Dim myComma As Char = ","c
                Dim arrAOPollVals As String() = Temp.Split(myComma)
                '   set global variables
                AVC5_BACnetFHSetpointValue = arrAOPollVals(0)
                AVC5_BACnetFHSetpointText = arrAOPollVals(1)
                AVC5_BACnetFHSetpointDi1Enabled = arrAOPollVals(2)
                AVC5_BACnetFHSetpointDi2Enabled = arrAOPollVals(3)
                AVC5_BACnetFHSetpointDi1State = arrAOPollVals(4)
                AVC5_BACnetFHSetpointDi2State = arrAOPollVals(5)
            End If

        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, vbExclamation, "ERROR")
                MessageResponse = (MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong"))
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
    ''' Sends "diCfg=0" and stores fields 1 to 4 in the diCfg0 globals. Field 0 is not stored, so
    ''' the reply needs at least five comma fields.
    ''' </summary>
    Public Sub AVC5diCfg0()
        Try
            Dim MyProcess As Process = Process.GetCurrentProcess()
            MyProcess.PriorityClass = ProcessPriorityClass.High
            Dim Temp

            Temp = frmCommunications.PollData("diCfg", "diCfg=" & "0")
            ResponceString = Temp  ' revision for DEBUG report
            If InStr(Temp, "Unknown Command/Key") Or Temp = "ERROR" Then
                MsgBox(Temp, MsgBoxStyle.Critical, Temp)
            Else
                AVC_command = "diCfg=0"
                '  Ok dokey command worked, so now strip all extraneous characters from the response..
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_macAddr, Temp)
                Temp = Temp.split("="c)
                Temp = Trim(Temp(1))
                Dim myComma As Char = ","c
                Dim arrAOPollVals As String() = Temp.Split(myComma)
                '   set global variables
                AVC5_diCfg0ActiveInactiveDelay = arrAOPollVals(1)
                AVC5_diCfg0InactiveActiveDelay = arrAOPollVals(2)
                AVC5_diCfg0Enable = arrAOPollVals(3)
                ' Index 4 is the last field read. Any text after a further comma is dropped, and a
                ' reply with only four fields throws here after the first three globals are set.
                AVC5_diCfg0LcdMessage = arrAOPollVals(4)
            End If

        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, vbExclamation, "ERROR")
                MessageResponse = (MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong"))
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
    ''' Works the same as AVC5diCfg0 except that it sends "diCfg=1" and fills the diCfg1 globals.
    ''' Any change to the reply layout must be made in both subs.
    ''' </summary>
    Public Sub AVC5diCfg1()
        Try
            Dim MyProcess As Process = Process.GetCurrentProcess()
            MyProcess.PriorityClass = ProcessPriorityClass.High
            Dim Temp

            Temp = frmCommunications.PollData("diCfg", "diCfg=" & "1")
            ResponceString = Temp  ' revision for DEBUG report
            If InStr(Temp, "Unknown Command/Key") Or Temp = "ERROR" Then
                MsgBox(Temp, MsgBoxStyle.Critical, Temp)
            Else
                AVC_command = "diCfg=1"
                '  Ok dokey command worked, so now strip all extraneous characters from the response..
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_macAddr, Temp)
                Temp = Temp.split("="c)
                Temp = Trim(Temp(1))
                Dim myComma As Char = ","c
                Dim arrAOPollVals As String() = Temp.Split(myComma)
                '   set global variables
                AVC5_diCfg1ActiveInactiveDelay = arrAOPollVals(1)
                AVC5_diCfg1InactiveActiveDelay = arrAOPollVals(2)
                AVC5_diCfg1Enable = arrAOPollVals(3)
                AVC5_diCfg1LcdMessage = arrAOPollVals(4)
            End If

        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, vbExclamation, "ERROR")
                MessageResponse = (MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong"))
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


#End Region



End Module
