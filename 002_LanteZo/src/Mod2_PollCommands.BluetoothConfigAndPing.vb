Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Threading.Thread
Imports System.IO.Ports
Imports System.IO
Imports System.Security.Permissions
Partial Module Mod2_PollCommands

    Public Sub bleConfig1()
        'Poll AVC for Accuvalve Specific configurations
        Dim mObj As Object 'Used as input for 'PollData()'
        Dim configs() As String
        Try
            'We are doing a lot in this function, set the max priority to prioritize this process above all else
            Dim thisProcess As Process = Process.GetCurrentProcess
            thisProcess.PriorityClass = ProcessPriorityClass.High
            mObj = frmCommunications.PollData("bleConfig1", "bleConfig1=")
            ResponceString = mObj
            'Filter responce and respond accoortingly
            If InStr(mObj, "Unknown Command/Key") Or mObj = "ERROR" Then
                MsgBox(mObj, vbCritical, mObj)
            Else
                'Filter out responce for key name
                AVC_command = "bleConfig1="
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, mObj)
                ' The reply is "key=value", so element 1 is the value part. With no "=", mObj(1)
                ' throws and the Catch handles it. For example, "bleConfig1= 12,1,1,30,60" gives
                ' "12,1,1,30,60" once trimmed.
                mObj = mObj.split("="c)
                mObj = Trim(mObj(1))
                'Parce downloaded Data into App Use Variables
                Dim separator As Char = ","c
                ' The reply must hold five comma-separated fields in this order: tag number,
                ' enabled, configured, request timeout, reset timeout. With fewer, the first
                ' indexing past the end throws, so the earlier globals stay updated and the later
                ' ones keep their old values.
                configs = mObj.Split(separator)
                BTTagNumber = configs(0)
                bleEnabled = configs(1)
                bleConfigured = configs(2)
                bleRequestsTimeout = configs(3)
                resetBluetoothTimeout = configs(4)
            End If
 
        Catch ex As Exception
            'Catch all Exceptions"
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, vbExclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", vbYesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then 'Send exit signal
                    ForceCloseFromMainUI = True 'Pass exit signal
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
    Public Sub ping()
        'Poll AVC for Accuvalve Specific configurations
        Dim mObj As Object 'Used as input for 'PollData()'
        Try
            'We are doing a lot in this function, set the max priority to prioritize this process above all else
            Dim thisProcess As Process = Process.GetCurrentProcess
            thisProcess.PriorityClass = ProcessPriorityClass.High
            Console.WriteLine("BT Connection Indicator watch value: " + frmAVC_Main.BTConnectionIndicator.Elapsed.ToString)
            mObj = frmCommunications.PollData("ping", "ping=")
            ResponceString = mObj
            'Filter responce and respond accoortingly
            If InStr(mObj, "Unknown Command/Key") Or mObj = "ERROR" Then
                MsgBox(mObj, vbCritical, mObj)
            Else
                'If the connection failed, do not restart the watch as the AvPollData function will handle it; so we are assuming that that the
                'command was successfull and are therefore restarting the watch
                frmAVC_Main.BTConnectionIndicator.Restart()
            End If

        Catch ex As Exception
            'Catch all Exceptions"
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, vbExclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", vbYesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then 'Send exit signal
                    ForceCloseFromMainUI = True 'Pass exit signal
                    Application.Exit()
                    End
                End If
            End If

            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
        ' This logs the watch a second time, so after a successful ping it shows the restarted
        ' value.
        Console.WriteLine("BT Connection Indicator watch value: " + frmAVC_Main.BTConnectionIndicator.Elapsed.ToString)
    End Sub
    Friend Function PollWithParameters(command As String, Optional params As Array = Nothing) As Array
        'This is a botched together function that does shot that it knows nothing about, and can not explain
        'I have a feeling that the building AVC files function in the firmware opens a file of variables that are equal to these
        'They start off empty, then if provided with something; they will say something is what we're hoping the file looks like'
        'Id be surprised if this doesn't break
        Dim returnV As Array = {v1, v2, v3, v4, v5, v6, v7, v8, v9, V10, v11, v12, v13, v14, v15, v16, v17, v18, v19}
        ' With no parameters nothing is sent, but the slots are still cleared below.
        If params IsNot Nothing Then
            For x As Integer = 0 To params.Length - 1
                ' Parameters go into the slots by position, so at most 19 fit, and a 20th throws.
                ' Slots past params.Length keep whatever v1 to v19 held when the array was built.
                returnV(x) = params(x)
            Next
            'At this point, not sure if auto logging was taken into account
            frmCommunications.PollData(command, returnV)
        End If

        'And then this is supposed to reset the v's to empty, to avoid being hard coded

        resetVs()
        ' This is always {1}, whatever was sent or returned.
        Return {1}
    End Function
    '----------------------------------------------------------------------------------------
    Private Sub resetVs()
        ' Every slot is cleared so the next command does not pick up leftover parameters.
        v1 = Nothing
        v2 = Nothing
        v3 = Nothing
        v4 = Nothing
        v5 = Nothing
        v6 = Nothing
        v7 = Nothing
        v8 = Nothing
        v9 = Nothing
        V10 = Nothing
        v11 = Nothing
        v12 = Nothing
        v13 = Nothing
        v14 = Nothing
        v15 = Nothing
        v16 = Nothing
        v17 = Nothing
        v18 = Nothing
        v19 = Nothing
    End Sub
End Module
