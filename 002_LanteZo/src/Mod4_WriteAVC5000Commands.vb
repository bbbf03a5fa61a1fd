' Sends the analog-output configuration command for channels 1 to 4 and parses each reply into
' public per-channel variables. The four routines are identical except for the channel number in
' the command and the variables they fill. Each request goes through frmCommunications.PollData,
' and the raw reply is kept in ResponceString and shown on the btn_aoCfg tooltip. The text after
' '=' is split on commas into a value, a units code, a mode and a user setting. Errors appear in
' message boxes only when DebugModeFlag is set, and there the user may also force the application
' to quit.
Partial Module Mod4_WriteAVC5000Commands



    'Write Device Commands to AVC-5000
    Public Sub Write_AVC5_AoCfg_1()
        ' writes a single command to the selected CaldeRix 

        Try

            'set high process priority
            Dim thisProcess As Process = Process.GetCurrentProcess()
            ' The priority is raised on every call, and nothing here sets it back, so the process
            ' stays at High priority after the first call.
            thisProcess.PriorityClass = ProcessPriorityClass.High
            Dim tmpResponse As Object

            'write command and read the response
            tmpResponse = frmCommunications.PollData("aoCfg", _
                                "aoCfg" & "=1," & _
                                v1 & "," & v2 & "," & v3 _
                                )
            ' The raw reply is stored before it is checked, so ResponceString holds error replies
            ' as well as good ones.
            ResponceString = CStr(tmpResponse)


            ' A reply that contains the unknown-command text, or that is exactly "ERROR", is shown
            ' to the user and no public variable changes. Any other reply is parsed as a good one.
            If InStr(CStr(tmpResponse), "Unknown Command/Key") _
            Or tmpResponse = "ERROR" _
            Then
                MsgBox(tmpResponse, vbCritical, tmpResponse)
            Else
                'update the tooltip for the control button
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoCfg, tmpResponse)

                ' The part after the first '=' is kept and the rest is dropped. For example,
                ' "aoCfg=1,I4to20,M,S" becomes "1,I4to20,M,S". A reply with no '=' throws at index
                ' 1 and goes to the Catch block.
                tmpResponse = tmpResponse.split("="c)
                tmpResponse = Trim(tmpResponse(1))

                'extract answers sub-elements
                Dim delimiter As Char = ","c
                ' For the example reply, the fields are "1", "I4to20", "M" and "S": the value, the
                ' units code, the mode and the user setting.
                Dim SubElements() As String = tmpResponse.Split(delimiter)


                'assign relevant sub-elements to the public variables
                AVC5_AoCfg1 = SubElements(0)


                ' The device's units code is turned into a readable label. A code not listed here
                ' leaves AVC5_AoCfg1Units unchanged, so it keeps whatever value it had before.
                Select Case SubElements(1)
                    Case "I0to20"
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

                ' Mode and user setting need at least four fields. A shorter reply throws here,
                ' after the value and units have already been set, so the channel is left partly
                ' updated.
                AVC5_AoCfg1Mode = SubElements(2)
                AVC5_AoCfg1UserSetting = SubElements(3)
            End If

        Catch ex As Exception
            ' Without debug mode the exception is dropped silently, and the caller cannot tell
            ' that parsing failed.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString,vbExclamation, "ERROR")
                ' If the user answers Yes, the flag is set for the main UI before
                ' Application.Exit. The End statement then stops the process at once.
                MessageResponse = MsgBox("Force EXIT?", vbYesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
           
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as channel 1, but with "aoCfg=2" and the AVC5_AoCfg2 variables.
    ''' </summary>
    Public Sub Write_AVC5_AoCfg_2()
        ' writes a single command to the selected CaldeRix 

        Try

            'set high process priority
            Dim thisProcess As Process = Process.GetCurrentProcess()
            thisProcess.PriorityClass = ProcessPriorityClass.High
            Dim tmpResponse As Object

            'write command and read the response
            tmpResponse = frmCommunications.PollData("aoCfg", _
                                "aoCfg" & "=2," & _
                                v1 & "," & v2 & "," & v3 _
                                )
            ' Saved raw, as for channel 1.
            ResponceString = CStr(tmpResponse)


            If InStr(CStr(tmpResponse), "Unknown Command/Key") _
            Or tmpResponse = "ERROR" _
            Then
                MsgBox(tmpResponse, vbCritical, tmpResponse)
            Else
                'update the tooltip for the control button
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoCfg, tmpResponse)

                ' Keeps the text after '=', as for channel 1. A reply with no '=' goes to the
                ' Catch block.
                tmpResponse = tmpResponse.split("="c)
                tmpResponse = Trim(tmpResponse(1))

                'extract answers sub-elements
                Dim delimiter As Char = ","c
                Dim SubElements() As String = tmpResponse.Split(delimiter)


                'assign relevant sub-elements to the public variables
                AVC5_AoCfg2 = SubElements(0)


                ' Units codes map the same way as for channel 1. An unknown code leaves
                ' AVC5_AoCfg2Units unchanged.
                Select Case SubElements(1)
                    Case "I0to20"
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

                AVC5_AoCfg2Mode = SubElements(2)
                ' A reply with fewer than four fields throws here and leaves channel 2 partly
                ' updated.
                AVC5_AoCfg2UserSetting = SubElements(3)
            End If

        Catch ex As Exception
            ' The error is shown only in debug mode, and otherwise ignored.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, vbExclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", vbYesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If

        End Try
    End Sub

    ''' <summary>
    ''' Same steps as channel 1, but with "aoCfg=3" and the AVC5_AoCfg3 variables.
    ''' </summary>
    Public Sub Write_AVC5_AoCfg_3()
        ' writes a single command to the selected CaldeRix 

        Try

            'set high process priority
            Dim thisProcess As Process = Process.GetCurrentProcess()
            thisProcess.PriorityClass = ProcessPriorityClass.High
            Dim tmpResponse As Object

            'write command and read the response
            tmpResponse = frmCommunications.PollData("aoCfg", _
                                "aoCfg" & "=3," & _
                                v1 & "," & v2 & "," & v3 _
                                )
            ResponceString = CStr(tmpResponse)


            If InStr(CStr(tmpResponse), "Unknown Command/Key") _
            Or tmpResponse = "ERROR" _
            Then
                MsgBox(tmpResponse, vbCritical, tmpResponse)
            Else
                'update the tooltip for the control button
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoCfg, tmpResponse)

                ' The text after the first '=' is split into the same four fields as for channel
                ' 1.
                tmpResponse = tmpResponse.split("="c)
                tmpResponse = Trim(tmpResponse(1))

                'extract answers sub-elements
                Dim delimiter As Char = ","c
                Dim SubElements() As String = tmpResponse.Split(delimiter)


                'assign relevant sub-elements to the public variables
                AVC5_AoCfg3 = SubElements(0)


                ' An unknown units code leaves AVC5_AoCfg3Units unchanged.
                Select Case SubElements(1)
                    Case "I0to20"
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

                AVC5_AoCfg3Mode = SubElements(2)
                ' A reply with fewer than four fields throws here, after the value, units and mode
                ' of channel 3 are already set.
                AVC5_AoCfg3UserSetting = SubElements(3)
            End If

        Catch ex As Exception
            ' The error is shown only in debug mode, with the same option to force quit.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, vbExclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", vbYesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If

        End Try
    End Sub

    ''' <summary>
    ''' Same steps as channel 1, but with "aoCfg=4" and the AVC5_AoCfg4 variables.
    ''' </summary>
    Public Sub Write_AVC5_AoCfg_4()
        ' writes a single command to the selected CaldeRix 

        Try

            'set high process priority
            Dim thisProcess As Process = Process.GetCurrentProcess()
            thisProcess.PriorityClass = ProcessPriorityClass.High
            Dim tmpResponse As Object

            'write command and read the response
            tmpResponse = frmCommunications.PollData("aoCfg", _
                                "aoCfg" & "=4," & _
                                v1 & "," & v2 & "," & v3 _
                                )
            ResponceString = CStr(tmpResponse)


            ' Error replies are shown to the user and leave the channel 4 variables as they were.
            If InStr(CStr(tmpResponse), "Unknown Command/Key") _
            Or tmpResponse = "ERROR" _
            Then
                MsgBox(tmpResponse, vbCritical, tmpResponse)
            Else
                'update the tooltip for the control button
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoCfg, tmpResponse)

                tmpResponse = tmpResponse.split("="c)
                tmpResponse = Trim(tmpResponse(1))

                'extract answers sub-elements
                Dim delimiter As Char = ","c
                Dim SubElements() As String = tmpResponse.Split(delimiter)


                'assign relevant sub-elements to the public variables
                AVC5_AoCfg4 = SubElements(0)


                ' An unknown units code leaves AVC5_AoCfg4Units unchanged.
                Select Case SubElements(1)
                    Case "I0to20"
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

                AVC5_AoCfg4Mode = SubElements(2)
                ' A reply with fewer than four fields throws here and leaves channel 4 partly
                ' updated.
                AVC5_AoCfg4UserSetting = SubElements(3)
            End If

        Catch ex As Exception
            ' The error is shown only in debug mode, and a Yes answer ends the application.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, vbExclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", vbYesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If

        End Try
    End Sub

End Module
