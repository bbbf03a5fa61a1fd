' Polls the connected device for identity strings, the manufacture date, BACnet settings and
' filter values, with one public sub per command, and copies each reply into module-level fields.
' Every sub takes the same path: raise the process priority to High, send the command through
' frmCommunications.PollData, keep the raw reply in ResponceString, reject error replies with a
' message box, show the raw reply as the tooltip of that command's button, then split the text
' after the first "=" on commas into fields. Any failure inside a sub is caught there and reported
' only when a debug flag is set, so callers see no exception and the fields keep their earlier
' values.
Imports System.Math
Imports System.Windows

Partial Module Mod2_PollCommands

    Public Sub tagString()
        Try
            Dim thisProcess As Process
            thisProcess = Process.GetCurrentProcess()
            ' The priority is raised to High on every call and is still High when the sub returns,
            ' because nothing in this sub lowers it again.
            thisProcess.PriorityClass = ProcessPriorityClass.High

            'NOTE: BUILD COMMAND STRING IN CONSTANT FORM TO REDUCE NOISE!

            Dim returnVal = frmCommunications.PollData("tagString", "tagString=")
            ' ResponceString is set before the error check, so it also holds the error text when
            ' the device rejects the command.
            ResponceString = returnVal

            'We Need To Append What The Serial Response Is
            If InStr(returnVal, "Unknown Command/Key") Or (returnVal = "ERROR") Then
                ' InStr returns the match position, or zero when the text is absent, so the
                ' bitwise Or with the Boolean comparison is nonzero when either check holds. The
                ' reply is used as both the text and the title of the box, and no field is updated
                ' on this path.
                MsgBox(returnVal, MsgBoxStyle.Critical, returnVal)
            Else
                ' The tooltip gets the raw reply before parsing, so it still shows even if the
                ' split below throws.
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_tagString, returnVal)
                ' Example: "tagString= X, Y" splits into "tagString" and " X, Y". Index 1 is
                ' trimmed to "X, Y", and the comma split then gives "X" and " Y", because only the
                ' whole value is trimmed, not each piece. A reply with no "=" has no index 1, so
                ' the Catch block runs. Any text after a second "=" is dropped.
                returnVal = returnVal.split("="c)
                returnVal = Trim(returnVal(1))
                Dim delim As Char = ","
                Dim ary As String() = returnVal.Split(delim)

                ' Only the first comma field is kept, and any later fields are ignored.
                DevTagString = ary(0)
            End If

        Catch ex As Exception
            ' With DebugModeFlag set, the user may force an exit. ForceCloseFromMainUI is set
            ' first, Application.Exit is requested, and End then stops the program at once.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            ' This is checked independently of DebugModeFlag, so both reports can appear. With
            ' neither flag set, the exception is swallowed silently.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

    Public Sub modelString()
        Try
            Dim thisProcess As Process
            thisProcess = Process.GetCurrentProcess()
            thisProcess.PriorityClass = ProcessPriorityClass.High

            'NOTE: BUILD COMMAND STRING IN CONSTANT FORM TO REDUCE NOISE!

            Dim returnVal = frmCommunications.PollData("modelString", "modelString=")
            ' The raw reply is kept even on failure, exactly as in tagString.
            ResponceString = returnVal

            'We Need To Append What The Serial Response Is
            If InStr(returnVal, "Unknown Command/Key") Or (returnVal = "ERROR") Then
                MsgBox(returnVal, MsgBoxStyle.Critical, returnVal)
            Else
                ' The reply is parsed the same way as in tagString, with the tooltip set on
                ' btn_modelString.
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_modelString, returnVal)
                returnVal = returnVal.split("="c)
                returnVal = Trim(returnVal(1))
                Dim delim As Char = ","
                Dim ary As String() = returnVal.Split(delim)

                ' DevModelString takes only the first comma field.
                DevModelString = ary(0)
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

    Public Sub mfrDate()
        Try
            Dim thisProcess As Process
            thisProcess = Process.GetCurrentProcess()
            thisProcess.PriorityClass = ProcessPriorityClass.High

            'NOTE: BUILD COMMAND STRING IN CONSTANT FORM TO REDUCE NOISE!

            Dim returnVal = frmCommunications.PollData("mfrDate", "mfrDate=")
            ' ResponceString is overwritten by each poll, so it reflects only the most recent
            ' command.
            ResponceString = returnVal

            'We Need To Append What The Serial Response Is
            If InStr(returnVal, "Unknown Command/Key") Or (returnVal = "ERROR") Then
                MsgBox(returnVal, MsgBoxStyle.Critical, returnVal)
            Else
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_mfrDate, returnVal)
                returnVal = returnVal.split("="c)
                returnVal = Trim(returnVal(1))
                Dim delim As Char = ","
                Dim ary As String() = returnVal.Split(delim)

                ' The first comma field is assigned as it arrives, and this sub does no further
                ' checks on its content.
                DevMfrDate = ary(0)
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

    Public Sub bacBaud()
        Try
            Dim thisProcess As Process
            thisProcess = Process.GetCurrentProcess()
            thisProcess.PriorityClass = ProcessPriorityClass.High

            'NOTE: BUILD COMMAND STRING IN CONSTANT FORM TO REDUCE NOISE!

            Dim returnVal = frmCommunications.PollData("bacBaud", "bacBaud=")
            ResponceString = returnVal

            'We Need To Append What The Serial Response Is
            If InStr(returnVal, "Unknown Command/Key") Or (returnVal = "ERROR") Then
                MsgBox(returnVal, MsgBoxStyle.Critical, returnVal)
            Else
                ' The tooltip shows the whole three-field reply, while the fields below split it
                ' apart.
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_bacBaud, returnVal)
                returnVal = returnVal.split("="c)
                returnVal = Trim(returnVal(1))
                Dim delim As Char = ","
                Dim ary As String() = returnVal.Split(delim)

                ' This reply must carry at least three comma fields. For example, "bacBaud=A,B,C"
                ' gives speed A, name B and description C. With only one field, BACnetSpeed is
                ' assigned and then ary(1) throws, so the Catch block runs and the name and
                ' description keep their old values.
                BACnetSpeed = ary(0)
                BACnetDeviceObjectName = ary(1)
                BACnetDeviceObjectDescription = ary(2)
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

    Public Sub bacDevId()
        Try
            Dim thisProcess As Process
            thisProcess = Process.GetCurrentProcess()
            thisProcess.PriorityClass = ProcessPriorityClass.High

            'NOTE: BUILD COMMAND STRING IN CONSTANT FORM TO REDUCE NOISE!

            Dim returnVal = frmCommunications.PollData("bacDevId", "bacDevId=")
            ResponceString = returnVal

            'We Need To Append What The Serial Response Is
            If InStr(returnVal, "Unknown Command/Key") Or (returnVal = "ERROR") Then
                MsgBox(returnVal, MsgBoxStyle.Critical, returnVal)
            Else
                ' The reply is parsed the same way as in tagString, with the tooltip on
                ' btn_bacDevId.
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_bacDevId, returnVal)
                returnVal = returnVal.split("="c)
                returnVal = Trim(returnVal(1))
                Dim delim As Char = ","
                Dim ary As String() = returnVal.Split(delim)

                ' Only the first comma field becomes BACnetDeviceId, and any extra fields are
                ' ignored.
                BACnetDeviceId = ary(0)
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

    Public Sub filtc()
        Try
            Dim thisProcess As Process
            thisProcess = Process.GetCurrentProcess()
            thisProcess.PriorityClass = ProcessPriorityClass.High

            'NOTE: BUILD COMMAND STRING IN CONSTANT FORM TO REDUCE NOISE!

            Dim returnVal = frmCommunications.PollData("filtc", "filtc=")
            ' A rejected filtc reply leaves both filter fields unchanged.
            ResponceString = returnVal

            'We Need To Append What The Serial Response Is
            If InStr(returnVal, "Unknown Command/Key") Or (returnVal = "ERROR") Then
                MsgBox(returnVal, MsgBoxStyle.Critical, returnVal)
            Else
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_filtc, returnVal)
                returnVal = returnVal.split("="c)
                returnVal = Trim(returnVal(1))
                Dim delim As Char = ","
                Dim ary As String() = returnVal.Split(delim)

                ' Two comma fields are needed. With only one, CfmFilter is updated and ary(1)
                ' throws, so AO1Filter keeps its old value and the Catch block handles the error.
                CfmFilter = ary(0)
                AO1Filter = ary(1)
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
            ' As in the other subs, this verbose report is shown separately from the force-exit
            ' prompt.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub
End Module
