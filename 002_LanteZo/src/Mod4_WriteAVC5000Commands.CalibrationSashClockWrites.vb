' Sends configuration writes to the controller through frmCommunications.PollData and copies the
' values the reply echoes back into module fields. All four routines take the same path: raise
' process priority, build a "name=" command from the shared v1 and following values, store the raw
' reply in ResponceString, then either report an error reply or split it on "=" and "," and assign
' the fields in order. The caller must load the v values before a routine runs. The reply must
' list its fields in the same order they are assigned. Exceptions are handled inside each routine
' and shown only when a debug flag is set.
Imports System.IO.Ports

Partial Module Mod4_WriteAVC5000Commands

    '////////////////////////////aoKpCal////////////////////////////
    '////////////////////////////aoKpCal////////////////////////////
    '////////////////////////////aoKpCal////////////////////////////
    '////////////////////////////aoKpCal////////////////////////////
    '////////////////////////////aoKpCal////////////////////////////

    Public Sub Write_AVC5_KpCal()

        ' Any exception below lands in the Catch block, including one from a reply too short to
        ' parse, so callers never see it thrown.
        Try

            'Raises priority to make loop run more precisely
            Dim objProcess As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
            ' Nothing in this routine restores the priority, so the process keeps High priority
            ' after it returns.
            objProcess.PriorityClass = System.Diagnostics.ProcessPriorityClass.High

            '-----------------------------------------------------
            '       GET POLL DATA FROM MCU
            '-----------------------------------------------------
            Dim WriteBuffer
            ' WriteBuffer is declared without a type, so it is late-bound. It holds the reply
            ' string, then a string array after the "=" split, then a single string again.
            Dim SplitSymbol As Char

            '//////////////////////////AOKPCAL//////////////////////////////////////////

            WriteBuffer = frmCommunications.PollData("doKpCal", "doKpCal=" & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5)

            '//////////////////////////////////////////////////////////////////////////

            ResponceString = WriteBuffer

            'Check for unknown command error.   If none then parse string - I hope....
            If InStr(WriteBuffer, "Unknown Command/Key") Or WriteBuffer = "ERROR" Then
                ' InStr returns the 1-based match position or 0. The bitwise Or with the "ERROR"
                ' comparison is therefore nonzero when either test holds. In that case the reply
                ' serves as both the text and the title of the box, and no field is updated.
                MsgBox(WriteBuffer, MsgBoxStyle.Critical, WriteBuffer)
            Else
                'Show message
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, WriteBuffer)
                '------------------------------------------------------------------------------------------------------------------------------------------------------
                ' PARSE BUFFER FOR PROCESSING
                '------------------------------------------------------------------------------------------------------------------------------------------------------
                WriteBuffer = WriteBuffer.split("="c)
                ' Only the text between the first and second "=" is kept. A reply with no "="
                ' makes index 1 out of range, which jumps to the Catch block with no fields
                ' changed.
                WriteBuffer = Trim((WriteBuffer)(1))

                SplitSymbol = ","c
                ' For a reply such as "doKpCal=1,2,3,4,5", the "=" split gives "doKpCal" and
                ' "1,2,3,4,5". This split then yields the five strings "1" to "5", which are
                ' assigned in order below.
                Dim buffer As String() = WriteBuffer.Split(SplitSymbol)
                AVC5_KpCalLowDp = buffer(0)
                AVC5_KpCalLowIntegral = buffer(1)
                AVC5_KpCalHighDp = buffer(2)
                AVC5_KpCalHighIntegral = buffer(3)
                ' Fields are assigned one at a time. A reply with fewer than five values updates
                ' the earlier fields and then throws on the first missing index, while extra
                ' values are ignored.
                AVC5_KpCalFilter = buffer(4)
            End If
        Catch ex As Exception
            ' When both DebugModeFlag and DebugModeVFlag are off, the exception is dropped without
            ' any message.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                ' The answer is kept in the shared MessageResponse, so it overwrites whatever
                ' another routine left there.
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")

                If MessageResponse = MsgBoxResult.Yes Then
                    '.  This will allow the program to end
                    ForceCloseFromMainUI = True
                    ' ForceCloseFromMainUI is already True when Application.Exit runs. The End
                    ' that follows then stops the process without returning to this routine.
                    Application.Exit()
                    End
                End If

            End If

            ' This check does not depend on DebugModeFlag. With both flags set, the user sees the
            ' full exception first and then the message and stack trace in two more boxes.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Writes the sash definition with fourteen values, v1 to v14, and reads back fourteen fields
    ''' in the same request and reply pattern as the KpCal write.
    ''' </summary>
    Public Sub Write_AVC5_sashDef()

        Try

            'Raises priority to make loop run more precisely
            Dim objProcess As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
            objProcess.PriorityClass = System.Diagnostics.ProcessPriorityClass.High

            '-----------------------------------------------------
            '       GET POLL DATA FROM MCU
            '-----------------------------------------------------
            Dim WriteBuffer
            Dim SplitSymbol As Char

            '//////////////////////////sashDef//////////////////////////////////////////

            WriteBuffer = frmCommunications.PollData("sashDef", "sashDef=" & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5 & "," & v6 & "," & v7 & "," & v8 & "," & v9 & "," & v10 & _
                                                        "," & v11 & "," & v12 & "," & v13 & "," & v14)

            '//////////////////////////////////////////////////////////////////////////

            ResponceString = WriteBuffer

            'Check for unknown command error.   If none then parse string - I hope....
            If InStr(WriteBuffer, "Unknown Command/Key") Or WriteBuffer = "ERROR" Then
                MsgBox(WriteBuffer, MsgBoxStyle.Critical, WriteBuffer)
            Else
                'Show message
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, WriteBuffer)
                '------------------------------------------------------------------------------------------------------------------------------------------------------
                ' PARSE BUFFER FOR PROCESSING
                '------------------------------------------------------------------------------------------------------------------------------------------------------
                WriteBuffer = WriteBuffer.split("="c)
                WriteBuffer = Trim((WriteBuffer)(1))

                SplitSymbol = ","c
                ' The reply must carry at least fourteen comma-separated values after "=".
                ' buffer(0) goes to AVC5_sashDefMaxVertWidthFt and buffer(13) to
                ' AVC5_sashDefVertSashSensors.
                Dim buffer As String() = WriteBuffer.Split(SplitSymbol)
                AVC5_sashDefMaxVertWidthFt = buffer(0)
                AVC5_sashDefMaxVertHeightFt = buffer(1)
                AVC5_sashDefAirFoilSlotHeightFt = buffer(2)
                AVC5_sashDefBypassSlotHeightFt = buffer(3)
                AVC5_sashDefMaxHorzWidthFt = buffer(4)
                AVC5_sashDefMaxHorzHeightFt = buffer(5)
                AVC5_sashDefSashMode = buffer(6)
                AVC5_sashDefFvOpenAreaAdjust = buffer(7)
                AVC5_sashDefSashSensorFaultEnable = buffer(8)
                AVC5_sashDefMaxVertOpenRaw = buffer(9)
                AVC5_sashDefMinVertOpenRaw = buffer(10)
                AVC5_sashDefMaxHorzOpenRaw = buffer(11)
                AVC5_sashDefMinHorzOpenRaw = buffer(12)
                ' As in the KpCal write, a short reply leaves the earlier fields updated and the
                ' rest unchanged before the Catch block runs.
                AVC5_sashDefVertSashSensors = buffer(13)
            End If
        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")

                If MessageResponse = MsgBoxResult.Yes Then
                    '.  This will allow the program to end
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
    ''' Writes the purge configuration with four values, v1 to v4, and reads back four fields.
    ''' </summary>
    Public Sub Write_AVC5_purgeCfg()

        Try

            'Raises priority to make loop run more precisely
            Dim objProcess As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
            objProcess.PriorityClass = System.Diagnostics.ProcessPriorityClass.High

            '-----------------------------------------------------
            '       GET POLL DATA FROM MCU
            '-----------------------------------------------------
            Dim WriteBuffer
            Dim SplitSymbol As Char

            '//////////////////////////purgeCfg//////////////////////////////////////////

            WriteBuffer = frmCommunications.PollData("purgeCfg", "purgeCfg=" & v1 & "," & v2 & "," & v3 & "," & v4)

            '//////////////////////////////////////////////////////////////////////////

            ResponceString = WriteBuffer

            'Check for unknown command error.   If none then parse string - I hope....
            If InStr(WriteBuffer, "Unknown Command/Key") Or WriteBuffer = "ERROR" Then
                MsgBox(WriteBuffer, MsgBoxStyle.Critical, WriteBuffer)
            Else
                'Show message
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, WriteBuffer)
                '------------------------------------------------------------------------------------------------------------------------------------------------------
                ' PARSE BUFFER FOR PROCESSING
                '------------------------------------------------------------------------------------------------------------------------------------------------------
                WriteBuffer = WriteBuffer.split("="c)
                WriteBuffer = Trim((WriteBuffer)(1))

                SplitSymbol = ","c
                ' A reply such as "purgeCfg=a,b,c,d" fills the four purge fields with "a" through
                ' "d" in that order.
                Dim buffer As String() = WriteBuffer.Split(SplitSymbol)
                AVC5_purgeCfgHowPurge = buffer(0)
                AVC5_purgeCfgPurgeAct = buffer(1)
                AVC5_purgeCfgPurgeCfm = buffer(2)
                AVC5_purgeCfgPurgeActive = buffer(3)
            End If
        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")

                If MessageResponse = MsgBoxResult.Yes Then
                    '.  This will allow the program to end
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
    ''' Sends the single value v1 for setClk and keeps only one field from the reply.
    ''' </summary>
    Public Sub Write_AVC5_setClk()

        Try

            'Raises priority to make loop run more precisely
            Dim objProcess As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
            objProcess.PriorityClass = System.Diagnostics.ProcessPriorityClass.High

            '-----------------------------------------------------
            '       GET POLL DATA FROM MCU
            '-----------------------------------------------------
            Dim WriteBuffer
            Dim SplitSymbol As Char

            '//////////////////////////setClk//////////////////////////////////////////

            WriteBuffer = frmCommunications.PollData("setClk", "setClk=" & v1)

            '//////////////////////////////////////////////////////////////////////////

            ResponceString = WriteBuffer

            'Check for unknown command error.   If none then parse string - I hope....
            If InStr(WriteBuffer, "Unknown Command/Key") Or WriteBuffer = "ERROR" Then
                MsgBox(WriteBuffer, MsgBoxStyle.Critical, WriteBuffer)
            Else
                'Show message
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, WriteBuffer)
                '------------------------------------------------------------------------------------------------------------------------------------------------------
                ' PARSE BUFFER FOR PROCESSING
                '------------------------------------------------------------------------------------------------------------------------------------------------------
                WriteBuffer = WriteBuffer.split("="c)
                WriteBuffer = Trim((WriteBuffer)(1))

                SplitSymbol = ","c
                ' Only buffer(0) is used. With a reply like "setClk=abc,def" the stored value is
                ' "abc" and anything after the first comma is dropped. A reply with nothing after
                ' "=" stores an empty string.
                Dim buffer As String() = WriteBuffer.Split(SplitSymbol)
                AVC5_setClkValue = buffer(0)
            End If
        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")

                If MessageResponse = MsgBoxResult.Yes Then
                    '.  This will allow the program to end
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
