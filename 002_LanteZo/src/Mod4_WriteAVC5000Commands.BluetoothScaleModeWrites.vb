' Sends three write commands to the device through frmCommunications.PollData and copies the
' fields of each reply into module-level variables. Each method builds its query from the shared
' v1 to v8 values, which the caller must set first. Each then raises the process priority, keeps
' the raw reply in ResponceString and stops early on an error reply. A good reply is shown as a
' button tooltip. The text after its first equals sign is then split on commas, and the fields are
' stored by position. Any exception lands in the same debug-flag handler, which can end the
' application.
Imports System.Drawing.Printing

Partial Module Mod4_WriteAVC5000Commands
    ''' <summary>
    ''' Writes diCfg with a fixed first field of 1 followed by v1 to v4, then stores reply fields 1
    ''' to 4; field 0 of the reply is not kept.
    ''' </summary>
    Public Sub Write_AVC5diCfg1()
        Try
            Dim thisProcess As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
            Dim isErrorReply As Boolean
            Dim JustTheData As Object
            Dim Delimiter As Char
            Dim DataArray() As String

            ' The priority stays High after the method returns, because none of these methods
            ' lower it again.
            thisProcess.PriorityClass = ProcessPriorityClass.High 'change the priority of the process so cannot be interrupted 

            'URL QUERY-----
            JustTheData = frmCommunications.PollData("diCfg", "diCfg=1," & v1 & "," & v2 & "," & v3 & "," & v4)
            ' ResponceString is set before the error check, so it holds the raw reply even when
            ' that reply is an error.
            ResponceString = JustTheData
            ' InStr gives the match position, or 0 if there is none, so any nonzero result or an
            ' exact "ERROR" reply makes isErrorReply True. On that path the stored values are left as
            ' they were.
            isErrorReply = (InStr(JustTheData, "Unknown Command/Key") Or JustTheData = "ERROR")
            If isErrorReply = True Then
                ' The reply text is shown as both the message and the caption.
                MsgBox(JustTheData, MsgBoxStyle.Critical, JustTheData)
                Exit Sub
            End If

            ' The tooltip gets the whole raw reply, before any parsing.
            frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_macAddr, JustTheData)
            ' Index 1 of the split is only the text between the first and second equals signs. A
            ' reply with no equals sign makes index 1 out of range, and the Catch then runs with
            ' nothing stored.
            JustTheData = JustTheData.split("=")
            JustTheData = Trim(JustTheData(1))
            Delimiter = ","
            DataArray = JustTheData.Split(Delimiter)

            ' For a reply diCfg=1,5,10,1,0 the trimmed text is 1,5,10,1,0, so DataArray(1) is 5
            ' and DataArray(4) is 0. A reply with fewer than five fields throws after the earlier
            ' fields are already assigned.
            AVC5_diCfg1ActiveInactiveDelay = DataArray(1)
            AVC5_diCfg1InactiveActiveDelay = DataArray(2)
            AVC5_diCfg1Enable = DataArray(3)
            AVC5_diCfg1LcdMessage = DataArray(4)
        Catch ex As Exception
            ' With DebugModeFlag set, the full exception is shown and the user may quit.
            ' ForceCloseFromMainUI is set before Application.Exit, and End then stops execution at
            ' once.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            ' DebugModeVFlag is checked on its own and shows the message and the stack trace in
            ' two boxes. With neither flag set, the exception is swallowed silently and any fields
            ' already assigned keep their new values.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Writes bleConfig1 with an empty first field before v1 to v5. Unlike diCfg, it stores reply
    ''' fields 0 to 4.
    ''' </summary>
    Public Sub Write_AVC5_bleConfig1()
        Try
            Dim thisProcess As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
            Dim isErrorReply As Boolean
            Dim JustTheData As Object
            Dim Delimiter As Char
            Dim DataArray() As String

            thisProcess.PriorityClass = ProcessPriorityClass.High 'change the priority of the process so cannot be interrupted 

            'URL QUERY-----
            JustTheData = frmCommunications.PollData("bleConfig1", "bleConfig1=," & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5)
            ResponceString = JustTheData
            isErrorReply = (InStr(JustTheData, "Unknown Command/Key") Or JustTheData = "ERROR")
            If isErrorReply = True Then
                MsgBox(JustTheData, MsgBoxStyle.Critical, JustTheData)
                Exit Sub
            End If

            frmCommunications.ToolTip1.SetToolTip(frmCommunications.btnAVC5_bleConfig1, JustTheData)
            JustTheData = JustTheData.split("=")
            JustTheData = Trim(JustTheData(1))
            Delimiter = ","
            DataArray = JustTheData.Split(Delimiter)

            ' Five fields are read, so a reply with fewer than five comma-separated values throws
            ' into the Catch after the earlier ones are set.
            BTTagNumber = DataArray(0)
            bleEnabled = DataArray(1)
            bleConfigured = DataArray(2)
            bleRequestsTimeout = DataArray(3)
            resetBluetoothTimeout = DataArray(4)
        Catch ex As Exception
            ' Same debug handling as in Write_AVC5diCfg1.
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
    ''' Writes aiScale with v1 to v8 and reads back one scale's settings. Field 0 of the reply picks
    ''' which of four sets of globals receives fields 1 to 17.
    ''' </summary>
    Public Sub Write_AVC5_aiScaleChangeMode()
        Try
            Dim thisProcess As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
            Dim isErrorReply As Boolean
            Dim JustTheData As Object
            Dim Delimiter As Char
            Dim DataArray() As String
            Dim thisScaleNumber As String


            thisProcess.PriorityClass = ProcessPriorityClass.High 'change the priority of the process so cannot be interrupted 

            'URL QUERY-----
            JustTheData = frmCommunications.PollData("aiScale", "aiScale=" & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5 & "," & v6 & "," & v7 & "," & v8)
            ResponceString = JustTheData
            isErrorReply = (InStr(JustTheData, "Unknown Command/Key") Or JustTheData = "ERROR")
            If isErrorReply = True Then
                MsgBox(JustTheData, MsgBoxStyle.Critical, JustTheData)
                Exit Sub
            End If

            frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoScale, JustTheData)
            JustTheData = JustTheData.split("=")
            JustTheData = Trim(JustTheData(1))
            Delimiter = ","
            DataArray = JustTheData.Split(Delimiter)

            thisScaleNumber = DataArray(0)
            ' Matching is on exact text, so a value such as 01 or any number outside 1 to 4
            ' matches no case. In that case nothing is stored and no error is raised.
            Select Case thisScaleNumber
                ' For a reply aiScale=2,... the trimmed text starts with 2, so DataArray(1) to
                ' DataArray(17) go to the AVC5_aiScale2 variables. Eighteen fields are needed, and
                ' a shorter reply throws partway, leaving that scale's earlier values updated.
                Case "1"
                    AVC5_aiScale1_FullScaleInput = DataArray(1)
                    AVC5_aiScale1_Vref = DataArray(2)
                    AVC5_aiScale1_PrimaryCal1x = DataArray(3)
                    AVC5_aiScale1_PrimaryCal1y = DataArray(4)
                    AVC5_aiScale1_PrimaryCal2x = DataArray(5)
                    AVC5_aiScale1_PrimaryCal2y = DataArray(6)
                    AVC5_aiScale1_Type = DataArray(7)
                    AVC5_aiScale1_TypeP1 = DataArray(8)
                    AVC5_aiScale1_TypeP2 = DataArray(9)
                    AVC5_aiScale1_TypeP3 = DataArray(10)
                    AVC5_aiScale1_TypeP4 = DataArray(11)
                    AVC5_aiScale1_SecondaryCal1x = DataArray(12)
                    AVC5_aiScale1_SecondaryCal1y = DataArray(13)
                    AVC5_aiScale1_SecondaryCal2x = DataArray(14)
                    AVC5_aiScale1_SecondaryCal2y = DataArray(15)
                    AVC5_aiScale1_MinInput = DataArray(16)
                    AVC5_aiScale1_MaxInput = DataArray(17)
                Case "2"
                    AVC5_aiScale2_FullScaleInput = DataArray(1)
                    AVC5_aiScale2_Vref = DataArray(2)
                    AVC5_aiScale2_PrimaryCal1x = DataArray(3)
                    AVC5_aiScale2_PrimaryCal1y = DataArray(4)
                    AVC5_aiScale2_PrimaryCal2x = DataArray(5)
                    AVC5_aiScale2_PrimaryCal2y = DataArray(6)
                    AVC5_aiScale2_Type = DataArray(7)
                    AVC5_aiScale2_TypeP1 = DataArray(8)
                    AVC5_aiScale2_TypeP2 = DataArray(9)
                    AVC5_aiScale2_TypeP3 = DataArray(10)
                    AVC5_aiScale2_TypeP4 = DataArray(11)
                    AVC5_aiScale2_SecondaryCal1x = DataArray(12)
                    AVC5_aiScale2_SecondaryCal1y = DataArray(13)
                    AVC5_aiScale2_SecondaryCal2x = DataArray(14)
                    AVC5_aiScale2_SecondaryCal2y = DataArray(15)
                    AVC5_aiScale2_MinInput = DataArray(16)
                    AVC5_aiScale2_MaxInput = DataArray(17)
                Case "3"
                    AVC5_aiScale3_FullScaleInput = DataArray(1)
                    AVC5_aiScale3_Vref = DataArray(2)
                    AVC5_aiScale3_PrimaryCal1x = DataArray(3)
                    AVC5_aiScale3_PrimaryCal1y = DataArray(4)
                    AVC5_aiScale3_PrimaryCal2x = DataArray(5)
                    AVC5_aiScale3_PrimaryCal2y = DataArray(6)
                    AVC5_aiScale3_Type = DataArray(7)
                    AVC5_aiScale3_TypeP1 = DataArray(8)
                    AVC5_aiScale3_TypeP2 = DataArray(9)
                    AVC5_aiScale3_TypeP3 = DataArray(10)
                    AVC5_aiScale3_TypeP4 = DataArray(11)
                    AVC5_aiScale3_SecondaryCal1x = DataArray(12)
                    AVC5_aiScale3_SecondaryCal1y = DataArray(13)
                    AVC5_aiScale3_SecondaryCal2x = DataArray(14)
                    AVC5_aiScale3_SecondaryCal2y = DataArray(15)
                    AVC5_aiScale3_MinInput = DataArray(16)
                    AVC5_aiScale3_MaxInput = DataArray(17)
                Case "4"
                    AVC5_aiScale4_FullScaleInput = DataArray(1)
                    AVC5_aiScale4_Vref = DataArray(2)
                    AVC5_aiScale4_PrimaryCal1x = DataArray(3)
                    AVC5_aiScale4_PrimaryCal1y = DataArray(4)
                    AVC5_aiScale4_PrimaryCal2x = DataArray(5)
                    AVC5_aiScale4_PrimaryCal2y = DataArray(6)
                    AVC5_aiScale4_Type = DataArray(7)
                    AVC5_aiScale4_TypeP1 = DataArray(8)
                    AVC5_aiScale4_TypeP2 = DataArray(9)
                    AVC5_aiScale4_TypeP3 = DataArray(10)
                    AVC5_aiScale4_TypeP4 = DataArray(11)
                    AVC5_aiScale4_SecondaryCal1x = DataArray(12)
                    AVC5_aiScale4_SecondaryCal1y = DataArray(13)
                    AVC5_aiScale4_SecondaryCal2x = DataArray(14)
                    AVC5_aiScale4_SecondaryCal2y = DataArray(15)
                    AVC5_aiScale4_MinInput = DataArray(16)
                    AVC5_aiScale4_MaxInput = DataArray(17)
            End Select
        Catch ex As Exception
            ' Same debug handling as the other two methods.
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

End Module
