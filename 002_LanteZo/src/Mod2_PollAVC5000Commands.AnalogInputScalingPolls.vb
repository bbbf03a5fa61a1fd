' Polls the analog input scaling settings for channels 1 through 4 from the connected device. It
' stores each reply field in module-level variables named per channel. Each of the four public
' methods runs the same routine with a different channel number. It raises process priority, sends
' "aiScale=N" through frmCommunications.PollData, rejects error replies, then splits the reply
' into eighteen comma-separated fields. Shared state written here includes ResponceString,
' AVC_command, the channel's AVC5_aiScaleN_ globals and a tooltip on
' frmCommunications.btn_aoScale. Exceptions are caught locally and only surfaced when a debug flag
' is set.
Partial Module Mod2_PollAVC5000Commands

    ''' <summary>
    ''' Callers read the channel 1 results from the AVC5_aiScale1_ globals after this returns;
    ''' besides message boxes there is no return value or error signal.
    ''' </summary>
    Public Sub AVC5_aiScale_1()

        Dim p As Process
        ' Declared Object so the later split, indexing and Trim calls are late bound; the variable
        ' holds a string, then an array, then a string again.
        Dim ResponceData As Object

        Try

            p = Process.GetCurrentProcess()
            ' Priority is raised for the whole process, not just this poll, and this method does
            ' not lower it again.
            p.PriorityClass = ProcessPriorityClass.High

            ' "aiScale" is passed separately from the full command "aiScale=1"; how each is used
            ' is decided inside frmCommunications.PollData.
            ResponceData = frmCommunications.PollData("aiScale", "aiScale=1")
            ' Stored before validation, so ResponceString holds the raw reply even when it is an
            ' error.
            ResponceString = ResponceData
            ' InStr returns a nonzero position when the marker appears anywhere in the reply,
            ' while "ERROR" must match the whole reply. Either case exits and leaves the channel 1
            ' globals and AVC_command unchanged.
            If InStr(ResponceData, "Unknown Command/Key") Or ResponceData = "ERROR" Then
                MsgBox(ResponceData, MsgBoxStyle.Critical, ResponceData)
                Exit Sub

            Else
                ' AVC_command is updated only after a reply that passed the check above.
                AVC_command = "aiScale=1"
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoScale, ResponceData)
                ' Splitting on every '=' and keeping element 1 means only the text between the
                ' first and second '=' is used; a reply with no '=' throws here and lands in the
                ' Catch.
                ResponceData = ResponceData.split("="c)
                ' Trim affects only the ends of the payload; spaces after commas stay inside the
                ' individual fields.
                ResponceData = Trim(ResponceData(1))
                ' Fields are positional, for example index 7 feeds Type, 16 MinInput and 17
                ' MaxInput. With fewer than 18 fields the first missing index throws, and globals
                ' assigned before it keep their new values.
                Dim sdata() As String = ResponceData.Split(","c)
                AVC5_aiScale1_FullScaleInput = sdata(0)
                AVC5_aiScale1_FullScaleInput = sdata(1)
                AVC5_aiScale1_Vref = sdata(2)
                AVC5_aiScale1_PrimaryCal1x = sdata(3)
                AVC5_aiScale1_PrimaryCal1y = sdata(4)
                AVC5_aiScale1_PrimaryCal2x = sdata(5)
                AVC5_aiScale1_PrimaryCal2y = sdata(6)
                AVC5_aiScale1_Type = sdata(7)
                AVC5_aiScale1_TypeP1 = sdata(8)
                AVC5_aiScale1_TypeP2 = sdata(9)
                AVC5_aiScale1_TypeP3 = sdata(10)
                AVC5_aiScale1_TypeP4 = sdata(11)
                AVC5_aiScale1_SecondaryCal1x = sdata(12)
                AVC5_aiScale1_SecondaryCal1y = sdata(13)
                AVC5_aiScale1_SecondaryCal2x = sdata(14)
                AVC5_aiScale1_SecondaryCal2y = sdata(15)
                AVC5_aiScale1_MinInput = sdata(16)
                AVC5_aiScale1_MaxInput = sdata(17)
            End If

        Catch ex As Exception

            ' With DebugModeFlag set the full exception is shown and the user may terminate;
            ' answering Yes sets ForceCloseFromMainUI before Application.Exit and End stop the
            ' program.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If

            ' Checked independently of DebugModeFlag; with neither flag set the exception is
            ' swallowed silently and the caller sees nothing.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If

        End Try

    End Sub
    ''' <summary>
    ''' Same steps as AVC5_aiScale_1 but for channel 2, writing the AVC5_aiScale2_ globals.
    ''' </summary>
    Public Sub AVC5_aiScale_2()

        Dim p As Process
        Dim ResponceData As Object

        Try

            p = Process.GetCurrentProcess()
            p.PriorityClass = ProcessPriorityClass.High

            ResponceData = frmCommunications.PollData("aiScale", "aiScale=2")
            ResponceString = ResponceData
            If InStr(ResponceData, "Unknown Command/Key") Or ResponceData = "ERROR" Then
                ' The reply text serves as both the body and the title of the message box.
                MsgBox(ResponceData, MsgBoxStyle.Critical, ResponceData)
                Exit Sub

            Else
                AVC_command = "aiScale=2"
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoScale, ResponceData)
                ResponceData = ResponceData.split("="c)
                ResponceData = Trim(ResponceData(1))
                Dim sdata() As String = ResponceData.Split(","c)
                AVC5_aiScale2_FullScaleInput = sdata(0)
                AVC5_aiScale2_FullScaleInput = sdata(1)
                AVC5_aiScale2_Vref = sdata(2)
                AVC5_aiScale2_PrimaryCal1x = sdata(3)
                AVC5_aiScale2_PrimaryCal1y = sdata(4)
                AVC5_aiScale2_PrimaryCal2x = sdata(5)
                AVC5_aiScale2_PrimaryCal2y = sdata(6)
                AVC5_aiScale2_Type = sdata(7)
                AVC5_aiScale2_TypeP1 = sdata(8)
                AVC5_aiScale2_TypeP2 = sdata(9)
                AVC5_aiScale2_TypeP3 = sdata(10)
                AVC5_aiScale2_TypeP4 = sdata(11)
                AVC5_aiScale2_SecondaryCal1x = sdata(12)
                AVC5_aiScale2_SecondaryCal1y = sdata(13)
                AVC5_aiScale2_SecondaryCal2x = sdata(14)
                AVC5_aiScale2_SecondaryCal2y = sdata(15)
                AVC5_aiScale2_MinInput = sdata(16)
                AVC5_aiScale2_MaxInput = sdata(17)
            End If

        Catch ex As Exception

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
    ''' Same steps as AVC5_aiScale_1 but for channel 3, writing the AVC5_aiScale3_ globals.
    ''' </summary>
    Public Sub AVC5_aiScale_3()

        Dim p As Process
        Dim ResponceData As Object

        Try

            p = Process.GetCurrentProcess()
            p.PriorityClass = ProcessPriorityClass.High

            ResponceData = frmCommunications.PollData("aiScale", "aiScale=3")
            ResponceString = ResponceData
            If InStr(ResponceData, "Unknown Command/Key") Or ResponceData = "ERROR" Then
                MsgBox(ResponceData, MsgBoxStyle.Critical, ResponceData)
                Exit Sub

            Else
                AVC_command = "aiScale=3"
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoScale, ResponceData)
                ResponceData = ResponceData.split("="c)
                ResponceData = Trim(ResponceData(1))
                Dim sdata() As String = ResponceData.Split(","c)
                AVC5_aiScale3_FullScaleInput = sdata(0)
                AVC5_aiScale3_FullScaleInput = sdata(1)
                AVC5_aiScale3_Vref = sdata(2)
                AVC5_aiScale3_PrimaryCal1x = sdata(3)
                AVC5_aiScale3_PrimaryCal1y = sdata(4)
                AVC5_aiScale3_PrimaryCal2x = sdata(5)
                AVC5_aiScale3_PrimaryCal2y = sdata(6)
                AVC5_aiScale3_Type = sdata(7)
                AVC5_aiScale3_TypeP1 = sdata(8)
                AVC5_aiScale3_TypeP2 = sdata(9)
                AVC5_aiScale3_TypeP3 = sdata(10)
                AVC5_aiScale3_TypeP4 = sdata(11)
                AVC5_aiScale3_SecondaryCal1x = sdata(12)
                AVC5_aiScale3_SecondaryCal1y = sdata(13)
                AVC5_aiScale3_SecondaryCal2x = sdata(14)
                AVC5_aiScale3_SecondaryCal2y = sdata(15)
                AVC5_aiScale3_MinInput = sdata(16)
                AVC5_aiScale3_MaxInput = sdata(17)
            End If

        Catch ex As Exception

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
    ''' Same steps as AVC5_aiScale_1 but for channel 4, writing the AVC5_aiScale4_ globals.
    ''' </summary>
    Public Sub AVC5_aiScale_4()

        Dim p As Process
        Dim ResponceData As Object

        Try

            p = Process.GetCurrentProcess()
            p.PriorityClass = ProcessPriorityClass.High

            ' Only the channel number in the command string distinguishes this call from the other
            ' three methods.
            ResponceData = frmCommunications.PollData("aiScale", "aiScale=4")
            ResponceString = ResponceData
            If InStr(ResponceData, "Unknown Command/Key") Or ResponceData = "ERROR" Then
                MsgBox(ResponceData, MsgBoxStyle.Critical, ResponceData)
                Exit Sub

            Else
                AVC_command = "aiScale=4"
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoScale, ResponceData)
                ResponceData = ResponceData.split("="c)
                ResponceData = Trim(ResponceData(1))
                Dim sdata() As String = ResponceData.Split(","c)
                AVC5_aiScale4_FullScaleInput = sdata(0)
                AVC5_aiScale4_FullScaleInput = sdata(1)
                AVC5_aiScale4_Vref = sdata(2)
                AVC5_aiScale4_PrimaryCal1x = sdata(3)
                AVC5_aiScale4_PrimaryCal1y = sdata(4)
                AVC5_aiScale4_PrimaryCal2x = sdata(5)
                AVC5_aiScale4_PrimaryCal2y = sdata(6)
                AVC5_aiScale4_Type = sdata(7)
                AVC5_aiScale4_TypeP1 = sdata(8)
                AVC5_aiScale4_TypeP2 = sdata(9)
                AVC5_aiScale4_TypeP3 = sdata(10)
                AVC5_aiScale4_TypeP4 = sdata(11)
                AVC5_aiScale4_SecondaryCal1x = sdata(12)
                AVC5_aiScale4_SecondaryCal1y = sdata(13)
                AVC5_aiScale4_SecondaryCal2x = sdata(14)
                AVC5_aiScale4_SecondaryCal2y = sdata(15)
                AVC5_aiScale4_MinInput = sdata(16)
                AVC5_aiScale4_MaxInput = sdata(17)
            End If

        Catch ex As Exception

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
End Module
