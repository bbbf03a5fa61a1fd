' Sends AVC5000 write commands over the communications form and reads back the settings the device
' echoes in reply. Each routine builds a "name=v1,...,vN" string from the shared v1..v12 values
' and passes it to frmCommunications.PollData. It screens the reply for error text and shows the
' raw reply as a button tooltip. It then splits the reply into comma-separated fields and stores
' each one in a module-level AVC5_ variable by its position. Option Strict Off matters here:
' ReturnString1 is an Object that holds a string, then an array, then a string again, and calls
' such as .split on it are bound at run time.
Option Strict Off
Option Explicit On

Partial Module Mod4_WriteAVC5000Commands
#Region "AVC5000"

#Region "Calibration Menu Getters"

#End Region
    
#Region "System Control Menu"
    '------------------------------------------------------------------------------
    ' Displays and allow change of Display filter
    '------------------------------------------------------------------------------
    ' Displayed filter value
    Public Sub Write_AVC5_filtc()
        Try
            ' Raises the whole application's process priority to High before the exchange; none of
            ' these routines sets it back, so it stays High after they return.
            Dim myProcess As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
            myProcess.PriorityClass = System.Diagnostics.ProcessPriorityClass.High
            Dim ReturnString1 As Object
            ' The first argument is the bare command name and the second is the full assignment.
            ' With v1..v7 set to 1..7 it sends "filtc=1,2,3,4,5,6,7"; unset values are joined as
            ' empty text, giving commas with nothing between them.
            ReturnString1 = frmCommunications.PollData("filtc", "filtc=" & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5 & "," & v6 & "," & v7)
            ' Keeps the raw reply in the shared ResponceString before any check, so it is set even
            ' when the reply is rejected below.
            ResponceString = CStr(ReturnString1)
            ' An error reply shows a critical box, with the reply as both text and title, and
            ' leaves every AVC5_ variable as it was.
            If InStr(CStr(ReturnString1), "Unknown Command/Key") Or ReturnString1 = "ERROR" Then
                MsgBox(ReturnString1, MsgBoxStyle.Critical, ReturnString1)
                Exit Sub
            End If

            ' The tooltip on the matching button shows the full unparsed reply, "filtc=" prefix
            ' included.
            frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_filtc, ReturnString1)
            ''filtc=x,x,x,x,x,x,x
            ReturnString1 = ReturnString1.split("="c)
            ' Splitting "filtc=1,2,3,4,5,6,7" on "=" gives ("filtc", "1,2,3,4,5,6,7") and element
            ' 1 is kept. A reply with no "=" has no element 1, so the code throws and jumps to the
            ' Catch block. Any text after a second "=" is dropped.
            ReturnString1 = Trim(ReturnString1(1))
            Dim Delimiter As Char = ","c
            ' Trim cleans only the ends of the whole string, so a reply such as "1, 2" leaves a
            ' leading space on vals(1).
            Dim vals() As String = ReturnString1.Split(Delimiter)
            ' Values are assigned in order, as text, with no check on the field count. If the
            ' reply has too few fields, the first missing index throws; the fields before it have
            ' already taken their new values and the later ones keep their old ones.
            AVC5_DisplayedCfmFilter = vals(0)
            AVC5_AoCfmFilter = vals(1)
            AVC5_DisplayedFvFilter = vals(2)
            AVC5_AOFvFilter = vals(3)
            AVC5_DisplayedFaceOpenAreaFilter = vals(4)
            AVC5_AoFaceOpenAreaFilter = vals(5)
            AVC5_DisplayedFvSecondFilter = vals(6)

        Catch ex As Exception
            ' With DebugModeFlag set, it shows the full exception and offers a forced exit.
            ' Answering Yes sets ForceCloseFromMainUI, calls Application.Exit, and then ends the
            ' program at once with End.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString(), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Call System.Windows.Forms.Application.Exit()
                    End
                End If
            End If
            ' This check runs on its own, after the one above, so when both flags are set the
            ' message and the stack trace appear as two more boxes.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub
    '------------------------------------------------------------------------------
    ' Displays and allow change of Unit types
    '------------------------------------------------------------------------------
    ' Displayed Unit value
    Public Sub Write_AVC5_flUnits()
        Try
            Dim myProcess As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
            myProcess.PriorityClass = System.Diagnostics.ProcessPriorityClass.High
            Dim ReturnString1 As Object
            ' Sends five values: two for BACnet volume and velocity units, two for display units,
            ' and one for the fume hood display mode, in the order they are read back below.
            ReturnString1 = frmCommunications.PollData("flUnits", "flUnits=" & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5)
            ResponceString = CStr(ReturnString1)
            If InStr(CStr(ReturnString1), "Unknown Command/Key") Or ReturnString1 = "ERROR" Then
                MsgBox(ReturnString1, MsgBoxStyle.Critical, ReturnString1)
                Exit Sub
            End If

            ' Uses the same screening and parsing as Write_AVC5_filtc; only the command, the
            ' button and the number of fields differ.
            frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_flUnits, ReturnString1)
            ''flUnits=x,x,x,x,x
            ReturnString1 = ReturnString1.split("="c)
            ReturnString1 = Trim(ReturnString1(1))
            Dim Delimiter As Char = ","c
            Dim vals() As String = ReturnString1.Split(Delimiter)
            ' The reply must hold at least five comma-separated fields. vals(0) through vals(4)
            ' map in order to the five variables.
            AVC5_BacNetVolUnits = vals(0)
            AVC5_BacNetVelUnits = vals(1)
            AVC5_DisplayVolUnits = vals(2)
            AVC5_DisplayVelUnits = vals(3)
            AVC5_FhDisplayMode = vals(4)

        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString(), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Call System.Windows.Forms.Application.Exit()
                    End
                End If
            End If
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

    '------------------------------------------------------------------------------
    ' Displays and allow change of doSet values
    '------------------------------------------------------------------------------
    ' Displayed doSet value
    Public Sub Write_AVC5_doSet()
        Try
            Dim myProcess As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
            myProcess.PriorityClass = System.Diagnostics.ProcessPriorityClass.High
            Dim ReturnString1 As Object
            ' Sends six values, including minimum volume deviation and timeout settings, re-beep
            ' timings, and a sash-closed LED colour.
            ReturnString1 = frmCommunications.PollData("doSet", "doSet=" & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5 & "," & v6)
            ResponceString = CStr(ReturnString1)
            If InStr(CStr(ReturnString1), "Unknown Command/Key") Or ReturnString1 = "ERROR" Then
                MsgBox(ReturnString1, MsgBoxStyle.Critical, ReturnString1)
                Exit Sub
            End If

            ' The reply is shown on btn_version, not on a doSet-specific button.
            frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_version, ReturnString1)
            ''doSet=x,x,x,x,x,x
            ReturnString1 = ReturnString1.split("="c)
            ReturnString1 = Trim(ReturnString1(1))
            Dim Delimiter As Char = ","c
            Dim vals() As String = ReturnString1.Split(Delimiter)
            ' The reply must hold at least six fields, mapped by position from vals(0) to vals(5).
            AVC5_doSetValue = vals(0)
            AVC5_doSetMinVolHighFvDevPercent = vals(1)
            AVC5_doSetMinVolHighFvTimeout = vals(2)
            AVC5_doSetReBeepIntervalMins = vals(3)
            AVC5_doSetReBeepExpMins = vals(4)
            AVC5_doSetSashClosedLedColor = vals(5)
        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString(), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Call System.Windows.Forms.Application.Exit()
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


    
    '------------------------------------------------------------------------------
    ' Displays the PID output values under current conditions
    '------------------------------------------------------------------------------
    ' Displayed pidFlow values
    Public Sub Write_AVC5pidFlow()
        Try
            Dim myProcess As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
            myProcess.PriorityClass = System.Diagnostics.ProcessPriorityClass.High
            Dim ReturnString1 As Object
            ' Sends all twelve shared values, v1 through V10 and then v11 and v12. The reply is
            ' expected to list flow, setpoint, output, integral and related PID readings in that
            ' same order.
            ReturnString1 = frmCommunications.PollData("pidFlow", "pidFlow=" & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5 & "," & v6 & "," & v7 & "," & v8 & "," & v9 & "," & V10 & "," & v11 & "," & v12)
            ResponceString = CStr(ReturnString1)
            If InStr(CStr(ReturnString1), "Unknown Command/Key") Or ReturnString1 = "ERROR" Then
                MsgBox(ReturnString1, MsgBoxStyle.Critical, ReturnString1)
                Exit Sub
            End If

            ' Like doSet, this routine puts its reply tooltip on btn_version.
            frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_version, ReturnString1)
            ''pidFlow=x,x,x,x,x,x,x,x,x,x,x,x
            ReturnString1 = ReturnString1.split("="c)
            ReturnString1 = Trim(ReturnString1(1))
            Dim Delimiter As Char = ","c
            Dim vals() As String = ReturnString1.Split(Delimiter)
            ' Twelve fields are read, vals(0) to vals(11). A shorter reply partly updates these
            ' variables before the index error is caught.
            AVC5_pidFflowCfm = vals(0)
            AVC5_pidFflowSetpoint = vals(1)
            AVC5_pidFlowOutput = vals(2)
            AVC5_pidFlowIntegral = vals(3)
            AVC5_pidFlowFv = vals(4)
            AVC5_pidFlowSahaOpenPercent = vals(5)
            AVC5_pidFlowFv2 = vals(6)
            AVC5_pidFlowHoodTotalOpenArea = vals(7)
            AVC5_pidFlowGalarmStatus = vals(8)
            AVC5_pidFlowSetpointCmd = vals(9)
            AVC5_pidFlowSetpointMin = vals(10)
            AVC5_pidFlowSetpointMax = vals(11)
        Catch ex As Exception
            ' The error handling matches the other routines: a possible forced exit under
            ' DebugModeFlag, then the message and stack trace under DebugModeVFlag.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString(), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Call System.Windows.Forms.Application.Exit()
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
