' Five poll routines each send one device command through frmCommunications.PollData and turn the
' reply into shared module variables. Each one raises the process priority, keeps the raw reply in
' ResponceString, and checks it for an error marker. A good reply is shown as the tooltip of its
' button, then cut at "=" and split on commas into numbers. The routines share no state with each
' other beyond those public variables, so they can be called in any order. Failures go to a Catch
' block whose behaviour depends on two debug flags.
Partial Module Mod2_PollCommands


    ''' <summary>
    ''' Reads four comma-separated integers into lfecOff1 to lfecOff4; "lfecOff=0,0,0,0" sets all
    ''' four to 0.
    ''' </summary>
    Public Sub lfecOff() ' lfecOffset1to4=
        'lfecOffset1to4=0,0,0,0
        Dim thisProcess As Process
        Dim rawData As Object
        Dim Parts() As String

        Try

            thisProcess = Process.GetCurrentProcess()
            ' The priority is raised to High on every poll and is not lowered again anywhere in
            ' this module.
            thisProcess.PriorityClass = ProcessPriorityClass.High

            rawData = frmCommunications.PollData("lfecOff", "lfecOff=")
            ' ResponceString keeps the unparsed reply, error replies included, where other code
            ' can read it.
            ResponceString = rawData

            ' InStr gives a position above zero when the marker occurs. Either test shows the
            ' reply as both text and title of a critical box, and leaves every target variable
            ' unchanged.
            If InStr(rawData, "Unknown Command/Key") Or rawData = "ERROR" Then
                MsgBox(rawData, MsgBoxStyle.Critical, rawData)
            Else

                ' The tooltip gets the full reply before parsing, so it is updated even if parsing
                ' below fails.
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_lfecOff, rawData)

                'Strip message to leave only Results
                rawData = rawData.split("="c)
                ' rawData is late-bound, so Split returns an array and element 1 is the text after
                ' the first "=". "fCut=1.6,1.3,100,500" gives "1.6,1.3,100,500". A reply without
                ' "=" has no element 1 and throws into the Catch block.
                rawData = Trim(rawData(1))

                'Split strings on comma
                Parts = rawData.Split(","c)

                'Set Public Varaibles
                lfecOff1 = CInt(Parts(0))
                ' Fields are assigned in order. A reply with too few values throws at the first
                ' missing index, after the earlier fields have already been updated.
                lfecOff2 = CInt(Parts(1))
                lfecOff3 = CInt(Parts(2))
                lfecOff4 = CInt(Parts(3))

            End If


        Catch ex As Exception
            ' With both debug flags off, the exception is swallowed silently and the variables
            ' keep their earlier values, apart from any assigned before the failure.
            If DebugModeFlag Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ' The flag is set before Application.Exit, and End then stops the process at
                    ' once, so nothing after it runs.
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            ' This check is independent of DebugModeFlag, so both sets of message boxes can appear
            ' for one exception.
            If DebugModeVFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Expects six numbers. The sample reply sets LFECCutDisable1_2 to 2.5, LFECCutEnable1_2 to
    ''' 1.5, the 3_4 pair to 2.5 and 1.5, HzToDisableLFEC1SideFlow to 50 and
    ''' ValvePercentToDisableLFEC1SideFlow to 65.
    ''' </summary>
    Public Sub lfecCut()  'lfecCut=2.50,1.50,2.50,1.50,50.0,65.0
        Dim thisProcess As Process
        Dim rawData As Object
        Dim Parts() As String

        Try

            thisProcess = Process.GetCurrentProcess()
            thisProcess.PriorityClass = ProcessPriorityClass.High

            rawData = frmCommunications.PollData("lfecCut", "lfecCut=")
            ResponceString = rawData

            If InStr(rawData, "Unknown Command/Key") Or rawData = "ERROR" Then
                MsgBox(rawData, MsgBoxStyle.Critical, rawData)
            Else

                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_lfecCut, rawData)

                'Strip message to leave only Results
                rawData = rawData.split("="c)
                rawData = Trim(rawData(1))

                'Split strings on comma
                Parts = rawData.Split(","c)

                ' Values are read with "." as the decimal separator whatever the current culture,
                ' e.g. "2.50" gives 2.5.
                LFECCutDisable1_2 = Double.Parse(Parts(0), System.Globalization.CultureInfo.InvariantCulture)
                LFECCutEnable1_2 = Double.Parse(Parts(1), System.Globalization.CultureInfo.InvariantCulture)
                LFECCutDisable3_4 = Double.Parse(Parts(2), System.Globalization.CultureInfo.InvariantCulture)
                LFECCutEnable3_4 = Double.Parse(Parts(3), System.Globalization.CultureInfo.InvariantCulture)
                ' The fifth and sixth values are parsed like the first four. A reply with only
                ' four values throws here, after the four cutoff fields have already been set.
                HzToDisableLFEC1SideFlow = Double.Parse(Parts(4), System.Globalization.CultureInfo.InvariantCulture)
                ValvePercentToDisableLFEC1SideFlow = Double.Parse(Parts(5), System.Globalization.CultureInfo.InvariantCulture)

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
    ''' Follows the same steps as lfecCut with four invariant-culture numbers. The sample sets
    ''' Hi_LoCutoffRatio1_2 to 1.6, Hi_LoCutoffRatio3_4 to 1.3, MinFreq1_2 to 100 and MinFreq3_4 to
    ''' 500.
    ''' </summary>
    Public Sub fCut()  'fCut=1.6,1.3,100,500
        Dim thisProcess As Process
        Dim rawData As Object
        Dim Parts() As String

        Try

            thisProcess = Process.GetCurrentProcess()
            thisProcess.PriorityClass = ProcessPriorityClass.High

            rawData = frmCommunications.PollData("fCut", "fCut=")
            ResponceString = rawData

            If InStr(rawData, "Unknown Command/Key") Or rawData = "ERROR" Then
                MsgBox(rawData, MsgBoxStyle.Critical, rawData)
            Else

                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_fCut, rawData)

                'Strip message to leave only Results
                rawData = rawData.split("="c)
                rawData = Trim(rawData(1))

                'Split strings on comma
                Parts = rawData.Split(","c)


                ' Double.Parse with InvariantCulture reads "1.6" as 1.6 even where the current
                ' culture uses a comma as the decimal separator.
                Hi_LoCutoffRatio1_2 = Double.Parse(Parts(0), System.Globalization.CultureInfo.InvariantCulture)
                Hi_LoCutoffRatio3_4 = Double.Parse(Parts(1), System.Globalization.CultureInfo.InvariantCulture)
                MinFreq1_2 = Double.Parse(Parts(2), System.Globalization.CultureInfo.InvariantCulture)
                MinFreq3_4 = Double.Parse(Parts(3), System.Globalization.CultureInfo.InvariantCulture)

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
    ''' The sample "usbStatus=3,2" sets UsbValidFrames to 3 and UsbInvalidFrames to 2.
    ''' </summary>
    Public Sub usbStatus()  'usbStatus=3,2
        Dim thisProcess As Process
        Dim rawData As Object
        Dim Parts() As String

        Try

            thisProcess = Process.GetCurrentProcess()
            thisProcess.PriorityClass = ProcessPriorityClass.High

            rawData = frmCommunications.PollData("usbStatus", "usbStatus=")
            ResponceString = rawData

            If InStr(rawData, "Unknown Command/Key") Or rawData = "ERROR" Then
                MsgBox(rawData, MsgBoxStyle.Critical, rawData)
            Else

                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_usbStatus, rawData)

                'Strip message to leave only Results
                rawData = rawData.split("="c)
                rawData = Trim(rawData(1))

                'Split strings on comma
                Parts = rawData.Split(","c)

                ' CInt throws on text that is not numeric, which sends the reply to the Catch
                ' block and leaves both counters unchanged.
                UsbValidFrames = CInt(Parts(0))
                UsbInvalidFrames = CInt(Parts(1))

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
    ''' Only the first value is used. "flDirty=1" sets flashDirty to 1, and any extra
    ''' comma-separated values are ignored.
    ''' </summary>
    Public Sub flDirty()  'flDirty=0 or flDirty=1
        Dim thisProcess As Process
        Dim rawData As Object
        Dim Parts() As String

        Try

            thisProcess = Process.GetCurrentProcess()
            thisProcess.PriorityClass = ProcessPriorityClass.High

            rawData = frmCommunications.PollData("flDirty", "flDirty=")
            ResponceString = rawData

            If InStr(rawData, "Unknown Command/Key") Or rawData = "ERROR" Then
                MsgBox(rawData, MsgBoxStyle.Critical, rawData)
            Else

                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_flDirty, rawData)

                'Strip message to leave only Results
                rawData = rawData.split("="c)
                rawData = Trim(rawData(1))

                'Split strings on comma
                Parts = rawData.Split(","c)

                ' An empty value, as in "flDirty=", makes CInt throw, so flashDirty keeps its
                ' previous value.
                flashDirty = CInt(Parts(0))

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
