''' <summary>
''' Sends device commands for four cannula name slots and for a Ki calibration through
''' frmCommunications.PollData, then parses each reply into module-level variables. Every method
''' takes the same path: raise the process priority, build a command string from the shared v1 (and
''' v2 to v5 for calibration), store the raw reply in ResponceString, reject replies flagged as
''' unknown or "ERROR", and otherwise show the reply as a tooltip on btn_aoPoll and read the
''' comma-separated fields after the first "=". Callers must set v1 (and v2 to v5) before calling.
''' Failures are handled in each method's Catch, which reports nothing unless a debug flag is set.
''' </summary>
Module Mod4_WriteAVC5000Commands

    '-------COMMANDS FOR CANNULA VOLUMES-------
    'SAVE CANNULA NAMES
    Public Sub Write_AVC5_cavSetName_1()
        Try
            ' The change applies to the whole process, not only to this call, and this method does
            ' not set it back.
            Dim proc As Process = Process.GetCurrentProcess
            proc.PriorityClass = ProcessPriorityClass.High
            'to maintain program responsiveness at command start
            Dim temp
            ' The first argument names the key to poll and the second is the full command line,
            ' here slot 0 followed by v1, so v1 "Left" sends "cavSetName=0,Left". The other slot
            ' methods differ only in this index (1, 2, 3) and in the variable that receives the
            ' result.
            temp = frmCommunications.PollData("cavSetName", "cavSetName=0," & v1)
            'the data is sent and both an acknowledgement made and data returned. Data is checked if needed
            ResponceString = temp
            ' A reply counts as a failure if it contains "Unknown Command/Key" anywhere or is
            ' exactly "ERROR". The message box then uses the reply as both text and title, and
            ' AVC5_cavSetName1 keeps its previous value.
            If InStr(temp, "Unknown Command/Key") Or temp = "ERROR" Then
                MsgBox(temp, MsgBoxStyle.Critical, temp)
            Else
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, temp)
                ' temp is untyped, so these calls bind at run time, and temp turns from the reply
                ' string into an array and back into a string. For the reply "cavSetName=0,Left",
                ' splitting on "=" gives "cavSetName" and "0,Left". Index 1 trimmed is "0,Left",
                ' and splitting that on "," gives "0" and "Left", so "Left" is stored.
                temp = temp.split("="c)
                ' Only the text between the first and second "=" is kept. A reply without "="
                ' makes index 1 out of range, and control goes to the Catch block.
                temp = Trim(temp(1))
                Dim temp2() As String = temp.Split(","c)
                ' Index 0 is the echoed slot number, so the name is the second field. A reply with
                ' no comma fails here and goes to the Catch block.
                AVC5_cavSetName1 = temp2(1)
            End If
        Catch ex As Exception
            ' With DebugModeFlag set, the full exception is shown and the user may end the
            ' program. ForceCloseFromMainUI is set first, then Application.Exit and End stop the
            ' process at once.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            ' DebugModeVFlag shows the message and the stack trace in two separate boxes, whatever
            ' DebugModeFlag is. With neither flag set, the exception is swallowed and the result
            ' variable is left unchanged.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

    Public Sub Write_AVC5_cavSetName_2()
        Try
            Dim proc As Process = Process.GetCurrentProcess
            proc.PriorityClass = ProcessPriorityClass.High
            'to maintain program responsiveness at command start
            Dim temp
            ' Same sequence as the first slot, with index 1 in the command and the result going to
            ' AVC5_cavSetName2.
            temp = frmCommunications.PollData("cavSetName", "cavSetName=1," & v1)
            'the data is sent and both an acknowledgement made and data returned. Data is checked if needed
            ResponceString = temp
            If InStr(temp, "Unknown Command/Key") Or temp = "ERROR" Then
                MsgBox(temp, MsgBoxStyle.Critical, temp)
            Else
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, temp)
                temp = temp.split("="c)
                temp = Trim(temp(1))
                Dim temp2() As String = temp.Split(","c)
                AVC5_cavSetName2 = temp2(1)
            End If
        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ERROR")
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

    Public Sub Write_AVC5_cavSetName_3()
        Try
            Dim proc As Process = Process.GetCurrentProcess
            proc.PriorityClass = ProcessPriorityClass.High
            'to maintain program responsiveness at command start
            Dim temp
            ' Index 2 selects the third slot, and the result goes to AVC5_cavSetName3.
            temp = frmCommunications.PollData("cavSetName", "cavSetName=2," & v1)
            'the data is sent and both an acknowledgement made and data returned. Data is checked if needed
            ResponceString = temp
            If InStr(temp, "Unknown Command/Key") Or temp = "ERROR" Then
                MsgBox(temp, MsgBoxStyle.Critical, temp)
            Else
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, temp)
                temp = temp.split("="c)
                temp = Trim(temp(1))
                Dim temp2() As String = temp.Split(","c)
                AVC5_cavSetName3 = temp2(1)
            End If
        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ERROR")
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

    Public Sub Write_AVC5_cavSetName_4()
        Try
            Dim proc As Process = Process.GetCurrentProcess
            proc.PriorityClass = ProcessPriorityClass.High
            'to maintain program responsiveness at command start
            Dim temp
            ' Index 3 selects the fourth slot, and the result goes to AVC5_cavSetName4.
            temp = frmCommunications.PollData("cavSetName", "cavSetName=3," & v1)
            'the data is sent and both an acknowledgement made and data returned. Data is checked if needed
            ResponceString = temp
            If InStr(temp, "Unknown Command/Key") Or temp = "ERROR" Then
                MsgBox(temp, MsgBoxStyle.Critical, temp)
            Else
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, temp)
                temp = temp.split("="c)
                temp = Trim(temp(1))
                Dim temp2() As String = temp.Split(","c)
                AVC5_cavSetName4 = temp2(1)
            End If
        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ERROR")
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

    Public Sub Write_AVC5_KiCal()
        Try
            Dim proc As Process = Process.GetCurrentProcess
            proc.PriorityClass = ProcessPriorityClass.High
            'to maintain program responsiveness at command start
            Dim temp
            ' Sends the five values v1 to v5 in order, separated by commas, so 1, 2, 3, 4, 5 gives
            ' "doKiCal=1,2,3,4,5".
            temp = frmCommunications.PollData("doKiCal", "doKiCal=" & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5)
            'the data is sent and both an acknowledgement made and data returned. Data is checked if needed
            ResponceString = temp
            If InStr(temp, "Unknown Command/Key") Or temp = "ERROR" Then
                MsgBox(temp, MsgBoxStyle.Critical, temp)
            Else
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, temp)
                temp = temp.split("="c)
                temp = Trim(temp(1))
                ' Unlike the name commands, all five fields are read by position starting at index
                ' 0. If the reply has fewer than five fields, an out-of-range exception occurs
                ' after the earlier fields have already been assigned, so only part of the values
                ' is updated.
                Dim temp2() As String = temp.Split(","c)
                AVC5_KiCalLowDp = temp2(0)
                AVC5_KiCalLowIntegral = temp2(1)
                AVC5_KiCalHighDp = temp2(2)
                AVC5_KiCalHighIntegral = temp2(3)
                AVC5_KiCalFilter = temp2(4)
            End If
        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ERROR")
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

End Module
