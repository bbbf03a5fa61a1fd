' Each public routine here sends one poll command through frmCommunications.PollData and saves the
' raw reply in the shared ResponceString. A reply containing "Unknown Command/Key", or exactly
' "ERROR", is shown in a critical message box. Any other reply becomes the tooltip of the matching
' button and is parsed: the text after the first "=" is trimmed, split on commas, and copied by
' position into shared variables from Mod1_PublicVars. Every routine raises the process priority
' to High before polling, and none lowers it again.
Imports LanteZo.Mod1_PublicVars

Partial Module Mod2_PollCommands
#Region "Analog Output Functions"
    ''' <summary>
    ''' Sends "aoCfg=1", while the other routines send an empty argument, and stores four
    ''' comma-separated fields as strings.
    ''' </summary>
    Public Sub aoCfg()
        Try
            Dim p1 As Process
            p1 = Process.GetCurrentProcess
            ' The priority applies to the whole process, so it stays High after this call returns.
            p1.PriorityClass = ProcessPriorityClass.High
            Dim ValueResponce
            ValueResponce = frmCommunications.PollData("aoCfg", "aoCfg=1")
            ResponceString = ValueResponce

            ' InStr returns the 1-based match position or 0, and Or combines it numerically; a
            ' reply of "Unknown Command/Key" gives 1, which is true, while a normal reply gives 0
            ' Or False, which is false.
            If InStr(ValueResponce, "Unknown Command/Key") Or ValueResponce = "ERROR" Then
                ' The reply text serves as both the message and the box title.
                MsgBox(ValueResponce, MsgBoxStyle.Critical, ValueResponce)
            Else
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoCfg, ValueResponce)

                Dim ValueSplitter As String()
                ' ValueResponce is an untyped Object, so this late-bound Split turns it into an
                ' array, and the next line turns it back into a string; a reply without "=" makes
                ' index 1 throw, which the Catch handles, and any text after a second "=" is
                ' dropped.
                ValueResponce = ValueResponce.split("="c)
                ValueResponce = Trim(ValueResponce(1))
                Dim SplitChar As Char = ","
                ValueSplitter = ValueResponce.Split(SplitChar)

                ' For a reply "aoCfg=1,2,3,4" the fields become "1", "2", "3" and "4"; with fewer
                ' than four fields the earlier assignments stay and the first missing index
                ' throws.
                AoCfg1 = ValueSplitter(0)
                AoCfg1Units = ValueSplitter(1)
                AoCfg1Mode = ValueSplitter(2)
                AoCfg1UserSetting = ValueSplitter(3)
            End If
        Catch ex As Exception
            ' Errors are silent unless DebugModeFlag is set; answering Yes sets
            ' ForceCloseFromMainUI before Application.Exit, then End stops the process at once.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Sends "aoPoll=" and expects at least two fields after the "="; any extra fields are ignored.
    ''' </summary>
    Public Sub aoPoll()
        Try
            Dim p1 As Process
            p1 = Process.GetCurrentProcess
            p1.PriorityClass = ProcessPriorityClass.High
            Dim ValueResponce
            ValueResponce = frmCommunications.PollData("aoPoll", "aoPoll=")
            ResponceString = ValueResponce
            If InStr(ValueResponce, "Unknown Command/Key") Or ValueResponce = "ERROR" Then
                MsgBox(ValueResponce, MsgBoxStyle.Critical, ValueResponce)
            Else
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, ValueResponce)

                Dim ValueSplitter As String()
                ValueResponce = ValueResponce.split("="c)
                ValueResponce = Trim(ValueResponce(1))
                Dim SplitChar As Char = ","
                ValueSplitter = ValueResponce.Split(SplitChar)
                AoPoll1 = ValueSplitter(0)
                AoPoll1Value = ValueSplitter(1)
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
            ' DebugModeVFlag is checked on its own, so its two boxes can appear even when
            ' DebugModeFlag is off; aoCfg has no such check.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Sends "aoScale=" and reads eight positional fields: full-scale output, two calibration x/y
    ''' pairs, and minimum and maximum output.
    ''' </summary>
    Public Sub aoScale()
        Try
            Dim p1 As Process
            p1 = Process.GetCurrentProcess
            p1.PriorityClass = ProcessPriorityClass.High
            Dim ValueResponce
            ValueResponce = frmCommunications.PollData("aoScale", "aoScale=")
            ResponceString = ValueResponce

            If InStr(ValueResponce, "Unknown Command/Key") Or ValueResponce = "ERROR" Then
                MsgBox(ValueResponce, MsgBoxStyle.Critical, ValueResponce)
            Else

                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoScale, ValueResponce)

                Dim ValueSplitter As String()
                ValueResponce = ValueResponce.split("="c)
                ValueResponce = Trim(ValueResponce(1))
                Dim SplitChar As Char = ","
                ValueSplitter = ValueResponce.Split(SplitChar)

                ' A reply with only five fields sets the first five variables and then throws at
                ' index 5, so the last three keep their previous values.
                aoScale1 = ValueSplitter(0)
                aoScale1FullScaleOutput = ValueSplitter(1)
                aoScale1Cal1x = ValueSplitter(2)
                aoScale1Cal1y = ValueSplitter(3)

                aoScale1Cal2x = ValueSplitter(4)
                aoScale1Cal2y = ValueSplitter(5)
                aoScale1MinOutput = ValueSplitter(6)
                aoScale1Maxoutput = ValueSplitter(7)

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
#End Region
#Region "Legacy BACnet MS/TP Commands"
    ''' <summary>
    ''' Sends "bacStatus=" and copies interface state plus valid, invalid and unwanted frame counts
    ''' into the BACnet variables as strings.
    ''' </summary>
    Public Sub bacStatus()
        Try
            Dim p1 As Process
            p1 = Process.GetCurrentProcess
            p1.PriorityClass = ProcessPriorityClass.High
            Dim ValueResponce
            ValueResponce = frmCommunications.PollData("bacStatus", "bacStatus=")
            ResponceString = ValueResponce

            If InStr(ValueResponce, "Unknown Command/Key") Or ValueResponce = "ERROR" Then
                MsgBox(ValueResponce, MsgBoxStyle.Critical, ValueResponce)
            Else
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_bacStatus, ValueResponce)

                Dim ValueSplitter As String()
                ValueResponce = ValueResponce.split("="c)
                ValueResponce = Trim(ValueResponce(1))
                Dim SplitChar As Char = ","
                ValueSplitter = ValueResponce.Split(SplitChar)
                BACnetInterfaceUp = ValueSplitter(0)
                BACnetValidFrames = ValueSplitter(1)
                BACnetInvalidFrames = ValueSplitter(2)
                BACnetUnwantedFrames = ValueSplitter(3)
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
#End Region
#Region "aoLFEC Controls"
    ''' <summary>
    ''' Sends "lfecOn=" and reads four fields, each passed through Val.
    ''' </summary>
    Public Sub lfecOn()
        Try
            Dim p1 As Process
            p1 = Process.GetCurrentProcess
            p1.PriorityClass = ProcessPriorityClass.High
            Dim ValueResponce
            ValueResponce = frmCommunications.PollData("lfecOn", "lfecOn=")
            ResponceString = ValueResponce

            If InStr(ValueResponce, "Unknown Command/Key") Or ValueResponce = "ERROR" Then
                MsgBox(ValueResponce, MsgBoxStyle.Critical, ValueResponce)
            Else
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_lfecOn, ValueResponce)
                Dim ValueSplitter As String()
                ValueResponce = ValueResponce.split("="c)
                ValueResponce = Trim(ValueResponce(1))
                Dim SplitChar As Char = ","
                ValueSplitter = ValueResponce.Split(SplitChar)
                ' Val reads only the leading numeric part and returns 0 instead of throwing, so
                ' "12abc" gives 12 and "" gives 0; a reply with fewer than four fields still
                ' throws on the missing index.
                lfecOn1 = Val(ValueSplitter(0))
                lfecOn2 = Val(ValueSplitter(1))
                lfecOn3 = Val(ValueSplitter(2))
                lfecOn4 = Val(ValueSplitter(3))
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

#End Region

End Module
