' Polls a connected device for five settings, one Sub per command, and copies the parsed reply
' into module-level variables shared with the rest of the program. Each Sub follows the same path:
' raise the process priority, send the command through frmCommunications.PollData, keep the raw
' reply in ResponceString, then either report a device-side error or show the reply as a tooltip
' on the matching button and split it into fields. Parsing expects the form "key=value,value,..."
' and drops into the Catch block when a field is missing. Error handling depends on two debug
' flags and can end the whole application.
Imports System.Convert

Partial Module Mod2_PollCommands
    ''' <summary>
    ''' Reads the flow units reply into two fields: the text before the first comma goes to
    ''' flUnitsBacnet and the text after it to flUnitsDisplay.
    ''' </summary>
    Public Sub flUnits()

        Try
            Dim currentproc As Process = Diagnostics.Process.GetCurrentProcess
            ' Priority is raised to High on every poll, and nothing in these Subs sets it back.
            currentproc.PriorityClass = ProcessPriorityClass.High

            Dim strList() As String

            ' LongString is declared as Object, so the Split, indexing and comparisons below are
            ' late-bound, and its contents change from String to String() and back to String.
            Dim LongString As Object = frmCommunications.PollData("flUnits", "flUnits=")

            ResponceString = LongString

            ' Or does not short-circuit, so both tests always run. A reply containing the device's
            ' unknown-command text, or exactly "ERROR", is shown as a critical message, and no
            ' field is updated.
            If InStr(LongString, "Unknown Command/Key") Or LongString = "ERROR" Then
                MsgBox(LongString, MsgBoxStyle.Critical, title:=LongString)
            Else
                ' The tooltip gets the raw reply before it is split, so hovering over the button
                ' shows exactly what the device sent.
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_flUnits, LongString)
                ' A reply such as "flUnits=0,1" splits on "=" into {"flUnits","0,1"}, and element
                ' 1 is trimmed to "0,1". A reply with no "=" has no element 1 and throws, which
                ' the Catch block handles. Any text after a second "=" is dropped.
                LongString = LongString.split("="c)
                LongString = Trim(LongString(1))

                Dim separator As Char = ","c
                ' Only the whole value was trimmed, so each field keeps its own inner spaces. With
                ' a single value, strList(1) throws after flUnitsBacnet has already been set.
                strList = LongString.Split(separator)
                flUnitsBacnet = strList(0)
                flUnitsDisplay = strList(1)
            End If

        Catch ex As Exception
            ' With DebugModeFlag set, the full exception is shown and the user may stop the
            ' program. ForceCloseFromMainUI is set before Application.Exit, and the End statement
            ' that follows terminates the process at once.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Windows.Forms.Application.Exit()
                    End
                End If
            End If

            ' DebugModeVFlag is checked separately, so with both flags set the exception is
            ' reported twice. With neither flag set the failure is silent, and fields keep
            ' whatever was assigned before the throw.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Reads the filter tuning reply. For "ftune=12,34", FtuneFilterMax is assigned from "12" and
    ''' FtunefAtFilterMax from "34".
    ''' </summary>
    Public Sub ftune()
        Try
            Dim currentproc As Process = Diagnostics.Process.GetCurrentProcess
            currentproc.PriorityClass = ProcessPriorityClass.High

            Dim strList() As String

            Dim LongString As Object = frmCommunications.PollData("ftune", "ftune=")

            ResponceString = LongString

            If InStr(LongString, "Unknown Command/Key") Or LongString = "ERROR" Then
                MsgBox(LongString, MsgBoxStyle.Critical, title:=LongString)
            Else
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_ftune, LongString)
                LongString = LongString.split("="c)
                LongString = Trim(LongString(1))

                Dim separator As Char = ","c
                strList = LongString.Split(separator)
                FtuneFilterMax = strList(0)
                FtunefAtFilterMax = strList(1)
            End If

        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Windows.Forms.Application.Exit()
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
    ''' Reads the active channel reply and keeps only the text before the first comma, so "actCh=3"
    ''' and "actCh=3,4" both assign from "3".
    ''' </summary>
    Public Sub actCh()
        Try
            Dim currentproc As Process = Diagnostics.Process.GetCurrentProcess
            currentproc.PriorityClass = ProcessPriorityClass.High

            Dim strList() As String

            Dim LongString As Object = frmCommunications.PollData("actCh", "actCh=")

            ResponceString = LongString

            If InStr(LongString, "Unknown Command/Key") Or LongString = "ERROR" Then
                MsgBox(LongString, MsgBoxStyle.Critical, title:=LongString)
            Else
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_actCh, LongString)
                LongString = LongString.split("="c)
                LongString = Trim(LongString(1))

                Dim separator As Char = ","c
                strList = LongString.Split(separator)
                ActiveChannels = strList(0)
            End If

        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Windows.Forms.Application.Exit()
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
    ''' Reads the maximum airflow values as numbers. Double.Parse with the invariant culture expects
    ''' a period as the decimal separator, so "maxCfm=500.5,600" gives 500.5 and 600 whatever the
    ''' PC's regional settings. A value written with a decimal comma would instead be split into
    ''' separate fields.
    ''' </summary>
    Public Sub maxCfm()
        Try
            Dim currentproc As Process = Diagnostics.Process.GetCurrentProcess
            currentproc.PriorityClass = ProcessPriorityClass.High

            Dim strList() As String

            Dim LongString As Object = frmCommunications.PollData("maxCfm", "maxCfm=")

            ResponceString = LongString

            If InStr(LongString, "Unknown Command/Key") Or LongString = "ERROR" Then
                MsgBox(LongString, MsgBoxStyle.Critical, title:=LongString)
            Else
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_MaxCfm, LongString)
                LongString = LongString.split("="c)
                LongString = Trim(LongString(1))

                Dim separator As Char = ","c
                strList = LongString.Split(separator)
                ' A non-numeric field throws FormatException into the Catch block. maxCfm1_2 is
                ' assigned before maxCfm3_4 is parsed, so it may already hold the new value when
                ' the second parse fails.
                maxCfm1_2 = Double.Parse(strList(0), Globalization.CultureInfo.InvariantCulture)
                maxCfm3_4 = Double.Parse(strList(1), Globalization.CultureInfo.InvariantCulture)

                ' Only GARVIDEX devices are read for a third and fourth value, as in
                ' "maxCfm=500,600,400,900". If an GARVIDEX reply is shorter, maxCfm1_2 and maxCfm3_4
                ' are already assigned when strList(2) goes out of range.
                If DeviceType.Contains("GARVIDEX") Then
                    maxCfmLocal = Double.Parse(strList(2), Globalization.CultureInfo.InvariantCulture)
                    maxCfmSystem = Double.Parse(strList(3), Globalization.CultureInfo.InvariantCulture)
                End If
            End If

        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Windows.Forms.Application.Exit()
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
    ''' Reads the device's address reply and keeps the first comma-separated field in macAddress.
    ''' </summary>
    Public Sub macAddr()

        Try
            Dim currentproc As Process = Diagnostics.Process.GetCurrentProcess
            currentproc.PriorityClass = ProcessPriorityClass.High

            Dim strList() As String

            Dim LongString As Object = Nothing
            LongString = frmCommunications.PollData("macAddr", "macAddr=")

            ResponceString = LongString

            If InStr(LongString, "Unknown Command/Key") Or LongString = "ERROR" Then
                MsgBox(LongString, MsgBoxStyle.Critical, title:=LongString)
            Else
                ' As in the other Subs, the tooltip and ResponceString keep the whole reply,
                ' including the "macAddr=" prefix that the split below removes.
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_macAddr, LongString)
                LongString = LongString.split("="c)
                LongString = Trim(LongString(1))

                Dim separator As Char = ","c
                strList = LongString.Split(separator)
                macAddress = strList(0)

            End If

        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Windows.Forms.Application.Exit()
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
