' Sends aiScale writes for input channels 3 and 4 and vlvId writes for valves 1 and 2 through
' frmCommunications.PollData. Each command is built from the shared values v1 to v17 (v1 alone for
' vlvId), so callers must set those first. Every routine raises the process priority and stores
' the raw reply in ResponceString. An unknown-command or ERROR reply is shown in a message box;
' any other reply is shown as a tooltip and split into the module's AVC5_ fields. Exceptions are
' handled the same way in every routine, with debug flags deciding what is shown and whether the
' user may force the application to close.
Imports NationalInstruments
Imports NationalInstruments.UI
Imports NationalInstruments.UI.WindowsForms
Imports System.Runtime.InteropServices
Imports System.Reflection
Imports System.Reflection.Emit
Imports System.Math
Imports System.Management
Imports System.Deployment.Application


Partial Module Mod4_WriteAVC5000Commands

#Region "aiScale"
    Public Sub Write_AVC5_aiScale_3()
        Try
            ' The High priority class applies to the whole process, and nothing here lowers it
            ' again, so it persists after the call returns.
            Dim HighPriority As Process
            HighPriority = Process.GetCurrentProcess()
            HighPriority.PriorityClass = ProcessPriorityClass.High
            ' The command is the key, an equals sign, the channel number, then v1 to v17 separated
            ' by commas (aiScale=3,v1,...,v17); PollData is also given the key on its own as its
            ' first argument.
            Dim value = frmCommunications.PollData("aiScale", "aiScale=3," & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5 & "," & v6 & "," & v7 & "," & v8 & "," & v9 & "," & V10 & "," & v11 & "," & v12 & "," & v13 & "," & v14 & "," & v15 & "," & v16 & "," & v17)
            ' This is stored before the error check, so ResponceString also holds rejected or
            ' ERROR replies.
            ResponceString = value 'value should return with <CR> at the end
            If InStr(value, "Unknown Command/Key") Or value = "ERROR" Then
                MsgBox(value, MsgBoxStyle.Critical, value)
            Else 'Process (and seperate) the response with out CR
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoScale, value)
                ' Splitting on '=' and taking element 1 turns a reply like aiScale=3,a,b,... into
                ' 3,a,b,...; a reply with no '=' makes value(1) fail, and control jumps to the
                ' Catch block before any field changes.
                value = value.split(Chr(61)) 'Seperate "response" from command...  command = response
                value = Trim(value(1)) ' get second portion of the split, this is the value we are looking for
                Dim splitcharacter As Char = "," 'String used to separate vlaues
                Dim valuesplit As String() = value.Split(splitcharacter)

                ' If the reply mirrors the command, element 0 is the channel number. After the
                ' next line FullScaleInput holds element 1, and each later field takes the
                ' position of the value it was written from (v2 at 2, up to v17 at 17). A reply
                ' with fewer than 18 fields throws partway through, leaving the earlier fields
                ' already updated.
                AVC5_aiScale3_FullScaleInput = valuesplit(0)
                AVC5_aiScale3_FullScaleInput = valuesplit(1)
                AVC5_aiScale3_Vref = valuesplit(2)
                AVC5_aiScale3_PrimaryCal1x = valuesplit(3)
                AVC5_aiScale3_PrimaryCal1y = valuesplit(4)
                AVC5_aiScale3_PrimaryCal2x = valuesplit(5)
                AVC5_aiScale3_PrimaryCal2y = valuesplit(6)
                AVC5_aiScale3_Type = valuesplit(7)
                AVC5_aiScale3_TypeP1 = valuesplit(8)
                AVC5_aiScale3_TypeP2 = valuesplit(9)
                AVC5_aiScale3_TypeP3 = valuesplit(10)
                AVC5_aiScale3_TypeP4 = valuesplit(11)
                AVC5_aiScale3_SecondaryCal1x = valuesplit(12)
                AVC5_aiScale3_SecondaryCal1y = valuesplit(13)
                AVC5_aiScale3_SecondaryCal2x = valuesplit(14)
                AVC5_aiScale3_SecondaryCal2y = valuesplit(15)
                AVC5_aiScale3_MinInput = valuesplit(16)
                AVC5_aiScale3_MaxInput = valuesplit(17)

            End If
        Catch ex As Exception
            ' With DebugModeFlag set, the full exception is shown, and a Yes answer sets
            ' ForceCloseFromMainUI before Application.Exit; End then stops the program at once.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If

            End If
            ' DebugModeVFlag shows the message and the stack trace as two separate boxes. With
            ' neither flag set, the exception is swallowed and the caller gets no sign that the
            ' write failed.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' This is the same sequence as Write_AVC5_aiScale_3 for channel 4, filling the AVC5_aiScale4_
    ''' fields, so any change to the command or field order there applies here too.
    ''' </summary>
    Public Sub Write_AVC5_aiScale_4()
        Try
            Dim HighPriority As Process
            HighPriority = Process.GetCurrentProcess()
            HighPriority.PriorityClass = ProcessPriorityClass.High
            ' Only the channel number differs from the channel 3 command; the same shared v1 to
            ' v17 are sent, so they must hold channel 4's values before this call.
            Dim value = frmCommunications.PollData("aiScale", "aiScale=4," & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5 & "," & v6 & "," & v7 & "," & v8 & "," & v9 & "," & V10 & "," & v11 & "," & v12 & "," & v13 & "," & v14 & "," & v15 & "," & v16 & "," & v17)
            ResponceString = value 'value should return with <CR> at the end
            If InStr(value, "Unknown Command/Key") Or value = "ERROR" Then
                MsgBox(value, MsgBoxStyle.Critical, value)
            Else 'Process (and seperate) the response with out CR
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoScale, value)
                value = value.split(Chr(61)) 'Seperate "response" from command...  command = response
                value = Trim(value(1)) ' get second portion of the split, this is the value we are looking for
                Dim splitcharacter As Char = "," 'String used to separate vlaues
                Dim valuesplit As String() = value.Split(splitcharacter)

                ' This uses the same positional mapping as channel 3: FullScaleInput ends up with
                ' element 1, and a short reply leaves a partial update.
                AVC5_aiScale4_FullScaleInput = valuesplit(0)
                AVC5_aiScale4_FullScaleInput = valuesplit(1)
                AVC5_aiScale4_Vref = valuesplit(2)
                AVC5_aiScale4_PrimaryCal1x = valuesplit(3)
                AVC5_aiScale4_PrimaryCal1y = valuesplit(4)
                AVC5_aiScale4_PrimaryCal2x = valuesplit(5)
                AVC5_aiScale4_PrimaryCal2y = valuesplit(6)
                AVC5_aiScale4_Type = valuesplit(7)
                AVC5_aiScale4_TypeP1 = valuesplit(8)
                AVC5_aiScale4_TypeP2 = valuesplit(9)
                AVC5_aiScale4_TypeP3 = valuesplit(10)
                AVC5_aiScale4_TypeP4 = valuesplit(11)
                AVC5_aiScale4_SecondaryCal1x = valuesplit(12)
                AVC5_aiScale4_SecondaryCal1y = valuesplit(13)
                AVC5_aiScale4_SecondaryCal2x = valuesplit(14)
                AVC5_aiScale4_SecondaryCal2y = valuesplit(15)
                AVC5_aiScale4_MinInput = valuesplit(16)
                AVC5_aiScale4_MaxInput = valuesplit(17)

            End If
        Catch ex As Exception
            ' Debug handling here matches the channel 3 routine, including the forced exit on a
            ' Yes answer.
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
#Region "vlvId"
    ''' <summary>
    ''' Writes the id held in v1 to valve 1 and keeps the value the device returns in AVC5_vlvId1.
    ''' </summary>
    Public Sub Write_AVC5_vlvId_1()
        Try
            Dim HighPriority As Process
            HighPriority = Process.GetCurrentProcess()
            HighPriority.PriorityClass = ProcessPriorityClass.High
            ' Only v1 is sent; the other shared values play no part in this command.
            Dim value = frmCommunications.PollData("vlvId", "vlvId=1," & v1)
            ResponceString = value 'value should return with <CR> at the end
            ' The error check runs before any parsing, so a rejected command leaves AVC5_vlvId1 as
            ' it was.
            If InStr(value, "Unknown Command/Key") Or value = "ERROR" Then
                MsgBox(value, MsgBoxStyle.Critical, value)
            Else 'Process (and seperate) the response with out CR
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, value)
                ' A reply vlvId=1,7 becomes 1,7 after the '=' split, and the comma split gives {1,
                ' 7}, so element 1 (7) is the id. A reply without a comma throws at the index and
                ' leaves AVC5_vlvId1 unchanged.
                value = value.split(Chr(61)) 'Seperate "response" from command...  command = response
                value = Trim(value(1)) ' get second portion of the split, this is the value we are looking for
                Dim splitcharacter As Char = "," 'String used to separate vlaues
                Dim valuesplit As String() = value.Split(splitcharacter)
                AVC5_vlvId1 = valuesplit(1)
            End If
        Catch ex As Exception
            ' As in the other routines, exceptions only surface when a debug flag is set.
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
    ''' This is the valve 2 counterpart of Write_AVC5_vlvId_1, with the same parsing and error
    ''' handling.
    ''' </summary>
    Public Sub Write_AVC5_vlvId_2()
        Try
            Dim HighPriority As Process
            HighPriority = Process.GetCurrentProcess()
            HighPriority.PriorityClass = ProcessPriorityClass.High
            Dim value = frmCommunications.PollData("vlvId", "vlvId=2," & v1)
            ResponceString = value 'value should return with <CR> at the end
            If InStr(value, "Unknown Command/Key") Or value = "ERROR" Then
                MsgBox(value, MsgBoxStyle.Critical, value)
            Else 'Process (and seperate) the response with out CR
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, value)
                value = value.split(Chr(61)) 'Seperate "response" from command...  command = response
                value = Trim(value(1)) ' get second portion of the split, this is the value we are looking for
                Dim splitcharacter As Char = "," 'String used to separate vlaues
                Dim valuesplit As String() = value.Split(splitcharacter)
                ' Element 1 again skips the leading valve number, so a reply vlvId=2,5 stores 5.
                AVC5_vlvId2 = valuesplit(1)
            End If
        Catch ex As Exception
            ' A forced exit here also sets ForceCloseFromMainUI before ending the program.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If

            End If
            ' The message and stack trace appear as separate boxes only when DebugModeVFlag is
            ' set.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub
#End Region
End Module
