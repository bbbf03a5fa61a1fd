' Each routine sends one fixed query through frmCommunications.PollData, checks the reply text for
' an error marker, and on success splits the reply into shared module variables. The four aoPoll
' routines differ only in the number in the command and in the pair of variables they fill, while
' AVC5_aoScale_1 fills eight. Every call first raises the process priority to High, copies the raw
' reply into ResponceString, and on success records the sent command in AVC_command and puts the
' reply in the tooltip of the matching button. Exceptions are caught inside each routine and are
' shown only when a debug flag is set.
Partial Module Mod2_PollAVC5000Commands

    '******************** aoPoll ********************

    Public Sub AVC5_aoPoll_1()
        Try
            ' Set the process priority when executing to High
            ' so that Insight will get highest priority in 
            ' Windows.
            '
            Dim thisApp As Process
            ' The priority applies to the whole process and is not restored on return, so it stays
            ' High after the first poll.
            thisApp = Process.GetCurrentProcess()
            thisApp.PriorityClass = ProcessPriorityClass.High

            ' Declared without a type, so it is an Object that can hold the reply string, then the
            ' array from the split, then the trimmed string again.
            Dim ResponseString
            ResponseString = frmCommunications.PollData("aoPoll", "aoPoll=1")
            ' ResponceString gets the raw reply before the error test, so it is updated even when
            ' the reply is an error.
            ResponceString = ResponseString
            ' InStr returns 0 when the text is absent and its position otherwise, so any
            ' occurrence, or an exact "ERROR" reply, makes the flag True.
            Dim ErrorFlag As Boolean = InStr(ResponseString, "Unknown Command/Key") Or ResponseString = "ERROR"

            ' On error only the message box appears; AVC_command, the tooltip and the AoPoll
            ' variables keep their earlier values.
            If ErrorFlag = True Then
                '*** there was an error
                MsgBox(ResponseString, MsgBoxStyle.Critical, ResponseString)
            Else
                '*** all is well
                AVC_command = "aoPoll=1"
                ' The tooltip shows the whole unparsed reply, including the part before "=".
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, ResponseString)

                ' If the reply were "aoPoll=1, 2.50", this gives {"aoPoll", "1, 2.50"}, and the
                ' next line keeps "1, 2.50"; a reply without "=" has no element 1 and jumps to the
                ' Catch block.
                ResponseString = ResponseString.split("="c)
                ResponseString = Trim(ResponseString(1))

                Dim separators As Char
                separators = ","c
                ' For "1, 2.50" this gives {"1", " 2.50"}; only the outer string was trimmed, so
                ' later fields keep any leading space.
                Dim SubStringArray As String() = ResponseString.Split(separators)

                ' With a single comma field, the first assignment succeeds and the second one
                ' throws, so AVC5_AoPoll1 is updated while AVC5_AoPoll1Value keeps its old value.
                AVC5_AoPoll1 = SubStringArray(0)
                AVC5_AoPoll1Value = SubStringArray(1)
            End If
        Catch ex As Exception
            ' With both debug flags off, the exception is dropped silently and the caller cannot
            ' tell the poll failed.
            If DebugModeFlag Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ' The flag is set before exiting, so shutdown code that checks it can tell a
                    ' forced close from a normal one.
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            ' This block runs after the DebugModeFlag block, so when both flags are set the user
            ' sees the full text and then the message and stack trace again.
            If DebugModeVFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

    Public Sub AVC5_aoPoll_2()
        Try
            ' Set the process priority when executing to High
            ' so that Insight will get highest priority in 
            ' Windows.
            '
            Dim thisApp As Process
            thisApp = Process.GetCurrentProcess()
            thisApp.PriorityClass = ProcessPriorityClass.High

            Dim ResponseString
            ' Same sequence as AVC5_aoPoll_1; only the command number and the AVC5_AoPoll2 pair
            ' change.
            ResponseString = frmCommunications.PollData("aoPoll", "aoPoll=2")
            ResponceString = ResponseString
            Dim ErrorFlag As Boolean = InStr(ResponseString, "Unknown Command/Key") Or ResponseString = "ERROR"

            If ErrorFlag = True Then
                '*** there was an error
                MsgBox(ResponseString, MsgBoxStyle.Critical, ResponseString)
            Else
                '*** all is well
                AVC_command = "aoPoll=2"
                ' All four aoPoll routines write to the same btn_aoPoll tooltip, so it shows
                ' whichever channel replied last.
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, ResponseString)

                ResponseString = ResponseString.split("="c)
                ResponseString = Trim(ResponseString(1))

                Dim separators As Char
                separators = ","c
                Dim SubStringArray As String() = ResponseString.Split(separators)

                ' SubStringArray(0) is the first comma field after "=", not the number sent in the
                ' command, so it holds whatever the reply reports there.
                AVC5_AoPoll2 = SubStringArray(0)
                AVC5_AoPoll2Value = SubStringArray(1)
            End If
        Catch ex As Exception
            If DebugModeFlag Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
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

    Public Sub AVC5_aoPoll_3()
        Try
            ' Set the process priority when executing to High
            ' so that Insight will get highest priority in 
            ' Windows.
            '
            Dim thisApp As Process
            thisApp = Process.GetCurrentProcess()
            thisApp.PriorityClass = ProcessPriorityClass.High

            Dim ResponseString
            ' Only the command number and the AVC5_AoPoll3 pair differ from the other aoPoll
            ' routines.
            ResponseString = frmCommunications.PollData("aoPoll", "aoPoll=3")
            ResponceString = ResponseString
            Dim ErrorFlag As Boolean = InStr(ResponseString, "Unknown Command/Key") Or ResponseString = "ERROR"

            If ErrorFlag = True Then
                '*** there was an error
                MsgBox(ResponseString, MsgBoxStyle.Critical, ResponseString)
            Else
                '*** all is well
                AVC_command = "aoPoll=3"
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, ResponseString)

                ResponseString = ResponseString.split("="c)
                ResponseString = Trim(ResponseString(1))

                Dim separators As Char
                separators = ","c
                Dim SubStringArray As String() = ResponseString.Split(separators)

                ' Fewer than two comma fields raises an exception at the second assignment and
                ' leaves AVC5_AoPoll3Value unchanged.
                AVC5_AoPoll3 = SubStringArray(0)
                AVC5_AoPoll3Value = SubStringArray(1)
            End If
        Catch ex As Exception
            If DebugModeFlag Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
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

    Public Sub AVC5_aoPoll_4()
        Try
            ' Set the process priority when executing to High
            ' so that Insight will get highest priority in 
            ' Windows.
            '
            Dim thisApp As Process
            thisApp = Process.GetCurrentProcess()
            thisApp.PriorityClass = ProcessPriorityClass.High

            Dim ResponseString
            ' Only the command number and the AVC5_AoPoll4 pair differ from the other aoPoll
            ' routines.
            ResponseString = frmCommunications.PollData("aoPoll", "aoPoll=4")
            ResponceString = ResponseString
            Dim ErrorFlag As Boolean = InStr(ResponseString, "Unknown Command/Key") Or ResponseString = "ERROR"

            If ErrorFlag = True Then
                '*** there was an error
                MsgBox(ResponseString, MsgBoxStyle.Critical, ResponseString)
            Else
                '*** all is well
                AVC_command = "aoPoll=4"
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, ResponseString)

                ResponseString = ResponseString.split("="c)
                ResponseString = Trim(ResponseString(1))

                Dim separators As Char
                separators = ","c
                Dim SubStringArray As String() = ResponseString.Split(separators)

                ' Same two-field parse as the other channels; a third or later field is ignored.
                AVC5_AoPoll4 = SubStringArray(0)
                AVC5_AoPoll4Value = SubStringArray(1)
            End If
        Catch ex As Exception
            If DebugModeFlag Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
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

    '************************************************************

    Public Sub AVC5_aoScale_1()
        Try
            ' Set the process priority when executing to High
            ' so that Insight will get highest priority in 
            ' Windows.
            '
            Dim thisApp As Process
            thisApp = Process.GetCurrentProcess()
            thisApp.PriorityClass = ProcessPriorityClass.High

            Dim ResponseString
            ' The aoScale query goes through the same PollData call, with "aoScale" as the first
            ' argument in place of "aoPoll".
            ResponseString = frmCommunications.PollData("aoScale", "aoScale=1")
            ResponceString = ResponseString
            Dim ErrorFlag As Boolean = InStr(ResponseString, "Unknown Command/Key") Or ResponseString = "ERROR"

            If ErrorFlag = True Then
                '*** there was an error
                MsgBox(ResponseString, MsgBoxStyle.Critical, ResponseString)
            Else
                '*** all is well
                AVC_command = "aoScale=1"
                ' The tooltip goes on btn_aoScale, not on the aoPoll button.
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoScale, ResponseString)

                ResponseString = ResponseString.split("="c)
                ResponseString = Trim(ResponseString(1))

                Dim separators As Char
                separators = ","c
                ' At least eight comma fields are needed; extra fields are ignored.
                Dim SubStringArray As String() = ResponseString.Split(separators)

                ' Assignments run in field order, so a reply with, say, five fields updates the
                ' first five variables and then throws at SubStringArray(5), leaving
                ' AVC5_aoScale1Cal2y, MinOutput and Maxoutput holding their previous values.
                AVC5_aoScale1 = SubStringArray(0)
                AVC5_aoScale1FullScaleOutput = SubStringArray(1)
                AVC5_aoScale1Cal1x = SubStringArray(2)
                AVC5_aoScale1Cal1y = SubStringArray(3)
                AVC5_aoScale1Cal2x = SubStringArray(4)
                AVC5_aoScale1Cal2y = SubStringArray(5)
                AVC5_aoScale1MinOutput = SubStringArray(6)
                AVC5_aoScale1Maxoutput = SubStringArray(7)
            End If
        Catch ex As Exception
            ' Error handling matches the aoPoll routines: the exception is shown only under
            ' DebugModeFlag, and the partly updated scale values stay as they are.
            If DebugModeFlag Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            ' This is the last reporting step; the routine then returns normally, whether or not
            ' parsing finished.
            If DebugModeVFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub


End Module
