' Each public routine here polls the device once through frmCommunications.PollData with a fixed
' key and command, then parses one field of the reply into a module-level variable. Every routine
' follows the same path: it raises process priority and sends the poll, then copies the raw reply
' into the shared ResponceString. An error reply is shown in a message box; otherwise the routine
' records AVC_command, shows the raw reply as the poll button's tooltip, and keeps the second
' comma-separated item after the first "=". The vlvId routines send the same number as their
' suffix, while the cavSetName routines send one less. Failures are dropped unless a debug flag is
' set, and the target variable keeps its earlier value.
Option Strict Off
Option Explicit On

Imports NationalInstruments.UI.WindowsForms
Imports NationalInstruments.UI
Imports System.IO.Ports

Partial Module Mod2_PollAVC5000Commands
    
    ''' <summary>
    ''' This polls valve identifier 1 and stores the identifier field of the reply in AVC5_vlvId1.
    ''' </summary>
    Public Sub AVC5_vlvId_1()
        Try
            ' The priority class is raised on every call and is not restored here, so the whole
            ' process stays at High after the routine returns.
            Dim curProcess As Process = Process.GetCurrentProcess()
            curProcess.PriorityClass = ProcessPriorityClass.High

            Dim ResponseString As Object
            ' ResponseString is an Object and is late-bound, which Option Strict Off allows; it
            ' holds the reply string, then an array, then a string again.
            ResponseString = frmCommunications.PollData("vlvId", "vlvId=1")
            ' ResponceString, spelled differently from the local, is a shared variable that keeps
            ' the raw reply even when it is an error reply or later parsing fails.
            ResponceString = ResponseString
            'make sure that the returned response is well-formed before trying to display it
            If InStr(ResponseString, "Unknown Command/Key") Or ResponseString = "ERROR" Then
                ' The reply is used as both message text and caption, and nothing is stored.
                MsgBox(ResponseString, vbCritical, ResponseString)
            Else
                ' AVC_command and the tooltip are set before parsing, so both are already updated
                ' if a split below throws.
                AVC_command = "vlvId=1"
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, ResponseString)
                ' For "key= a,b" this gives {"key"," a,b"}. A second "=" means only the text
                ' between the first two is kept. A reply without "=" puts element 1 out of range,
                ' which goes to the Catch block.
                ResponseString = ResponseString.split("="c)
                ResponseString = Trim(ResponseString(1))
                Dim sep As Char = ","c
                ' For a trimmed value of "x,y", ci is {"x","y"}. Without a comma, ci has one
                ' element, so ci(1) throws.
                Dim ci() As String = ResponseString.Split(sep)
                ' Only the whole value is trimmed, so "a, b" stores " b" with its leading space.
                AVC5_vlvId1 = ci(1)
            End If
        
        Catch ex As Exception
            ' Without DebugModeFlag or DebugModeVFlag the exception is dropped silently, and the
            ' caller cannot tell that the poll failed.
            If DebugModeFlag Then
                MsgBox(ex.ToString(), vbExclamation, "ERROR")

                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    ' Application.Exit only asks the forms to close and then returns, so End
                    ' follows to stop the process at once.
                    Application.Exit()
                    End
                End If
            End If
            ' This check is independent of DebugModeFlag, so with both flags set the user sees the
            ' full exception and then its message and stack trace again.
            If DebugModeVFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' This routine repeats AVC5_vlvId_1's steps but sends vlvId=2 and stores AVC5_vlvId2.
    ''' </summary>
    Public Sub AVC5_vlvId_2()
        Try
            Dim curProcess As Process = Process.GetCurrentProcess()
            curProcess.PriorityClass = ProcessPriorityClass.High

            Dim ResponseString As Object
            ResponseString = frmCommunications.PollData("vlvId", "vlvId=2")
            ResponceString = ResponseString
            'make sure that the returned response is well-formed before trying to display it
            If InStr(ResponseString, "Unknown Command/Key") Or ResponseString = "ERROR" Then
                MsgBox(ResponseString, vbCritical, ResponseString)
            Else
                AVC_command = "vlvId=2"
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, ResponseString)
                ResponseString = ResponseString.split("="c)
                ResponseString = Trim(ResponseString(1))
                Dim sep As Char = ","c
                Dim ci() As String = ResponseString.Split(sep)
                AVC5_vlvId2 = ci(1)
            End If

        Catch ex As Exception
            If DebugModeFlag Then
                MsgBox(ex.ToString(), vbExclamation, "ERROR")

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
    ''' <summary>
    ''' This routine sends cavSetName=0, so suffix 1 maps to index 0. The later cavSetName routines
    ''' keep the same offset, up to cavSetName=3 for AVC5_cavSetName4.
    ''' </summary>
    Public Sub AVC5_cavSetName_1()
        Try
            Dim curProcess As Process = Process.GetCurrentProcess()
            curProcess.PriorityClass = ProcessPriorityClass.High

            Dim ResponseString As Object
            ResponseString = frmCommunications.PollData("cavSetName", "cavSetName=0")
            ResponceString = ResponseString
            'make sure that the returned response is well-formed before trying to display it
            If InStr(ResponseString, "Unknown Command/Key") Or ResponseString = "ERROR" Then
                MsgBox(ResponseString, vbCritical, ResponseString)
            Else
                ' AVC_command holds the last command whose reply passed the error check, because
                ' each routine overwrites it.
                AVC_command = "cavSetName=0"
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, ResponseString)
                ResponseString = ResponseString.split("="c)
                ResponseString = Trim(ResponseString(1))
                Dim sep As Char = ","c
                Dim ci() As String = ResponseString.Split(sep)
                AVC5_cavSetName1 = ci(1)
            End If

        Catch ex As Exception
            If DebugModeFlag Then
                MsgBox(ex.ToString(), vbExclamation, "ERROR")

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
    ''' <summary>
    ''' This routine sends cavSetName=1 and stores the parsed field in AVC5_cavSetName2.
    ''' </summary>
    Public Sub AVC5_cavSetName_2()
        Try
            Dim curProcess As Process = Process.GetCurrentProcess()
            curProcess.PriorityClass = ProcessPriorityClass.High

            Dim ResponseString As Object
            ResponseString = frmCommunications.PollData("cavSetName", "cavSetName=1")
            ResponceString = ResponseString
            'make sure that the returned response is well-formed before trying to display it
            If InStr(ResponseString, "Unknown Command/Key") Or ResponseString = "ERROR" Then
                MsgBox(ResponseString, vbCritical, ResponseString)
            Else
                AVC_command = "cavSetName=1"
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, ResponseString)
                ResponseString = ResponseString.split("="c)
                ResponseString = Trim(ResponseString(1))
                Dim sep As Char = ","c
                Dim ci() As String = ResponseString.Split(sep)
                AVC5_cavSetName2 = ci(1)
            End If

        Catch ex As Exception
            If DebugModeFlag Then
                MsgBox(ex.ToString(), vbExclamation, "ERROR")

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

    ''' <summary>
    ''' This routine sends cavSetName=2 and stores the parsed field in AVC5_cavSetName3.
    ''' </summary>
    Public Sub AVC5_cavSetName_3()
        Try
            Dim curProcess As Process = Process.GetCurrentProcess()
            curProcess.PriorityClass = ProcessPriorityClass.High

            Dim ResponseString As Object
            ResponseString = frmCommunications.PollData("cavSetName", "cavSetName=2")
            ResponceString = ResponseString
            'make sure that the returned response is well-formed before trying to display it
            If InStr(ResponseString, "Unknown Command/Key") Or ResponseString = "ERROR" Then
                MsgBox(ResponseString, vbCritical, ResponseString)
            Else
                AVC_command = "cavSetName=2"
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, ResponseString)
                ResponseString = ResponseString.split("="c)
                ResponseString = Trim(ResponseString(1))
                Dim sep As Char = ","c
                Dim ci() As String = ResponseString.Split(sep)
                AVC5_cavSetName3 = ci(1)
            End If

        Catch ex As Exception
            If DebugModeFlag Then
                MsgBox(ex.ToString(), vbExclamation, "ERROR")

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

    ''' <summary>
    ''' This routine sends cavSetName=3 and stores AVC5_cavSetName4, the highest cavSetName index
    ''' polled here.
    ''' </summary>
    Public Sub AVC5_cavSetName_4()
        Try
            Dim curProcess As Process = Process.GetCurrentProcess()
            curProcess.PriorityClass = ProcessPriorityClass.High

            Dim ResponseString As Object
            ResponseString = frmCommunications.PollData("cavSetName", "cavSetName=3")
            ResponceString = ResponseString
            'make sure that the returned response is well-formed before trying to display it
            If InStr(ResponseString, "Unknown Command/Key") Or ResponseString = "ERROR" Then
                MsgBox(ResponseString, vbCritical, ResponseString)
            Else
                AVC_command = "cavSetName=3"
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, ResponseString)
                ResponseString = ResponseString.split("="c)
                ResponseString = Trim(ResponseString(1))
                Dim sep As Char = ","c
                Dim ci() As String = ResponseString.Split(sep)
                ' Items after the second are ignored, so "a,b,c" stores "b".
                AVC5_cavSetName4 = ci(1)
            End If

        Catch ex As Exception
            If DebugModeFlag Then
                MsgBox(ex.ToString(), vbExclamation, "ERROR")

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

End Module
