' Reads one analog input and the setup of four analog outputs from an AVC 5000 controller, and
' stores the parsed fields in module-level variables for the rest of the program. Each routine
' sends a fixed command through frmCommunications.PollData and saves the raw reply in
' ResponceString. A reply holding "Unknown Command/Key", or equal to "ERROR", is shown in a
' message box and left unparsed. Otherwise the text after the first "=" is split on commas. The
' output routines also map the signal-range code to a display string. Option Strict Off is what
' lets Result, typed Object, be split, trimmed and indexed through late binding.
Option Strict Off
Option Explicit On

Partial Module Mod2_PollAVC5000Commands

#Region "AVC Controller 5000"
#Region "Analog Input Polling Commands"
    Public Sub AVC5_AiPoll_4()

        Try
            ' The whole process is raised to High priority on each call, and nothing here sets it
            ' back when the routine ends.
            Dim TempProcess As Process = Process.GetCurrentProcess
            TempProcess.PriorityClass = ProcessPriorityClass.High
            Dim MyStringArray() As String
            Dim Result As Object
            Dim delim As Char
            Result = frmCommunications.PollData("aiPoll", "aiPoll=4")
            ' The raw reply is stored before any check, so ResponceString also holds error
            ' replies.
            ResponceString = Result
            ' InStr returns the match position (0 when absent) and Or here is bitwise on Integer
            ' and Boolean, so any nonzero result selects the error branch. For example, a reply of
            ' "Unknown Command/Key" gives InStr = 1.
            If InStr(Result, "Unknown Command/Key") Or Result = "ERROR" Then
                ' The reply is used as both the message and the title. Exit Sub leaves every
                ' parsed variable holding the values from the previous successful poll.
                MsgBox(Result, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Result)
                Exit Sub
            Else
                AVC_command = "aiPoll=4"
                ' Only the segment between the first and second "=" survives. A reply with no "="
                ' makes Result(1) throw, and the Catch block handles it.
                Result = Result.split("="c)
                Result = Trim(Result(1))
                delim = ","
                ' Worked example with the reply "aiPoll=4,512,25.0": the trimmed text is
                ' "4,512,25.0" and the fields are "4", "512" and "25.0". Index 0 is not used. The
                ' fields are not trimmed one by one, so spaces after commas stay in the stored
                ' values.
                MyStringArray = Result.Split(delim)
                ' With only two fields, Raw is updated and then reading index 2 throws, leaving
                ' Scaled stale.
                AVC5AiPoll4_Raw = MyStringArray(1)              'id 60 - raw analog input value
                AVC5AiPoll4_Scaled = MyStringArray(2)           'id 130 - scaled input
            End If

        Catch ex As Exception

            ' In debug mode the full exception is shown and the user may quit.
            ' ForceCloseFromMainUI is set first, then End stops execution immediately after
            ' Application.Exit. With the flag off, the error is swallowed silently.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton1, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    System.Windows.Forms.Application.Exit()
                    End
                End If
            End If
            ' This second debug flag is checked only in this routine. If both flags are set, both
            ' sets of message boxes appear.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub
#End Region

#Region "Analog Output Config Commands"
    ''' <summary>
    ''' Reads the configuration of analog output 1 with "aoCfg=1" and fills the AVC5_AoCfg1
    ''' variables. Parsing follows the same path as the input poll, but with four fields.
    ''' </summary>
    Public Sub AVC5_AoCfg_1()

        Try
            Dim TempProcess As Process = Process.GetCurrentProcess
            TempProcess.PriorityClass = ProcessPriorityClass.High
            Dim MyStringArray() As String
            Dim Result As Object
            Dim delim As Char
            Dim Temp As String
            Result = frmCommunications.PollData("aoCfg", "aoCfg=1")
            ResponceString = Result
            If InStr(Result, "Unknown Command/Key") Or Result = "ERROR" Then
                MsgBox(Result, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Result)
                Exit Sub
            Else
                AVC_command = "aoCfg=1"
                ' The tooltip gets the unparsed reply before any splitting, so it updates even
                ' when parsing later fails. All four output routines write the same button's
                ' tooltip, so it shows whichever output was polled last.
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoCfg, Result)
                Result = Result.split("="c)
                Result = Trim(Result(1))
                delim = ","
                MyStringArray = Result.Split(delim)
                ' Field order is media type, range code, mode, user setting. If there are fewer
                ' than four fields, the fields before the missing index are stored and the rest
                ' keep their old values.
                AVC5_AoCfg1 = MyStringArray(0)      'analog output 1 media type
                Temp = MyStringArray(1)      'analog output signal range
                ' Example: the code "I4to20" becomes "4-20mA". A code matching no case, including
                ' one with a leading space left by the untrimmed split, leaves AVC5_AoCfg1Units at
                ' its previous value.
                Select Case Temp
                    Case "I0to20"               'id 50
                        AVC5_AoCfg1Units = "0-20mA"
                    Case "I4to20"
                        AVC5_AoCfg1Units = "4-20mA"
                    Case "V0to5"
                        AVC5_AoCfg1Units = "0-5VDC"
                    Case "V1to5"
                        AVC5_AoCfg1Units = "1-5VDC"
                    Case "V0to10"
                        AVC5_AoCfg1Units = "0-10VDC"
                    Case "V2to10"
                        AVC5_AoCfg1Units = "2-10VDC"
                End Select
                AVC5_AoCfg1Mode = MyStringArray(2)
                AVC5_AoCfg1UserSetting = MyStringArray(3)
            End If

        Catch ex As Exception

            ' Unlike the input poll, this handler has no DebugModeVFlag check. With DebugModeFlag
            ' off, any parse error is dropped without notice.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton1, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    System.Windows.Forms.Application.Exit()
                    End
                End If
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as output 1, but the command is "aoCfg=2" and the results go to the AVC5_AoCfg2
    ''' variables.
    ''' </summary>
    Public Sub AVC5_AoCfg_2()

        Try
            Dim TempProcess As Process = Process.GetCurrentProcess
            TempProcess.PriorityClass = ProcessPriorityClass.High
            Dim MyStringArray() As String
            Dim Result As Object
            Dim delim As Char
            Dim Temp As String
            Result = frmCommunications.PollData("aoCfg", "aoCfg=2")
            ResponceString = Result
            If InStr(Result, "Unknown Command/Key") Or Result = "ERROR" Then
                MsgBox(Result, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Result)
                Exit Sub
            Else
                AVC_command = "aoCfg=2"
                ' This overwrites the shared aoCfg tooltip that the other output routines also
                ' write.
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoCfg, Result)
                Result = Result.split("="c)
                Result = Trim(Result(1))
                delim = ","
                MyStringArray = Result.Split(delim)
                AVC5_AoCfg2 = MyStringArray(0)      'analog output 2 media type
                Temp = MyStringArray(1)      'analog output signal range
                ' An unknown range code keeps the previous AVC5_AoCfg2Units value.
                Select Case Temp
                    Case "I0to20"               'id 50
                        AVC5_AoCfg2Units = "0-20mA"
                    Case "I4to20"
                        AVC5_AoCfg2Units = "4-20mA"
                    Case "V0to5"
                        AVC5_AoCfg2Units = "0-5VDC"
                    Case "V1to5"
                        AVC5_AoCfg2Units = "1-5VDC"
                    Case "V0to10"
                        AVC5_AoCfg2Units = "0-10VDC"
                    Case "V2to10"
                        AVC5_AoCfg2Units = "2-10VDC"
                End Select
                AVC5_AoCfg2Mode = MyStringArray(2)
                AVC5_AoCfg2UserSetting = MyStringArray(3)
            End If

        Catch ex As Exception

            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton1, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    System.Windows.Forms.Application.Exit()
                    End
                End If
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as output 1, but the command is "aoCfg=3" and the results go to the AVC5_AoCfg3
    ''' variables.
    ''' </summary>
    Public Sub AVC5_AoCfg_3()

        Try
            Dim TempProcess As Process = Process.GetCurrentProcess
            TempProcess.PriorityClass = ProcessPriorityClass.High
            Dim MyStringArray() As String
            Dim Result As Object
            Dim delim As Char
            Dim Temp As String
            Result = frmCommunications.PollData("aoCfg", "aoCfg=3")
            ResponceString = Result
            If InStr(Result, "Unknown Command/Key") Or Result = "ERROR" Then
                MsgBox(Result, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Result)
                Exit Sub
            Else
                AVC_command = "aoCfg=3"
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoCfg, Result)
                Result = Result.split("="c)
                Result = Trim(Result(1))
                delim = ","
                MyStringArray = Result.Split(delim)
                AVC5_AoCfg3 = MyStringArray(0)      'analog output 3 media type
                Temp = MyStringArray(1)      'analog output signal range
                ' An unknown range code keeps the previous AVC5_AoCfg3Units value.
                Select Case Temp
                    Case "I0to20"               'id 50
                        AVC5_AoCfg3Units = "0-20mA"
                    Case "I4to20"
                        AVC5_AoCfg3Units = "4-20mA"
                    Case "V0to5"
                        AVC5_AoCfg3Units = "0-5VDC"
                    Case "V1to5"
                        AVC5_AoCfg3Units = "1-5VDC"
                    Case "V0to10"
                        AVC5_AoCfg3Units = "0-10VDC"
                    Case "V2to10"
                        AVC5_AoCfg3Units = "2-10VDC"
                End Select
                AVC5_AoCfg3Mode = MyStringArray(2)
                AVC5_AoCfg3UserSetting = MyStringArray(3)
            End If

        Catch ex As Exception

            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton1, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    System.Windows.Forms.Application.Exit()
                    End
                End If
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as output 1, but the command is "aoCfg=4" and the results go to the AVC5_AoCfg4
    ''' variables.
    ''' </summary>
    Public Sub AVC5_AoCfg_4()

        Try
            Dim TempProcess As Process = Process.GetCurrentProcess
            TempProcess.PriorityClass = ProcessPriorityClass.High
            Dim MyStringArray() As String
            Dim Result As Object
            Dim delim As Char
            Dim Temp As String
            Result = frmCommunications.PollData("aoCfg", "aoCfg=4")
            ResponceString = Result
            If InStr(Result, "Unknown Command/Key") Or Result = "ERROR" Then
                MsgBox(Result, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Result)
                Exit Sub
            Else
                AVC_command = "aoCfg=4"
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoCfg, Result)
                Result = Result.split("="c)
                Result = Trim(Result(1))
                delim = ","
                MyStringArray = Result.Split(delim)
                AVC5_AoCfg4 = MyStringArray(0)      'analog output 4 media type
                Temp = MyStringArray(1)      'analog output signal range
                ' An unknown range code keeps the previous AVC5_AoCfg4Units value.
                Select Case Temp
                    Case "I0to20"               'id 50
                        AVC5_AoCfg4Units = "0-20mA"
                    Case "I4to20"
                        AVC5_AoCfg4Units = "4-20mA"
                    Case "V0to5"
                        AVC5_AoCfg4Units = "0-5VDC"
                    Case "V1to5"
                        AVC5_AoCfg4Units = "1-5VDC"
                    Case "V0to10"
                        AVC5_AoCfg4Units = "0-10VDC"
                    Case "V2to10"
                        AVC5_AoCfg4Units = "2-10VDC"
                End Select
                ' Mode and user setting come from indexes 2 and 3. A short reply throws here after
                ' the media type and units have already been updated.
                AVC5_AoCfg4Mode = MyStringArray(2)
                AVC5_AoCfg4UserSetting = MyStringArray(3)
            End If

        Catch ex As Exception

            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton1, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    System.Windows.Forms.Application.Exit()
                    End
                End If
            End If
        End Try
    End Sub
#End Region

#End Region
End Module
