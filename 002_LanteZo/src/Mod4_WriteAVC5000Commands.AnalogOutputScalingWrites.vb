' Writes analog output scaling settings for channels 1 to 4 to the device and stores the device's
' reply in shared AVC5_aoScaleN variables. Each sub builds the command "aoScale=N," followed by
' the shared values v1 to v7 and sends it through frmCommunications.PollData. The raw reply is
' kept in ResponceString and shown as the tooltip on btn_aoScale. The text after "=" is split on
' commas into eight fields. v1 to v7 must be set before a sub is called, because each sub reads
' them directly.
Imports LanteZo.Mod1_PublicVars
Imports LanteZo.Mod1_AVCPublicVars
Imports LanteZo.Mod2_DeviceCommands

Partial Module Mod4_WriteAVC5000Commands


#Region "aoScale"

    ''' <summary>
    ''' Sends channel 1's scaling. Any exception, including one from a short or malformed reply, is
    ''' handled by the Catch block below, and the sub does not pass it on.
    ''' </summary>
    Public Sub Write_AVC5_aoScale_1()
        Try


            ' The process priority is raised to High and is not lowered again in this sub, so it
            ' stays High after the sub returns.
            Dim p As Process = Process.GetCurrentProcess()
            p.PriorityClass = ProcessPriorityClass.High

            'Send to Device
            '--------------
            Dim ret = frmCommunications.PollData("aoScale", "aoScale=1," & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5 & "," & v6 & "," & v7)
            ResponceString = ret 'public needed for async callback
            'Parse Response
            '--------------
            If InStr(ret, "Unknown Command/Key") Or ret = "ERROR" Then
                ' The reply is used as both the message text and the title. This branch runs when
                ' the reply contains "Unknown Command/Key" anywhere or is exactly "ERROR", and the
                ' stored settings are left unchanged.
                MsgBox(ret, MsgBoxStyle.Critical, ret)
            Else
                'Received Response from Device
                '-----------------------------
                'AVC5
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoScale, ret)

                ' Only the text after the first "=" is kept. A reply with no "=" makes the index 1
                ' lookup fail, and control goes to the Catch block.
                ret = ret.split("="c)
                ret = Trim(ret(1))

                Dim C As Char = ","
                Dim V = ret.Split(C)
                ' For a reply "aoScale=1,10,0,0,100,100,0,10", the fields are V(0)="1", V(1)="10",
                ' and so on up to V(7)="10". If fewer than eight fields come back, the variables
                ' assigned before the missing index get new values, while the later ones keep
                ' their old values.
                AVC5_aoScale1 = V(0)
                AVC5_aoScale1FullScaleOutput = V(1)
                AVC5_aoScale1Cal1x = V(2)
                AVC5_aoScale1Cal1y = V(3)
                AVC5_aoScale1Cal2x = V(4)
                AVC5_aoScale1Cal2y = V(5)
                AVC5_aoScale1MinOutput = V(6)
                AVC5_aoScale1Maxoutput = V(7)

            End If


        Catch ex As Exception
            ' In debug mode, the full exception is shown and the user is asked whether to force an
            ' exit. Without either debug flag, the error is dropped silently.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    ' ForceCloseFromMainUI is set before Application.Exit. The End statement that
                    ' follows then stops the process at once, so no code after it runs.
                    Application.Exit()
                    End
                End If
            End If
            ' This check is separate from the one above, so when both flags are set the user sees
            ' all the message boxes.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try

    End Sub
    ''' <summary>
    ''' Same steps as channel 1, but it sends "aoScale=2," and fills the AVC5_aoScale2 variables.
    ''' </summary>
    Public Sub Write_AVC5_aoScale_2()
        Try


            Dim p As Process = Process.GetCurrentProcess()
            p.PriorityClass = ProcessPriorityClass.High

            'Send to Device
            '--------------
            Dim ret = frmCommunications.PollData("aoScale", "aoScale=2," & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5 & "," & v6 & "," & v7)
            ResponceString = ret 'public needed for async callback
            'Parse Response
            '--------------
            If InStr(ret, "Unknown Command/Key") Or ret = "ERROR" Then
                MsgBox(ret, MsgBoxStyle.Critical, ret)
            Else
                'Received Response from Device
                '-----------------------------
                'AVC5
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoScale, ret)

                ret = ret.split("="c)
                ret = Trim(ret(1))

                Dim C As Char = ","
                Dim V = ret.Split(C)
                ' The eight fields follow the same order as for channel 1. The first field goes
                ' into AVC5_aoScale2, and the last goes into AVC5_aoScale2Maxoutput.
                AVC5_aoScale2 = V(0)
                AVC5_aoScale2FullScaleOutput = V(1)
                AVC5_aoScale2Cal1x = V(2)
                AVC5_aoScale2Cal1y = V(3)
                AVC5_aoScale2Cal2x = V(4)
                AVC5_aoScale2Cal2y = V(5)
                AVC5_aoScale2MinOutput = V(6)
                AVC5_aoScale2Maxoutput = V(7)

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
    ''' Same steps again for channel 3, using "aoScale=3," and the AVC5_aoScale3 variables.
    ''' </summary>
    Public Sub Write_AVC5_aoScale_3()
        Try


            Dim p As Process = Process.GetCurrentProcess()
            p.PriorityClass = ProcessPriorityClass.High

            'Send to Device
            '--------------
            Dim ret = frmCommunications.PollData("aoScale", "aoScale=3," & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5 & "," & v6 & "," & v7)
            ResponceString = ret 'public needed for async callback
            'Parse Response
            '--------------
            If InStr(ret, "Unknown Command/Key") Or ret = "ERROR" Then
                MsgBox(ret, MsgBoxStyle.Critical, ret)
            Else
                'Received Response from Device
                '-----------------------------
                'AVC5
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoScale, ret)

                ret = ret.split("="c)
                ret = Trim(ret(1))

                Dim C As Char = ","
                Dim V = ret.Split(C)
                ' Index 6 goes to MinOutput and index 7 to Maxoutput, so these two must stay last
                ' to line up with the reply.
                AVC5_aoScale3 = V(0)
                AVC5_aoScale3FullScaleOutput = V(1)
                AVC5_aoScale3Cal1x = V(2)
                AVC5_aoScale3Cal1y = V(3)
                AVC5_aoScale3Cal2x = V(4)
                AVC5_aoScale3Cal2y = V(5)
                AVC5_aoScale3MinOutput = V(6)
                AVC5_aoScale3Maxoutput = V(7)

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
    ''' Same steps for channel 4, using "aoScale=4," and the AVC5_aoScale4 variables. All four subs
    ''' write their reply to the same tooltip, so it shows whichever channel replied last.
    ''' </summary>
    Public Sub Write_AVC5_aoScale_4()
        Try


            Dim p As Process = Process.GetCurrentProcess()
            p.PriorityClass = ProcessPriorityClass.High

            'Send to Device
            '--------------
            Dim ret = frmCommunications.PollData("aoScale", "aoScale=4," & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5 & "," & v6 & "," & v7)
            ResponceString = ret 'public needed for async callback
            'Parse Response
            '--------------
            If InStr(ret, "Unknown Command/Key") Or ret = "ERROR" Then
                MsgBox(ret, MsgBoxStyle.Critical, ret)
            Else
                'Received Response from Device
                '-----------------------------
                'AVC5
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoScale, ret)

                ret = ret.split("="c)
                ret = Trim(ret(1))

                Dim C As Char = ","
                Dim V = ret.Split(C)
                ' Fields are split only on commas, so a value that contains a comma would move
                ' every later field along by one.
                AVC5_aoScale4 = V(0)
                AVC5_aoScale4FullScaleOutput = V(1)
                AVC5_aoScale4Cal1x = V(2)
                AVC5_aoScale4Cal1y = V(3)
                AVC5_aoScale4Cal2x = V(4)
                AVC5_aoScale4Cal2y = V(5)
                AVC5_aoScale4MinOutput = V(6)
                AVC5_aoScale4Maxoutput = V(7)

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
            ' Message and stack trace are shown in two separate boxes.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try

    End Sub

#End Region
End Module
