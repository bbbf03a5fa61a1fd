' Turns a button identifier string into a call to the matching AVC5 command routine, and
' implements the first three analog-input polls. Each poll raises the process priority, sends an
' aiPoll request through frmCommunications.PollData, and then either shows the device's error
' reply or splits the reply into raw and scaled text held in module-level globals. AVC_command and
' ResponceString record the last request and reply for other code to read. Parsing failures are
' caught inside each poll and only surface when a debug flag is set, so callers never see an
' exception from them.
Partial Module Mod2_PollAVC5000Commands
    ''' <summary>
    ''' Set only after a reply passes the error check, even if parsing that reply then fails, so it
    ''' names the last poll whose reply was not an error reply.
    ''' </summary>
    Public AVC_command As String

    ''' <summary>
    ''' Matching is by text equality against the Case strings, so sender must carry the button's
    ''' name. Names do not always equal routine names; for example, AVC5vlvId1 calls AVC5_vlvId_1.
    ''' </summary>
    Sub CallAVC5ButtomCommand(sender As Object)
        Select Case sender
            Case "AVC5aiPoll_1"
                AVC5_AiPoll_1()

            Case "AVC5aiPoll_2"
                AVC5_AiPoll_2()

            Case "AVC5aiPoll_3"
                AVC5_AiPoll_3()

            Case "AVC5aiPoll_4"
                AVC5_AiPoll_4()

            Case "AVC5version"
                AVC5_version()

            Case "AVC5aoCfg_1"
                AVC5_AoCfg_1()

            Case "AVC5aoCfg_2"
                AVC5_AoCfg_2()

            Case "AVC5aoCfg_3"
                AVC5_AoCfg_3()

            Case "AVC5aoCfg_4"
                AVC5_AoCfg_4()

            Case "AVC5aoPoll_1"
                AVC5_aoPoll_1()

            Case "AVC5aoPoll_2"
                AVC5_aoPoll_2()

            Case "AVC5aoPoll_3"
                AVC5_aoPoll_3()

            Case "AVC5aoPoll_4"
                AVC5_aoPoll_4()

            Case "AVC5aoScale_1"
                AVC5_aoScale_1()

            Case "AVC5aoScale_2"
                AVC5_aoScale_2()

            Case "AVC5aoScale_3"
                AVC5_aoScale_3()

            Case "AVC5aoScale_4"
                AVC5_aoScale_4()

            Case "AVC5filtc"
                AVC5_filtc()

            Case "AVC5flow"
                AVC5_flow()

            Case "AVC5pidFlow"
                AVC5pidFlow()

            Case "AVC5flUnits"
                AVC5_flUnits()

            Case "AVC5diPoll"
                AVC5_diPoll()

            Case "AVC5doSet"
                AVC5_doSet()

            Case "AVC5flFact"
                AVC5_flFact()

            Case "AVC5flPid"
                AVC5_flPid()

            Case "AVC5cavSet"
                AVC5_cavSet()

            Case "AVC5avSet"
                AVC5_avSet()

            Case "AVC5flSafeSet"
                AVC5_flSafeSet()

            Case "AVC5actLimit"
                AVC5_actLimit()

            Case "AVC5actOvr"
                AVC5_actOvr()

            Case "AVC5cfmAlrm"
                AVC5_cfmAlrm()

            Case "AVC5devAlrm"
                AVC5_devAlrm()

            Case "AVC5cfmBiasSet"
                AVC5_cfmBiasSet()

            Case "AVC5aiScale_1"
                AVC5_aiScale_1()

            Case "AVC5aiScale_2"
                AVC5_aiScale_2()

            Case "AVC5aiScale_3"
                AVC5_aiScale_3()

            Case "AVC5aiScale_4"
                AVC5_aiScale_4()

            Case "AVC5vlvId1"
                AVC5_vlvId_1()

            Case "AVC5vlvId2"
                AVC5_vlvId_2()

            Case "AVC5cavSetName1"
                AVC5_cavSetName_1()

            Case "AVC5cavSetName2"
                AVC5_cavSetName_2()

            Case "AVC5cavSetName3"
                AVC5_cavSetName_3()

            Case "AVC5cavSetName4"
                AVC5_cavSetName_4()

            Case "AVC5setClk"
                AVC5_setClk()

            Case "AVC5KpCal"
                AVC5_KpCal()

            Case "AVC5KiCal"
                AVC5_KiCal()

            Case "AVC5sashDef"
                AVC5_sashDef()

            Case "AVC5purgeCfg"
                AVC5_purgeCfg()

            Case "AVC5vavCfg_0"
                AVC5_vavCfg_0()

            Case "AVC5vavCfg_1"
                AVC5_vavCfg_1()

            Case "AVC5vavCfg_2"
                AVC5_vavCfg_2()

            Case "AVC5vavCfg_3"
                AVC5_vavCfg_3()

            Case "AVC5EnrgConsAlrm"
                AVC5_EnrgConsAlrm()

            Case "AVC5BACnetFHSetpoint"
                AVC5_BACnetFHSetpoint()

            ' This name is matched but runs nothing, so it neither calls a routine nor reaches the
            ' Case Else message.
            Case "AVC5demoMode"

            Case "AVC5diCfg0"
                AVC5diCfg0()

            Case "AVC5diCfg1"
                AVC5diCfg1()
            Case "AVC5resetBluetooth"
                AVC5_resetBluetooth()
            Case "AVC5bleConfig1"
                bleConfig1()

            Case Else
                ' Unknown names are ignored silently unless DebugModeFlag is set, in which case a
                ' critical box shows the offending name.
                If DebugModeFlag Then MessageResponse = MsgBox("INVALID Button Call = " & sender, MsgBoxStyle.Critical, "OOPS! Something went wrong")

        End Select
    End Sub


    Sub AVC5_AiPoll_1()
        Try
            ' The priority is raised to High before the poll and is left at High when the method
            ' returns; the two later polls do the same.
            Dim proc As Process = Process.GetCurrentProcess
            proc.PriorityClass = ProcessPriorityClass.High
            Dim AiPoll1 As Object
            ' Declaring the reply as Object makes the later .split call late-bound, which relies
            ' on Option Strict being off.
            AiPoll1 = frmCommunications.PollData("aiPoll", "aiPoll=1")

            ResponceString = AiPoll1
            ' InStr returns a position, not a Boolean; Or combines it bitwise with the comparison,
            ' so any non-zero position or an exact ERROR reply takes the error branch. The reply
            ' serves as both the box text and its title.
            If InStr(AiPoll1, "Unknown Command/Key") Or AiPoll1 = "ERROR" Then
                MsgBox(AiPoll1, MsgBoxStyle.Critical, AiPoll1)
            Else
                ' Set before parsing, so a reply that passes the check but fails to split still
                ' updates AVC_command.
                AVC_command = "aiPoll=1"
                Dim key, sValues As Object
                Dim RawVals1, ScaledVals1 As String
                Dim Mydata() As String
                Dim Delimiter As Char

                ' Split the data out 
                sValues = AiPoll1.split("="c)
                ' Takes the text between the first and second '='; for a reply such as
                ' aiPoll=1,512,3.25 this gives 1,512,3.25. A reply without '=' throws here and
                ' lands in the Catch.
                key = Trim(sValues(1))
                Delimiter = ","c

                ' In the example this yields {1, 512, 3.25}; field 0 is not used, so raw becomes
                ' 512 and scaled becomes 3.25.
                Mydata = key.Split(Delimiter)

                ' AVC5 Main Analog Input Poll Command 
                RawVals1 = Mydata(1)
                ScaledVals1 = Mydata(2)

                ' Both globals are written only after both fields were read, so a reply with fewer
                ' than three fields throws first and leaves the old pair intact rather than
                ' half-updated.
                AVC5AiPoll1_Raw = RawVals1
                AVC5AiPoll1_Scaled = ScaledVals1

            End If
        Catch ex As Exception
            ' With DebugModeFlag the full exception is shown and the user may force an exit.
            ' ForceCloseFromMainUI is set first, and End follows Application.Exit so the process
            ' stops at once instead of returning into this code.
            If DebugModeFlag Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            ' This flag is checked independently, so with both flags set the exception is shown
            ' three ways. With neither flag set the error is swallowed and the caller cannot tell
            ' the poll failed.
            If DebugModeVFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Same sequence as AVC5_AiPoll_1 with the request aiPoll=2; its fields go to the AVC5AiPoll2
    ''' globals, and it has the same failure behaviour.
    ''' </summary>
    Sub AVC5_AiPoll_2()
        Try
            Dim proc As Process = Process.GetCurrentProcess
            proc.PriorityClass = ProcessPriorityClass.High
            Dim AiPoll2 As Object
            AiPoll2 = frmCommunications.PollData("aiPoll", "aiPoll=2")
            ResponceString = AiPoll2
            If InStr(AiPoll2, "Unknown Command/Key") Or AiPoll2 = "ERROR" Then
                MsgBox(AiPoll2, MsgBoxStyle.Critical, AiPoll2)
            Else
                AVC_command = "aiPoll=2"
                Dim key, sValues As Object
                Dim RawVals2, ScaledVals2 As String
                Dim Mydata() As String
                Dim Delimiter As Char

                ' Split the data out 
                sValues = AiPoll2.split("="c)
                key = Trim(sValues(1))
                Delimiter = ","c

                Mydata = key.Split(Delimiter)

                ' AVC5 Main Analog Input Poll Command 
                RawVals2 = Mydata(1)
                ScaledVals2 = Mydata(2)

                ' As in the first poll, these are reached only when the reply had at least three
                ' comma fields.
                AVC5AiPoll2_Raw = RawVals2
                AVC5AiPoll2_Scaled = ScaledVals2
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
    ''' Third of the identical polls, requesting aiPoll=3 and filling the AVC5AiPoll3 globals.
    ''' </summary>
    Sub AVC5_AiPoll_3()
        Try
            Dim proc As Process = Process.GetCurrentProcess
            proc.PriorityClass = ProcessPriorityClass.High
            Dim AiPoll3 As Object
            AiPoll3 = frmCommunications.PollData("aiPoll", "aiPoll=3")
            ' Overwritten with every reply returned, error replies included, so it holds the
            ' latest device text even when the globals below are not updated.
            ResponceString = AiPoll3
            If InStr(AiPoll3, "Unknown Command/Key") Or AiPoll3 = "ERROR" Then
                MsgBox(AiPoll3, MsgBoxStyle.Critical, AiPoll3)
            Else
                AVC_command = "aiPoll=3"
                Dim key, sValues As Object
                Dim RawVals3, ScaledVals3 As String
                Dim Mydata() As String
                Dim Delimiter As Char

                ' Split the data out 
                sValues = AiPoll3.split("="c)
                key = Trim(sValues(1))
                Delimiter = ","c

                ' Anything after a second '=' in the reply is lost, since only the second piece of
                ' the '=' split is parsed here.
                Mydata = key.Split(Delimiter)

                ' AVC5 Main Analog Input Poll Command 
                RawVals3 = Mydata(1)
                ScaledVals3 = Mydata(2)

                AVC5AiPoll3_Raw = RawVals3
                AVC5AiPoll3_Scaled = ScaledVals3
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
            ' Without either debug flag, a failed third poll leaves AVC5AiPoll3_Raw and
            ' AVC5AiPoll3_Scaled unchanged and shows nothing.
            If DebugModeVFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

End Module
