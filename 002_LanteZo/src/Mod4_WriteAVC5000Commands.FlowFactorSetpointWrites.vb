' These routines send a setpoint write to the controller and copy its echoed values into shared
' variables. Each one raises the process priority, builds a key=value command from the shared
' v1..v7 values, and sends it through frmCommunications.PollData. It then stores the raw reply in
' ResponceString and either shows an error box or parses the text after "=" into comma-separated
' fields. Callers must load v1 onward before calling. Any exception goes to a handler that only
' shows anything when a debug flag is set.
Imports LanteZo.Mod1_AVCPublicVars
Imports LanteZo.Mod1_PublicVars

Partial Module Mod4_WriteAVC5000Commands
    ''' <summary>
    ''' Writes one flow factor value from v1 and stores the controller's first echoed field in
    ''' AVC5_flFactor.
    ''' </summary>
    Public Sub Write_AVC5_flFact()
        Try
            'Set process priority to high:
            Dim p As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
            ' The priority is left at High when the method returns; nothing here restores it.
            p.PriorityClass = ProcessPriorityClass.High

            ' sReturn is declared As Object, so the Split and Trim calls below are late-bound and
            ' the variable can hold either a string or an array.
            Dim sReturn As Object = _
                frmCommunications.PollData("flFact", "flFact=" & v1)

            ResponceString = sReturn

            ' Or is not short-circuiting, so both tests run. A reply containing "Unknown
            ' Command/Key" anywhere, or exactly "ERROR", counts as rejected, and no shared values
            ' are updated.
            If InStr(sReturn, "Unknown Command/Key") Or sReturn = "ERROR" Then
                MsgBox(sReturn, MsgBoxStyle.Critical, sReturn)
            Else
                ' The full reply text is shown as the tooltip of btn_macAddr.
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_macAddr, sReturn)
                ' After this line sReturn holds a String array. For example, "flFact=1.25" gives
                ' {"flFact", "1.25"}.
                sReturn = sReturn.split("="c)
                ' Only the part between the first and second "=" is kept. A reply with no "="
                ' throws here and is handled by the Catch block.
                sReturn = Trim(sReturn(1))
                Dim sp As Char = ","
                Dim vals() As String = sReturn.Split(sp)

                ' A reply with fewer fields than expected throws IndexOutOfRangeException, which
                ' the Catch block handles.
                AVC5_flFactor = vals(0)

            End If

        Catch ex As Exception
            ' With DebugModeFlag set, the user sees the full exception and may force the program
            ' to close. ForceCloseFromMainUI is set first, and End then stops the process after
            ' Application.Exit.
            If DebugModeFlag Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            ' DebugModeVFlag is checked separately, so both sets of message boxes can appear for
            ' one exception.
            If DebugModeVFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Writes the seven flow PID parameters in order: P, I, D, action, dead band, priority level
    ''' and minimum flow.
    ''' </summary>
    Public Sub Write_AVC5_flPid()
        Try
            'Set process priority to high:
            Dim p As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
            p.PriorityClass = ProcessPriorityClass.High

            ' Sends v1 to v7 joined by commas. For example, v1=2, v2=0.5, v3=0, v4=1, v5=3, v6=8,
            ' v7=50 gives "flPid=2,0.5,0,1,3,8,50".
            Dim sReturn As Object = _
                frmCommunications.PollData("flPid", "flPid=" & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5 & "," & v6 & "," & v7)

            ResponceString = sReturn

            If InStr(sReturn, "Unknown Command/Key") Or sReturn = "ERROR" Then
                MsgBox(sReturn, MsgBoxStyle.Critical, sReturn)
            Else
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_macAddr, sReturn)
                sReturn = sReturn.split("="c)
                sReturn = Trim(sReturn(1))
                Dim sp As Char = ","
                Dim vals() As String = sReturn.Split(sp)

                ' The fields are assigned in the same order as they were sent. If an index is
                ' missing, the assignments made before it keep their new values.
                AVC5_flPid_P = vals(0)
                AVC5_flPid_I = vals(1)
                AVC5_flPid_D = vals(2)
                AVC5_flPid_Action = vals(3)
                AVC5_flPid_DeadBand = vals(4)
                AVC5_flPid_BacPrioLvl = vals(5)
                AVC5_flPid_MinFlow = vals(6)
            End If

        Catch ex As Exception
            If DebugModeFlag Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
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
    ''' Writes four values and stores the echoed fields in AVC5_cavSet1 to AVC5_cavSet4.
    ''' </summary>
    Public Sub Write_AVC5_cavSet()
        Try
            'Set process priority to high:
            Dim p As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
            p.PriorityClass = ProcessPriorityClass.High

            Dim sReturn As Object = _
                frmCommunications.PollData("cavSet", "cavSet=" & v1 & "," & v2 & "," & v3 & "," & v4)

            ResponceString = sReturn

            If InStr(sReturn, "Unknown Command/Key") Or sReturn = "ERROR" Then
                MsgBox(sReturn, MsgBoxStyle.Critical, sReturn)
            Else
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_macAddr, sReturn)
                sReturn = sReturn.split("="c)
                sReturn = Trim(sReturn(1))
                Dim sp As Char = ","
                Dim vals() As String = sReturn.Split(sp)

                ' The reply must echo at least four comma-separated fields, or vals(3) throws.
                AVC5_cavSet1 = vals(0)
                AVC5_cavSet2 = vals(1)
                AVC5_cavSet3 = vals(2)
                AVC5_cavSet4 = vals(3)
            End If

        Catch ex As Exception
            If DebugModeFlag Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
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
    ''' Writes three values: a mode, a minimum sash percent and a volume control setpoint.
    ''' </summary>
    Public Sub Write_AVC5_avSet()
        Try
            'Set process priority to high:
            Dim p As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
            p.PriorityClass = ProcessPriorityClass.High

            Dim sReturn As Object = _
                frmCommunications.PollData("avSet", "avSet=" & v1 & "," & v2 & "," & v3)

            ResponceString = sReturn

            If InStr(sReturn, "Unknown Command/Key") Or sReturn = "ERROR" Then
                MsgBox(sReturn, MsgBoxStyle.Critical, sReturn)
            Else
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_macAddr, sReturn)
                sReturn = sReturn.split("="c)
                sReturn = Trim(sReturn(1))
                Dim sp As Char = ","
                Dim vals() As String = sReturn.Split(sp)

                ' A reply such as "avSet=1,20,300" puts "1", "20" and "300" into the three
                ' variables.
                AVC5_avSet1_Mode = vals(0)
                AVC5_avSet2_oosMinSashPercent = vals(1)
                AVC5_avSet3_oosVolCtrlStpt = vals(2)
            End If

        Catch ex As Exception
            If DebugModeFlag Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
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
    ''' Writes a single default setpoint from v1.
    ''' </summary>
    Public Sub Write_AVC5_flSafeSet()
        Try
            'Set process priority to high:
            Dim p As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
            p.PriorityClass = ProcessPriorityClass.High

            Dim sReturn As Object = _
                frmCommunications.PollData("flSafeSet", "flSafeSet=" & v1)

            ResponceString = sReturn

            If InStr(sReturn, "Unknown Command/Key") Or sReturn = "ERROR" Then
                MsgBox(sReturn, MsgBoxStyle.Critical, sReturn)
            Else
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_macAddr, sReturn)
                sReturn = sReturn.split("="c)
                sReturn = Trim(sReturn(1))
                Dim sp As Char = ","
                Dim vals() As String = sReturn.Split(sp)

                ' Only the first field is kept. Any extra comma-separated fields in the reply are
                ' ignored.
                AVC5_flSafeSet_bacNETDefaultStpt = vals(0)
            End If

        Catch ex As Exception
            If DebugModeFlag Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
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
