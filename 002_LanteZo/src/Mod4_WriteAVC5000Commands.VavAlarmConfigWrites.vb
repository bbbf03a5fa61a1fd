Imports LanteZo.Mod1_AVCPublicVars
Imports LanteZo.Mod1_PublicVars

Partial Module Mod4_WriteAVC5000Commands

    ''' <summary>
    ''' This sends channel 0's VAV settings to the controller, then reads the same channel back and
    ''' copies every returned field into the AVC5_vavCfg0 globals. Write_AVC5_vavCfg_1 and _2 repeat
    ''' this body with only the channel number and target globals changed, so any edit here must be
    ''' copied to both.
    ''' </summary>
    Public Sub Write_AVC5_vavCfg_0()
        Try
            Dim p As Process = Process.GetCurrentProcess()
            ' This raises the priority of the whole process, not just this call, and nothing in
            ' this Sub lowers it again.
            p.PriorityClass = ProcessPriorityClass.High

            Dim tempString
            ' The write carries the channel number followed by v1 through v7, joined by commas,
            ' for example "vavCfg=0,a,b,c,d,e,f,g" for seven values a to g.
            tempString = frmCommunications.PollData("vavCfg", "vavCfg=0" & "," & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5 & "," & v6 & "," & v7)

            '=====================================================================================================================================================================
            'vav control config
            'vavCfg=0,Setpoint,CFM minVol,CFM maxVol,
            'CFM In Alarm Delay,CFM Out Alarm Delay,CFM Alarm Lower Limit,CFM Alarm Upper Limit,CFM Alarm Enable,
            'CFM Dev In Alarm Delay,CFM Dev Out Alarm Delay,CFM Dev Alarm Lower Limit,CFM Dev Alarm Upper Limit,CFM Dev Alarm Enable,
            'FV In Alarm Delay,FV Out Alarm Delay,FV Alarm Lower Limit,FV Alarm Upper Limit,FV Alarm Enable,
            'FV Dev In Alarm Delay,FV Dev Out Alarm Delay,FV Dev Alarm Lower Limit,FV Dev Alarm Upper Limit,FV Dev Alarm Enable,
            'Sash Position In Alarm Delay, Sash Position Out Alarm Delay, Sash Position Alarm Lower Limit, Sash Position Alarm Upper Limit, Sash Position Alarm Enable,
            'relayInverted
            '=====================================================================================================================================================================

            ResponceString = tempString
            ' InStr returns the match position, or 0 when the text is absent. The bitwise Or is
            ' therefore non-zero when the text appears anywhere or the reply is exactly "ERROR".
            ' Any other reply counts as accepted.
            If InStr(tempString, "Unknown Command/Key") Or tempString = "ERROR" Then
                ' The device reply is shown as both the message and the title.
                MsgBox(tempString, vbCritical, tempString)
            Else
                ' The readback is sent only after the write was accepted. It replaces the write
                ' reply in ResponceString, so that global ends up holding the last reply received.
                tempString = frmCommunications.PollData("vavCfg", "vavCfg=0")
                ResponceString = tempString
                If InStr(tempString, "Unknown Command/Key") Or tempString = "ERROR" Then
                    MsgBox(tempString, vbCritical, tempString)
                Else
                    ' The raw readback is kept on the poll button's tooltip.
                    frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, CStr(tempString))

                    Dim DataArray() As String
                    ' This keeps only the text between the first and second "=". A reply with no
                    ' "=" makes index 1 out of range and lands in the Catch.
                    tempString = tempString.split("="c)(1) 'Take the "vavCfg=" part of the string off
                    tempString = Trim(tempString)
                    ' Field 0 is the channel number, so the values start at index 1. For
                    ' "vavCfg=0,450,..." the split gives DataArray(0) = "0" and DataArray(1) =
                    ' "450". Only the outer spaces are trimmed, so each field keeps any spaces of
                    ' its own.
                    DataArray = tempString.Split(","c)

                    ' The reply needs at least 30 fields, indexes 0 to 29. With fewer, the first
                    ' missing index throws, and the globals assigned before it keep their new
                    ' values while the rest keep their old ones. Fields after index 29 are
                    ' ignored.
                    AVC5_vavCfg0Setpoint = DataArray(1)
                    AVC5_vavCfg0CfmMinVol = DataArray(2)
                    AVC5_vavCfg0CfmMaxVol = DataArray(3)
                    AVC5_vavCfg0CfmAlarmInDelay = DataArray(4)
                    AVC5_vavCfg0CfmAlarmOutDelay = DataArray(5)
                    AVC5_vavCfg0CfmAlarmLowerLimit = DataArray(6)
                    AVC5_vavCfg0CfmAlarmUpperLimit = DataArray(7)
                    AVC5_vavCfg0CfmAlarmEnable = DataArray(8)
                    AVC5_vavCfg0CfmDevAlarmInDelay = DataArray(9)
                    AVC5_vavCfg0CfmDevAlarmOutDelay = DataArray(10)
                    AVC5_vavCfg0CfmDevAlarmLowerLimit = DataArray(11)
                    AVC5_vavCfg0CfmDevAlarmUpperLimit = DataArray(12)
                    AVC5_vavCfg0CfmDevAlarmEnable = DataArray(13)
                    AVC5_vavCfg0FvAlarmInDelay = DataArray(14)
                    AVC5_vavCfg0FvAlarmOutDelay = DataArray(15)
                    AVC5_vavCfg0FvAlarmLowerLimit = DataArray(16)
                    AVC5_vavCfg0FvAlarmUpperLimit = DataArray(17)
                    AVC5_vavCfg0FvAlarmEnable = DataArray(18)
                    AVC5_vavCfg0FvDevAlarmInDelay = DataArray(19)
                    AVC5_vavCfg0FvDevAlarmOutDelay = DataArray(20)
                    AVC5_vavCfg0FvDevAlarmLowerLimit = DataArray(21)
                    AVC5_vavCfg0FvDevAlarmUpperLimit = DataArray(22)
                    AVC5_vavCfg0FvDevAlarmEnable = DataArray(23)
                    AVC5_vavCfg0SashPositionAlarmIndelay = DataArray(24)
                    AVC5_vavCfg0SashPositionAlarmOutDelay = DataArray(25)
                    AVC5_vavCfg0SashPositionAlarmLowerLimit = DataArray(26)
                    AVC5_vavCfg0SashPositionAlarmUpperLimit = DataArray(27)
                    AVC5_vavCfg0SashPositinAlarmEnable = DataArray(28)
                    AVC5_vavCfg0RelayInverted = DataArray(29)

                End If
            End If

        Catch ex As Exception
            ' With both debug flags off, any exception here is dropped without a message and the
            ' Sub returns normally.
            If DebugModeFlag Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")        'Main error catch. If I get here, something REALLY went wrong!
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    ' End stops the program at once after Application.Exit, so no code after this
                    ' point in the call chain runs.
                    Application.Exit()
                    End
                End If
            End If
            ' This is checked apart from DebugModeFlag, so with both flags on, or after the user
            ' answers No, the exception is shown a second time here.
            If DebugModeVFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' These are the same steps as Write_AVC5_vavCfg_0 for channel 1, storing into the AVC5_vavCfg1
    ''' globals.
    ''' </summary>
    Public Sub Write_AVC5_vavCfg_1()
        Try
            Dim p As Process = Process.GetCurrentProcess()
            p.PriorityClass = ProcessPriorityClass.High

            Dim tempString
            tempString = frmCommunications.PollData("vavCfg", "vavCfg=1" & "," & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5 & "," & v6 & "," & v7)

            '=====================================================================================================================================================================
            'vav control config
            'vavCfg=0,Setpoint,CFM minVol,CFM maxVol,
            'CFM In Alarm Delay,CFM Out Alarm Delay,CFM Alarm Lower Limit,CFM Alarm Upper Limit,CFM Alarm Enable,
            'CFM Dev In Alarm Delay,CFM Dev Out Alarm Delay,CFM Dev Alarm Lower Limit,CFM Dev Alarm Upper Limit,CFM Dev Alarm Enable,
            'FV In Alarm Delay,FV Out Alarm Delay,FV Alarm Lower Limit,FV Alarm Upper Limit,FV Alarm Enable,
            'FV Dev In Alarm Delay,FV Dev Out Alarm Delay,FV Dev Alarm Lower Limit,FV Dev Alarm Upper Limit,FV Dev Alarm Enable,
            'Sash Position In Alarm Delay, Sash Position Out Alarm Delay, Sash Position Alarm Lower Limit, Sash Position Alarm Upper Limit, Sash Position Alarm Enable,
            'relayInverted
            '=====================================================================================================================================================================

            ResponceString = tempString
            If InStr(tempString, "Unknown Command/Key") Or tempString = "ERROR" Then
                MsgBox(tempString, vbCritical, tempString)
            Else
                ' The channel read back must match the channel written above, or the channel 1
                ' globals get another channel's values.
                tempString = frmCommunications.PollData("vavCfg", "vavCfg=1")
                ResponceString = tempString
                If InStr(tempString, "Unknown Command/Key") Or tempString = "ERROR" Then
                    MsgBox(tempString, vbCritical, tempString)
                Else
                    frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, CStr(tempString))

                    Dim DataArray() As String
                    tempString = tempString.split("="c)(1) 'Take the "vavCfg=" part of the string off
                    tempString = Trim(tempString)
                    DataArray = tempString.Split(","c)

                    AVC5_vavCfg1Setpoint = DataArray(1)
                    AVC5_vavCfg1CfmMinVol = DataArray(2)
                    AVC5_vavCfg1CfmMaxVol = DataArray(3)
                    AVC5_vavCfg1CfmAlarmInDelay = DataArray(4)
                    AVC5_vavCfg1CfmAlarmOutDelay = DataArray(5)
                    AVC5_vavCfg1CfmAlarmLowerLimit = DataArray(6)
                    AVC5_vavCfg1CfmAlarmUpperLimit = DataArray(7)
                    AVC5_vavCfg1CfmAlarmEnable = DataArray(8)
                    AVC5_vavCfg1CfmDevAlarmInDelay = DataArray(9)
                    AVC5_vavCfg1CfmDevAlarmOutDelay = DataArray(10)
                    AVC5_vavCfg1CfmDevAlarmLowerLimit = DataArray(11)
                    AVC5_vavCfg1CfmDevAlarmUpperLimit = DataArray(12)
                    AVC5_vavCfg1CfmDevAlarmEnable = DataArray(13)
                    AVC5_vavCfg1FvAlarmInDelay = DataArray(14)
                    AVC5_vavCfg1FvAlarmOutDelay = DataArray(15)
                    AVC5_vavCfg1FvAlarmLowerLimit = DataArray(16)
                    AVC5_vavCfg1FvAlarmUpperLimit = DataArray(17)
                    AVC5_vavCfg1FvAlarmEnable = DataArray(18)
                    AVC5_vavCfg1FvDevAlarmInDelay = DataArray(19)
                    AVC5_vavCfg1FvDevAlarmOutDelay = DataArray(20)
                    AVC5_vavCfg1FvDevAlarmLowerLimit = DataArray(21)
                    AVC5_vavCfg1FvDevAlarmUpperLimit = DataArray(22)
                    AVC5_vavCfg1FvDevAlarmEnable = DataArray(23)
                    AVC5_vavCfg1SashPositionAlarmIndelay = DataArray(24)
                    AVC5_vavCfg1SashPositionAlarmOutDelay = DataArray(25)
                    AVC5_vavCfg1SashPositionAlarmLowerLimit = DataArray(26)
                    AVC5_vavCfg1SashPositionAlarmUpperLimit = DataArray(27)
                    AVC5_vavCfg1SashPositinAlarmEnable = DataArray(28)
                    AVC5_vavCfg1RelayInverted = DataArray(29)

                End If
            End If

        Catch ex As Exception
            If DebugModeFlag Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")        'Main error catch. If I get here, something REALLY went wrong!
                If MessageResponse = MsgBoxResult.Yes Then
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
    ''' These are the same steps as Write_AVC5_vavCfg_0 for channel 2, storing into the AVC5_vavCfg2
    ''' globals.
    ''' </summary>
    Public Sub Write_AVC5_vavCfg_2()
        Try
            Dim p As Process = Process.GetCurrentProcess()
            p.PriorityClass = ProcessPriorityClass.High

            Dim tempString
            tempString = frmCommunications.PollData("vavCfg", "vavCfg=2" & "," & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5 & "," & v6 & "," & v7)

            '=====================================================================================================================================================================
            'vav control config
            'vavCfg=0,Setpoint,CFM minVol,CFM maxVol,
            'CFM In Alarm Delay,CFM Out Alarm Delay,CFM Alarm Lower Limit,CFM Alarm Upper Limit,CFM Alarm Enable,
            'CFM Dev In Alarm Delay,CFM Dev Out Alarm Delay,CFM Dev Alarm Lower Limit,CFM Dev Alarm Upper Limit,CFM Dev Alarm Enable,
            'FV In Alarm Delay,FV Out Alarm Delay,FV Alarm Lower Limit,FV Alarm Upper Limit,FV Alarm Enable,
            'FV Dev In Alarm Delay,FV Dev Out Alarm Delay,FV Dev Alarm Lower Limit,FV Dev Alarm Upper Limit,FV Dev Alarm Enable,
            'Sash Position In Alarm Delay, Sash Position Out Alarm Delay, Sash Position Alarm Lower Limit, Sash Position Alarm Upper Limit, Sash Position Alarm Enable,
            'relayInverted
            '=====================================================================================================================================================================

            ResponceString = tempString
            If InStr(tempString, "Unknown Command/Key") Or tempString = "ERROR" Then
                MsgBox(tempString, vbCritical, tempString)
            Else
                ' The channel read back must match the channel written above, or the channel 2
                ' globals get another channel's values.
                tempString = frmCommunications.PollData("vavCfg", "vavCfg=2")
                ResponceString = tempString
                If InStr(tempString, "Unknown Command/Key") Or tempString = "ERROR" Then
                    MsgBox(tempString, vbCritical, tempString)
                Else
                    frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, CStr(tempString))

                    Dim DataArray() As String
                    tempString = tempString.split("="c)(1) 'Take the "vavCfg=" part of the string off
                    tempString = Trim(tempString)
                    DataArray = tempString.Split(","c)

                    AVC5_vavCfg2Setpoint = DataArray(1)
                    AVC5_vavCfg2CfmMinVol = DataArray(2)
                    AVC5_vavCfg2CfmMaxVol = DataArray(3)
                    AVC5_vavCfg2CfmAlarmInDelay = DataArray(4)
                    AVC5_vavCfg2CfmAlarmOutDelay = DataArray(5)
                    AVC5_vavCfg2CfmAlarmLowerLimit = DataArray(6)
                    AVC5_vavCfg2CfmAlarmUpperLimit = DataArray(7)
                    AVC5_vavCfg2CfmAlarmEnable = DataArray(8)
                    AVC5_vavCfg2CfmDevAlarmInDelay = DataArray(9)
                    AVC5_vavCfg2CfmDevAlarmOutDelay = DataArray(10)
                    AVC5_vavCfg2CfmDevAlarmLowerLimit = DataArray(11)
                    AVC5_vavCfg2CfmDevAlarmUpperLimit = DataArray(12)
                    AVC5_vavCfg2CfmDevAlarmEnable = DataArray(13)
                    AVC5_vavCfg2FvAlarmInDelay = DataArray(14)
                    AVC5_vavCfg2FvAlarmOutDelay = DataArray(15)
                    AVC5_vavCfg2FvAlarmLowerLimit = DataArray(16)
                    AVC5_vavCfg2FvAlarmUpperLimit = DataArray(17)
                    AVC5_vavCfg2FvAlarmEnable = DataArray(18)
                    AVC5_vavCfg2FvDevAlarmInDelay = DataArray(19)
                    AVC5_vavCfg2FvDevAlarmOutDelay = DataArray(20)
                    AVC5_vavCfg2FvDevAlarmLowerLimit = DataArray(21)
                    AVC5_vavCfg2FvDevAlarmUpperLimit = DataArray(22)
                    AVC5_vavCfg2FvDevAlarmEnable = DataArray(23)
                    AVC5_vavCfg2SashPositionAlarmIndelay = DataArray(24)
                    AVC5_vavCfg2SashPositionAlarmOutDelay = DataArray(25)
                    AVC5_vavCfg2SashPositionAlarmLowerLimit = DataArray(26)
                    AVC5_vavCfg2SashPositionAlarmUpperLimit = DataArray(27)
                    AVC5_vavCfg2SashPositinAlarmEnable = DataArray(28)
                    AVC5_vavCfg2RelayInverted = DataArray(29)

                End If
            End If

        Catch ex As Exception
            If DebugModeFlag Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")        'Main error catch. If I get here, something REALLY went wrong!
                If MessageResponse = MsgBoxResult.Yes Then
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
