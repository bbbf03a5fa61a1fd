' Polls the controller for analog-output scaling sets 2 to 4, filter constants and flow units, and
' stores each reply field in module-level AVC5_ variables. Each poll sub sends a key and command
' through frmCommunications.PollData and copies the raw reply to ResponceString. Unless the reply
' reports an unknown command or "ERROR", it records the command in AVC_command, shows the raw
' reply as a button tooltip, then splits the text after "=" at commas. Exceptions are reported
' only when a debug flag is set. GetFirmwareVersion polls the version and packs its parts into a
' fixed-width string for comparison.
Option Explicit On
Imports System.Management
Imports System.Environment
Imports BLELibrary


Partial Module Mod2_PollAVC5000Commands

    ''' <summary>
    ''' Reads scaling set 2: eight comma-separated fields go, in order, into the AVC5_aoScale2
    ''' variables.
    ''' </summary>
    Public Sub AVC5_aoScale_2()

        Try
            ' The process stays at High priority after this sub returns, because nothing here
            ' restores the earlier class.
            Dim current As Process = Process.GetCurrentProcess
            current.PriorityClass = ProcessPriorityClass.High

            Dim stringArr() As String

            Dim resp

            ' The first argument is the key and the second is the full command text; resp is
            ' untyped, so the later Split calls are late-bound.
            resp = frmCommunications.PollData("aoScale", "aoScale=2")

            ResponceString = CStr(resp)

            ' InStr returns a position, so Or here works on an Integer and a Boolean; any match
            ' position above zero, or an exact "ERROR" reply, takes the failure branch and leaves
            ' every stored value unchanged.
            If InStr(ResponceString, "Unknown Command/Key") Or (resp = "ERROR") Then
                MsgBox(resp, MsgBoxStyle.Critical, resp)
            Else

                ' AVC_command is only updated after a reply that passed the check above.
                AVC_command = "aoScale=2"

                ' The tooltip shows the whole raw reply, including the key, before it is parsed.
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoScale, CStr(resp))

                ' Only the text between the first and second "=" is kept, so a reply
                ' "aoScale=2,10,0,0,100,100,0,10" becomes "2,10,0,0,100,100,0,10"; a reply with no
                ' "=" throws here and goes to the Catch.
                resp = Trim(resp.split("="c)(1))  'Takes the device responce and turns it into an array
                ' Trim removed only the outer spaces, so spaces inside each field stay in the
                ' array elements.
                stringArr = resp.Split(","c)


                ' Fields are assigned in order, so a reply with fewer than eight fields throws
                ' partway: earlier variables get new values while later ones keep their old ones.
                ' Fields beyond the eighth are ignored.
                AVC5_aoScale2 = stringArr(0)
                AVC5_aoScale2FullScaleOutput = stringArr(1)
                AVC5_aoScale2Cal1x = stringArr(2)
                AVC5_aoScale2Cal1y = stringArr(3)
                AVC5_aoScale2Cal2x = stringArr(4)
                AVC5_aoScale2Cal2y = stringArr(5)
                AVC5_aoScale2MinOutput = stringArr(6)
                AVC5_aoScale2Maxoutput = stringArr(7)

            End If
        Catch ex As Exception
            ' Without DebugModeFlag or DebugModeVFlag the exception is swallowed and the caller
            ' gets no sign of failure.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")

                'Ask User if they want to end application.
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ' ForceCloseFromMainUI is set before Application.Exit; End then stops the
                    ' process at once, so nothing after it in this handler runs.
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            ' This check is independent of DebugModeFlag, so with both flags set the user sees the
            ' full exception and then its message and stack trace again.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as AVC5_aoScale_2, with set 3 in the command and the AVC5_aoScale3 variables as
    ''' targets.
    ''' </summary>
    Public Sub AVC5_aoScale_3()

        Try
            Dim current As Process = Process.GetCurrentProcess
            current.PriorityClass = ProcessPriorityClass.High

            Dim stringArr() As String

            Dim resp

            resp = frmCommunications.PollData("aoScale", "aoScale=3")

            ResponceString = CStr(resp)

            If InStr(ResponceString, "Unknown Command/Key") Or (resp = "ERROR") Then
                MsgBox(resp, MsgBoxStyle.Critical, resp)
            Else

                AVC_command = "aoScale=3"

                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoScale, CStr(resp))

                resp = Trim(resp.split("="c)(1))  'Takes the device responce and turns it into an array
                stringArr = resp.Split(","c)


                AVC5_aoScale3 = stringArr(0)
                AVC5_aoScale3FullScaleOutput = stringArr(1)
                AVC5_aoScale3Cal1x = stringArr(2)
                AVC5_aoScale3Cal1y = stringArr(3)
                AVC5_aoScale3Cal2x = stringArr(4)
                AVC5_aoScale3Cal2y = stringArr(5)
                AVC5_aoScale3MinOutput = stringArr(6)
                AVC5_aoScale3Maxoutput = stringArr(7)

            End If
        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")

                'Ask User if they want to end application.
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
    ''' Same steps as AVC5_aoScale_2, with set 4 in the command and the AVC5_aoScale4 variables as
    ''' targets.
    ''' </summary>
    Public Sub AVC5_aoScale_4()

        Try
            Dim current As Process = Process.GetCurrentProcess
            current.PriorityClass = ProcessPriorityClass.High

            Dim stringArr() As String

            Dim resp

            resp = frmCommunications.PollData("aoScale", "aoScale=4")

            ResponceString = CStr(resp)

            If InStr(ResponceString, "Unknown Command/Key") Or (resp = "ERROR") Then
                MsgBox(resp, MsgBoxStyle.Critical, resp)
            Else

                AVC_command = "aoScale=4"

                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoScale, CStr(resp))

                resp = Trim(resp.split("="c)(1))  'Takes the device responce and turns it into an array
                stringArr = resp.Split(","c)


                AVC5_aoScale4 = stringArr(0)
                AVC5_aoScale4FullScaleOutput = stringArr(1)
                AVC5_aoScale4Cal1x = stringArr(2)
                AVC5_aoScale4Cal1y = stringArr(3)
                AVC5_aoScale4Cal2x = stringArr(4)
                AVC5_aoScale4Cal2y = stringArr(5)
                AVC5_aoScale4MinOutput = stringArr(6)
                AVC5_aoScale4Maxoutput = stringArr(7)

            End If
        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")

                'Ask User if they want to end application.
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
    ''' Queries with "filtc=" and expects at least seven fields, which are stored in reply order in
    ''' the displayed and analog-output filter variables.
    ''' </summary>
    Public Sub AVC5_filtc()

        Try
            Dim current As Process = Process.GetCurrentProcess
            current.PriorityClass = ProcessPriorityClass.High

            Dim stringArr() As String

            Dim resp

            resp = frmCommunications.PollData("filtc", "filtc=")

            ResponceString = CStr(resp)

            If InStr(ResponceString, "Unknown Command/Key") Or (resp = "ERROR") Then
                MsgBox(resp, MsgBoxStyle.Critical, resp)
            Else

                AVC_command = "filtc="

                ' The tooltip goes on btn_filtc instead of btn_aoScale.
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_filtc, CStr(resp))

                resp = Trim(resp.split("="c)(1))  'Takes the device responce and turns it into an array
                stringArr = resp.Split(","c)


                ' A reply with fewer than seven fields stops partway here, leaving the later
                ' filter variables at their previous values.
                AVC5_DisplayedCfmFilter = stringArr(0)
                AVC5_AoCfmFilter = stringArr(1)
                AVC5_DisplayedFvFilter = stringArr(2)
                AVC5_AOFvFilter = stringArr(3)
                AVC5_DisplayedFaceOpenAreaFilter = stringArr(4)
                AVC5_AoFaceOpenAreaFilter = stringArr(5)
                AVC5_DisplayedFvSecondFilter = stringArr(6)

            End If
        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")

                'Ask User if they want to end application.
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
    ''' Queries with "flUnits=" and expects at least five fields: two BACnet unit values, two
    ''' display unit values and a display mode.
    ''' </summary>
    Public Sub AVC5_flUnits()

        Try
            Dim current As Process = Process.GetCurrentProcess
            current.PriorityClass = ProcessPriorityClass.High

            Dim stringArr() As String

            Dim resp

            resp = frmCommunications.PollData("flUnits", "flUnits=")

            ResponceString = CStr(resp)

            If InStr(ResponceString, "Unknown Command/Key") Or (resp = "ERROR") Then
                MsgBox(resp, MsgBoxStyle.Critical, resp)
            Else

                AVC_command = "flUnits="

                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_flUnits, CStr(resp))


                resp = Trim(resp.split("="c)(1))  'Takes the device responce and turns it into an array
                stringArr = resp.Split(","c)


                ' As in the other polls, assignment follows the reply's field order, and any short
                ' reply throws before AVC5_FhDisplayMode is set.
                AVC5_BacNetVolUnits = stringArr(0)
                AVC5_BacNetVelUnits = stringArr(1)
                AVC5_DisplayVolUnits = stringArr(2)
                AVC5_DisplayVelUnits = stringArr(3)
                AVC5_FhDisplayMode = stringArr(4)

            End If
        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")

                'Ask User if they want to end application.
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
    ''' Polls the firmware version only when a device is present and data requests are not disabled.
    ''' </summary>
    Public Sub GetFirmwareVersion()

        If DeviceAvailable Then
            ' When data requests are disabled, nothing is polled and automatic polling is switched
            ' off. With no device, nothing changes.
            If DisableControllerDataRequests = False Then

                'This polls the firmware version
                v1 = "=1"

                ' v1 is set to "=1" just before this call, and the version parts used on the next
                ' line are read only after the call returns.
                AVC5_version()
                ' Each part is padded to three digits, so versions 2, 15, 0, 3 give
                ' "002015000003". The string keeps its fixed width, and so its ordering, only
                ' while every part stays below 1000.
                FirmwareLevelTest = Format(FWVersionMajor, "000") & Format(FWVersionMinor, "000") & Format(FWVersionBeta, "000") & Format(FWVersionAlpha, "000")
                ' The timestamp is the time of day when the firmware poll finished.
                MeasuredDataTimestamp = TimeOfDay

            Else
                AutopollEnable = False
            End If
        End If
    End Sub

End Module
