''' <summary>
''' Sends write commands to a connected device through frmCommunications.PollData and copies the
''' settings the device echoes back into shared public variables. Each routine follows the same
''' path. It raises the whole process to High priority, builds "key=arg,arg,..." from the shared
''' v-variables and sends it. A reply that contains "Unknown Command/Key" or equals "ERROR" counts
''' as a failure: it is shown in a critical message box and, in every routine except
''' Write_bleConfig1, written to file number 3 when LogRxErrors is set. On success, most routines
''' put the raw reply in a button tooltip, take the text after the first "=", split it on commas and
''' assign the fields by position; the action-only commands stop after the error check.
''' </summary>
Module Mod4_WriteCommands

    ''' <summary>
    ''' Sends aoCfg with four values and stores the four fields the device echoes back in AoCfg1,
    ''' AoCfg1Units, AoCfg1Mode and AoCfg1UserSetting, in that order.
    ''' </summary>
    Public Sub Write_aoCfg()

        ' The priority class belongs to the whole process, not to this call, and nothing in this
        ' module lowers it again. Every routine sets it again before polling, so after the first
        ' call it stays High.
        Dim SelectedProcess As Process = Process.GetCurrentProcess()
        SelectedProcess.PriorityClass = ProcessPriorityClass.High
        ' Declared As Object so that one variable can hold the reply string, then the array from
        ' Split, then the trimmed field text. Each of these uses is resolved by late binding.
        Dim ResponceString As Object

        ' The text sent is the literal key followed by whatever v1 to v4 hold at call time, joined
        ' by commas. Only this key has a space after "=". PollData gets the bare key and the full
        ' text as separate arguments.
        ResponceString = frmCommunications.PollData("aoCfg", "aoCfg= " & v1 & "," & v2 & "," & v3 & "," & v4)

        ' InStr returns the 1-based position of the marker, or 0 when it is absent. Or combines
        ' that Integer with the Boolean from the equality test bitwise, with True as -1, so any
        ' nonzero result enters the branch. Both sides are always evaluated. The second test
        ' matches only the exact text "ERROR".
        If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
            ' The reply text is used as both the message and the title.
            MsgBox(ResponceString, vbCritical, ResponceString)
            ' The log line has no separator between the last value and "Response:". For example,
            ' an error on aoCfg with values 1, 2, 3, 4 writes "aoCfg= 1,2,3,4Response: ERROR"
            ' after the time. File number 3 must already be open whenever LogRxErrors is True.
            If Mod1_PublicVars.LogRxErrors Then PrintLine(3, TimeOfDay & "_" & "Command: " & "aoCfg= " & v1 & "," & v2 & "," & v3 & "," & v4 & "Response: " & ResponceString)
            ' Returning here leaves the earlier values of the AoCfg variables and the button
            ' tooltip unchanged.
            Exit Sub
        End If
        ' The tooltip gets the raw, unparsed reply, so it shows exactly what the device returned.
        ' It is updated only after a successful reply.
        frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoCfg, ResponceString)
        ' Only the text between the first and second "=" is kept. For example, the reply
        ' "aoCfg=5,1,0,2" splits into {"aoCfg","5,1,0,2"}, Trim gives "5,1,0,2", and the comma
        ' split then yields four fields. A reply with no "=" has no element 1, so the index
        ' throws.
        ResponceString = ResponceString.split("="c)
        ResponceString = Trim(ResponceString(1))
        Dim c As Char = ","c
        ' RxArg has one entry per comma-separated field in the reply. The assignments below index
        ' it without checking its length.
        Dim RxArg() As String = ResponceString.Split(c)

        ' Fields are assigned in order. If the reply has fewer than four fields, the variables
        ' before the missing index are already overwritten when the index throws, and the
        ' exception goes to the caller.
        AoCfg1 = RxArg(0)
        AoCfg1Units = RxArg(1)
        AoCfg1Mode = RxArg(2)
        AoCfg1UserSetting = RxArg(3)

    End Sub

    ''' <summary>
    ''' Sends aoScale with eight values and expects eight echoed fields, stored by position in the
    ''' aoScale1 variables in the order listed below.
    ''' </summary>
    Public Sub Write_aoScale()

        Dim SelectedProcess As Process = Process.GetCurrentProcess()
        SelectedProcess.PriorityClass = ProcessPriorityClass.High
        Dim ResponceString As Object

        ' No space follows "=" here, unlike aoCfg. The values are whatever v1 to v8 hold at call
        ' time.
        ResponceString = frmCommunications.PollData("aoScale", "aoScale=" & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5 & "," & v6 & "," & v7 & "," & v8)

        If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
            MsgBox(ResponceString, vbCritical, ResponceString)
            ' The log line repeats all eight sent values, so a failed scale write can be matched
            ' to its inputs.
            If Mod1_PublicVars.LogRxErrors Then PrintLine(3, TimeOfDay & "_" & "Command: " & "aoScale=" & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5 & "," & v6 & "," & v7 & "," & v8 & "Response: " & ResponceString)
            Exit Sub
        End If
        frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoScale, ResponceString)
        ' Example: "aoScale=1,10,0,0,100,10,0,10" leaves the eight fields "1" through "10" after
        ' the "=" split, Trim and comma split.
        ResponceString = ResponceString.split("="c)
        ResponceString = Trim(ResponceString(1))
        Dim c As Char = ","c
        Dim RxArg() As String = ResponceString.Split(c)

        ' All eight indexes are read. A reply with fewer fields fills the leading variables and
        ' then throws at the first missing index.
        aoScale1 = RxArg(0)
        aoScale1FullScaleOutput = RxArg(1)
        aoScale1Cal1x = RxArg(2)
        aoScale1Cal1y = RxArg(3)
        aoScale1Cal2x = RxArg(4)
        aoScale1Cal2y = RxArg(5)
        aoScale1MinOutput = RxArg(6)
        aoScale1Maxoutput = RxArg(7)

    End Sub

    ''' <summary>
    ''' Sends lfecOn with four values and copies the four echoed fields, as text, into lfecOn1 to
    ''' lfecOn4.
    ''' </summary>
    Public Sub Write_lfecOn()

        Dim SelectedProcess As Process = Process.GetCurrentProcess()
        SelectedProcess.PriorityClass = ProcessPriorityClass.High
        Dim ResponceString As Object

        ' The argument count sent must match the four fields read back, because the parsing below
        ' assumes the device echoes the same shape.
        ResponceString = frmCommunications.PollData("lfecOn", "lfecOn=" & v1 & "," & v2 & "," & v3 & "," & v4)

        If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
            MsgBox(ResponceString, vbCritical, ResponceString)
            If Mod1_PublicVars.LogRxErrors Then PrintLine(3, TimeOfDay & "_" & "Command: " & "lfecOn=" & v1 & "," & v2 & "," & v3 & "," & v4 & "Response: " & ResponceString)
            Exit Sub
        End If
        frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_lfecOn, ResponceString)
        ResponceString = ResponceString.split("="c)
        ResponceString = Trim(ResponceString(1))
        Dim c As Char = ","c
        Dim RxArg() As String = ResponceString.Split(c)

        ' Positions map one to one: field 0 goes to lfecOn1 and field 3 goes to lfecOn4.
        lfecOn1 = RxArg(0)
        lfecOn2 = RxArg(1)
        lfecOn3 = RxArg(2)
        lfecOn4 = RxArg(3)

    End Sub

    ''' <summary>
    ''' Sends lfecOff with four values and mirrors Write_lfecOn, writing lfecOff1 to lfecOff4 and
    ''' the tooltip of btn_lfecOff.
    ''' </summary>
    Public Sub Write_lfecOff()

        Dim SelectedProcess As Process = Process.GetCurrentProcess()
        SelectedProcess.PriorityClass = ProcessPriorityClass.High
        Dim ResponceString As Object

        ResponceString = frmCommunications.PollData("lfecOff", "lfecOff=" & v1 & "," & v2 & "," & v3 & "," & v4)

        If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
            MsgBox(ResponceString, vbCritical, ResponceString)
            If Mod1_PublicVars.LogRxErrors Then PrintLine(3, TimeOfDay & "_" & "Command: " & "lfecOff=" & v1 & "," & v2 & "," & v3 & "," & v4 & "Response: " & ResponceString)
            Exit Sub
        End If
        frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_lfecOff, ResponceString)
        ResponceString = ResponceString.split("="c)
        ResponceString = Trim(ResponceString(1))
        Dim c As Char = ","c
        Dim RxArg() As String = ResponceString.Split(c)

        ' A reply with three fields sets lfecOff1 to lfecOff3 and then throws on index 3, leaving
        ' lfecOff4 at its old value.
        lfecOff1 = RxArg(0)
        lfecOff2 = RxArg(1)
        lfecOff3 = RxArg(2)
        lfecOff4 = RxArg(3)

    End Sub

    ''' <summary>
    ''' Sends lfecCut with six values and stores six echoed fields: disable and enable values for
    ''' the 1_2 and 3_4 variables, then the Hz and valve-percent thresholds.
    ''' </summary>
    Public Sub Write_lfecCut()

        Dim SelectedProcess As Process = Process.GetCurrentProcess()
        SelectedProcess.PriorityClass = ProcessPriorityClass.High
        Dim ResponceString As Object

        ' Six values are sent here, while the lfecOn and lfecOff commands send four.
        ResponceString = frmCommunications.PollData("lfecCut", "lfecCut=" & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5 & "," & v6)

        If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
            MsgBox(ResponceString, vbCritical, ResponceString)
            If Mod1_PublicVars.LogRxErrors Then PrintLine(3, TimeOfDay & "_" & "Command: " & "lfecCut=" & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5 & "," & v6 & "Response: " & ResponceString)
            Exit Sub
        End If
        frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_lfecCut, ResponceString)
        ResponceString = ResponceString.split("="c)
        ResponceString = Trim(ResponceString(1))
        Dim c As Char = ","c
        Dim RxArg() As String = ResponceString.Split(c)

        ' The field order is fixed: indexes 0 to 3 alternate disable and enable for 1_2 and then
        ' 3_4, and indexes 4 and 5 hold the two threshold values.
        LFECCutDisable1_2 = RxArg(0)
        LFECCutEnable1_2 = RxArg(1)
        LFECCutDisable3_4 = RxArg(2)
        LFECCutEnable3_4 = RxArg(3)
        HzToDisableLFEC1SideFlow = RxArg(4)
        ValvePercentToDisableLFEC1SideFlow = RxArg(5)

    End Sub

    ''' <summary>
    ''' Sends fCut with four values and stores the two cutoff ratios and the two minimum frequencies
    ''' echoed back.
    ''' </summary>
    Public Sub Write_fCut()

        Dim SelectedProcess As Process = Process.GetCurrentProcess()
        SelectedProcess.PriorityClass = ProcessPriorityClass.High
        Dim ResponceString As Object

        ResponceString = frmCommunications.PollData("fCut", "fCut=" & v1 & "," & v2 & "," & v3 & "," & v4)

        If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
            MsgBox(ResponceString, vbCritical, ResponceString)
            If Mod1_PublicVars.LogRxErrors Then PrintLine(3, TimeOfDay & "_" & "Command: " & "fCut=" & v1 & "," & v2 & "," & v3 & "," & v4 & "Response: " & ResponceString)
            Exit Sub
        End If
        frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_fCut, ResponceString)
        ResponceString = ResponceString.split("="c)
        ResponceString = Trim(ResponceString(1))
        Dim c As Char = ","c
        Dim RxArg() As String = ResponceString.Split(c)

        ' Index 0 and index 1 are the ratios for 1_2 and 3_4, and index 2 and index 3 are the
        ' matching minimum frequencies.
        Hi_LoCutoffRatio1_2 = RxArg(0)
        Hi_LoCutoffRatio3_4 = RxArg(1)
        MinFreq1_2 = RxArg(2)
        MinFreq3_4 = RxArg(3)

    End Sub

    ''' <summary>
    ''' Sends flshCnt with one value and stores the count the device echoes back as an Integer.
    ''' </summary>
    Public Sub Write_flshCnt()

        Dim SelectedProcess As Process = Process.GetCurrentProcess()
        SelectedProcess.PriorityClass = ProcessPriorityClass.High
        Dim ResponceString As Object

        ResponceString = frmCommunications.PollData("flshCnt", "flshCnt=" & v1)

        If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
            MsgBox(ResponceString, vbCritical, ResponceString)
            If Mod1_PublicVars.LogRxErrors Then PrintLine(3, TimeOfDay & "_" & "Command: " & "flshCnt=" & v1 & "Response: " & ResponceString)
            Exit Sub
        End If
        frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_flshCnt, ResponceString)
        ResponceString = ResponceString.split("="c)
        ResponceString = Trim(ResponceString(1))
        Dim c As Char = ","c
        Dim RxArg() As String = ResponceString.Split(c)

        ' Val reads the leading numeric part and returns 0 when there is none, so "12" gives 12,
        ' "12x" gives 12 and "abc" gives 0. CInt then rounds to an Integer. Unlike the other
        ' routines, this conversion does not throw on non-numeric text.
        FlashCount = CInt(Val(RxArg(0)))

    End Sub

    ''' <summary>
    ''' Sends eSn with one value and stores the returned text in ElecSerialNumber.
    ''' </summary>
    Public Sub Write_eSn()

        Dim SelectedProcess As Process = Process.GetCurrentProcess()
        SelectedProcess.PriorityClass = ProcessPriorityClass.High
        Dim ResponceString As Object

        ResponceString = frmCommunications.PollData("eSn", "eSn=" & v1)

        If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
            MsgBox(ResponceString, vbCritical, ResponceString)
            If Mod1_PublicVars.LogRxErrors Then PrintLine(3, TimeOfDay & "_" & "Command: " & "eSn=" & v1 & "Response: " & ResponceString)
            Exit Sub
        End If
        frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_eSn, ResponceString)
        ResponceString = ResponceString.split("="c)
        ResponceString = Trim(ResponceString(1))
        Dim c As Char = ","c
        Dim RxArg() As String = ResponceString.Split(c)

        ' Only the first comma field is kept, so any part of the echoed value after a comma, or
        ' after a second "=", is dropped.
        ElecSerialNumber = RxArg(0)

    End Sub

    ''' <summary>
    ''' Sends adjCfm with two values and stores the two echoed fields in adjCfm0 and adjCfm1.
    ''' </summary>
    Public Sub Write_adjCfm()

        Dim SelectedProcess As Process = Process.GetCurrentProcess()
        SelectedProcess.PriorityClass = ProcessPriorityClass.High
        Dim ResponceString As Object

        ResponceString = frmCommunications.PollData("adjCfm", "adjCfm=" & v1 & "," & v2)

        If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
            MsgBox(ResponceString, vbCritical, ResponceString)
            If Mod1_PublicVars.LogRxErrors Then PrintLine(3, TimeOfDay & "_" & "Command: " & "adjCfm=" & v1 & "," & v2 & "Response: " & ResponceString)
            Exit Sub
        End If
        frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_adjCfm, ResponceString)
        ResponceString = ResponceString.split("="c)
        ResponceString = Trim(ResponceString(1))
        Dim c As Char = ","c
        Dim RxArg() As String = ResponceString.Split(c)

        adjCfm0 = RxArg(0)
        adjCfm1 = RxArg(1)

    End Sub

    ''' <summary>
    ''' Sends tagString with one value and stores the echoed text in DevTagString.
    ''' </summary>
    Public Sub Write_tagString()

        Dim SelectedProcess As Process = Process.GetCurrentProcess()
        SelectedProcess.PriorityClass = ProcessPriorityClass.High
        Dim ResponceString As Object

        ResponceString = frmCommunications.PollData("tagString", "tagString=" & v1)

        If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
            MsgBox(ResponceString, vbCritical, ResponceString)
            If Mod1_PublicVars.LogRxErrors Then PrintLine(3, TimeOfDay & "_" & "Command: " & "tagString=" & v1 & "Response: " & ResponceString)
            Exit Sub
        End If
        frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_tagString, ResponceString)
        ResponceString = ResponceString.split("="c)
        ResponceString = Trim(ResponceString(1))
        Dim c As Char = ","c
        Dim RxArg() As String = ResponceString.Split(c)

        ' A tag that contains a comma or "=" comes back cut at that character, because of the two
        ' splits above.
        DevTagString = RxArg(0)

    End Sub

    ''' <summary>
    ''' Sends modelString with one value and stores the echoed text in DevModelString.
    ''' </summary>
    Public Sub Write_modelString()

        Dim SelectedProcess As Process = Process.GetCurrentProcess()
        SelectedProcess.PriorityClass = ProcessPriorityClass.High
        Dim ResponceString As Object

        ResponceString = frmCommunications.PollData("modelString", "modelString=" & v1)

        If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
            MsgBox(ResponceString, vbCritical, ResponceString)
            If Mod1_PublicVars.LogRxErrors Then PrintLine(3, TimeOfDay & "_" & "Command: " & "modelString=" & v1 & "Response: " & ResponceString)
            Exit Sub
        End If

        ' The same cut applies here: only the text before the first comma after the first "=" is
        ' kept.
        frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_modelString, ResponceString)
        ResponceString = ResponceString.split("="c)
        ResponceString = Trim(ResponceString(1))
        Dim c As Char = ","c
        Dim RxArg() As String = ResponceString.Split(c)

        DevModelString = RxArg(0)

    End Sub

    ''' <summary>
    ''' Sends mfrDate with one value and stores the echoed text, unparsed, in DevMfrDate.
    ''' </summary>
    Public Sub Write_mfrDate()

        Dim SelectedProcess As Process = Process.GetCurrentProcess()
        SelectedProcess.PriorityClass = ProcessPriorityClass.High
        Dim ResponceString As Object

        ResponceString = frmCommunications.PollData("mfrDate", "mfrDate=" & v1)

        If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
            MsgBox(ResponceString, vbCritical, ResponceString)
            If Mod1_PublicVars.LogRxErrors Then PrintLine(3, TimeOfDay & "_" & "Command: " & "mfrDate=" & v1 & "Response: " & ResponceString)
            Exit Sub
        End If

        frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_mfrDate, ResponceString)
        ResponceString = ResponceString.split("="c)
        ResponceString = Trim(ResponceString(1))
        Dim c As Char = ","c
        Dim RxArg() As String = ResponceString.Split(c)

        ' The value is kept as the text the device sent, with no date parsing, so its format is
        ' whatever the device returns.
        DevMfrDate = RxArg(0)

    End Sub

    ''' <summary>
    ''' Sends bacBaud with three values and stores the echoed speed, object name and object
    ''' description.
    ''' </summary>
    Public Sub Write_bacBaud()

        Dim SelectedProcess As Process = Process.GetCurrentProcess()
        SelectedProcess.PriorityClass = ProcessPriorityClass.High
        Dim ResponceString As Object

        ResponceString = frmCommunications.PollData("bacBaud", "bacBaud=" & v1 & "," & v2 & "," & v3)

        If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
            MsgBox(ResponceString, vbCritical, ResponceString)
            If Mod1_PublicVars.LogRxErrors Then PrintLine(3, TimeOfDay & "_" & "Command: " & "bacBaud=" & v1 & "," & v2 & "," & v3 & "Response: " & ResponceString)
            Exit Sub
        End If
        frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_bacBaud, ResponceString)
        ResponceString = ResponceString.split("="c)
        ResponceString = Trim(ResponceString(1))
        Dim c As Char = ","c
        Dim RxArg() As String = ResponceString.Split(c)

        ' An object name or description that contains a comma would move the later fields along by
        ' one position, because the split is purely positional.
        BACnetSpeed = RxArg(0)
        BACnetDeviceObjectName = RxArg(1)
        BACnetDeviceObjectDescription = RxArg(2)

    End Sub

    ''' <summary>
    ''' Sends bacDevId with one value and stores the echoed text in BACnetDeviceId.
    ''' </summary>
    Public Sub Write_bacDevId()

        Dim SelectedProcess As Process = Process.GetCurrentProcess()
        SelectedProcess.PriorityClass = ProcessPriorityClass.High
        Dim ResponceString As Object

        ResponceString = frmCommunications.PollData("bacDevId", "bacDevId=" & v1)

        If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
            MsgBox(ResponceString, vbCritical, ResponceString)
            If Mod1_PublicVars.LogRxErrors Then PrintLine(3, TimeOfDay & "_" & "Command: " & "bacDevId=" & v1 & "Response: " & ResponceString)
            Exit Sub
        End If
        frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_bacDevId, ResponceString)
        ResponceString = ResponceString.split("="c)
        ResponceString = Trim(ResponceString(1))
        Dim c As Char = ","c
        Dim RxArg() As String = ResponceString.Split(c)

        BACnetDeviceId = RxArg(0)

    End Sub

    ''' <summary>
    ''' Sends filtc with two values and stores the two echoed filter settings in CfmFilter and
    ''' AO1Filter.
    ''' </summary>
    Public Sub Write_filtc()

        Dim SelectedProcess As Process = Process.GetCurrentProcess()
        SelectedProcess.PriorityClass = ProcessPriorityClass.High
        Dim ResponceString As Object

        ResponceString = frmCommunications.PollData("filtc", "filtc=" & v1 & "," & v2)

        If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
            MsgBox(ResponceString, vbCritical, ResponceString)
            If Mod1_PublicVars.LogRxErrors Then PrintLine(3, TimeOfDay & "_" & "Command: " & "filtc=" & v1 & "," & v2 & "Response: " & ResponceString)
            Exit Sub
        End If
        frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_filtc, ResponceString)
        ResponceString = ResponceString.split("="c)
        ResponceString = Trim(ResponceString(1))
        Dim c As Char = ","c
        Dim RxArg() As String = ResponceString.Split(c)

        CfmFilter = RxArg(0)
        AO1Filter = RxArg(1)

    End Sub

    ''' <summary>
    ''' Sends flUnits with two values and stores the echoed unit selections in flUnitsBacnet and
    ''' flUnitsDisplay.
    ''' </summary>
    Public Sub Write_flUnits()

        Dim SelectedProcess As Process = Process.GetCurrentProcess()
        SelectedProcess.PriorityClass = ProcessPriorityClass.High
        Dim ResponceString As Object

        ResponceString = frmCommunications.PollData("flUnits", "flUnits=" & v1 & "," & v2)

        If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
            MsgBox(ResponceString, vbCritical, ResponceString)
            If Mod1_PublicVars.LogRxErrors Then PrintLine(3, TimeOfDay & "_" & "Command: " & "flUnits=" & v1 & "," & v2 & "Response: " & ResponceString)
            Exit Sub
        End If
        frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_flUnits, ResponceString)
        ResponceString = ResponceString.split("="c)
        ResponceString = Trim(ResponceString(1))
        Dim c As Char = ","c
        Dim RxArg() As String = ResponceString.Split(c)

        flUnitsBacnet = RxArg(0)
        flUnitsDisplay = RxArg(1)

    End Sub

    ''' <summary>
    ''' Sends ftune with two values and stores the two echoed fields in FtuneFilterMax and
    ''' FtunefAtFilterMax.
    ''' </summary>
    Public Sub Write_ftune()

        Dim SelectedProcess As Process = Process.GetCurrentProcess()
        SelectedProcess.PriorityClass = ProcessPriorityClass.High
        Dim ResponceString As Object

        ResponceString = frmCommunications.PollData("ftune", "ftune=" & v1 & "," & v2)

        If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
            MsgBox(ResponceString, vbCritical, ResponceString)
            If Mod1_PublicVars.LogRxErrors Then PrintLine(3, TimeOfDay & "_" & "Command: " & "ftune=" & v1 & "," & v2 & "Response: " & ResponceString)
            Exit Sub
        End If
        frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_ftune, ResponceString)
        ResponceString = ResponceString.split("="c)
        ResponceString = Trim(ResponceString(1))
        Dim c As Char = ","c
        Dim RxArg() As String = ResponceString.Split(c)

        FtuneFilterMax = RxArg(0)
        FtunefAtFilterMax = RxArg(1)

    End Sub

    ''' <summary>
    ''' Sends actCh with one value and stores the echoed field in ActiveChannels.
    ''' </summary>
    Public Sub Write_actCh()

        Dim SelectedProcess As Process = Process.GetCurrentProcess()
        SelectedProcess.PriorityClass = ProcessPriorityClass.High
        Dim ResponceString As Object

        ResponceString = frmCommunications.PollData("actCh", "actCh=" & v1)

        If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
            MsgBox(ResponceString, vbCritical, ResponceString)
            If Mod1_PublicVars.LogRxErrors Then PrintLine(3, TimeOfDay & "_" & "Command: " & "actCh=" & v1 & "Response: " & ResponceString)
            Exit Sub
        End If
        frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_actCh, ResponceString)
        ResponceString = ResponceString.split("="c)
        ResponceString = Trim(ResponceString(1))
        Dim c As Char = ","c
        Dim RxArg() As String = ResponceString.Split(c)

        ActiveChannels = RxArg(0)

    End Sub

    ''' <summary>
    ''' Sends maxCfm with four values and parses the four echoed fields as Double rather than
    ''' storing them as text.
    ''' </summary>
    Public Sub Write_maxCfm()

        Dim SelectedProcess As Process = Process.GetCurrentProcess()
        SelectedProcess.PriorityClass = ProcessPriorityClass.High
        Dim ResponceString As Object

        ResponceString = frmCommunications.PollData("maxCfm", "maxCfm=" & v1 & "," & v2 & "," & v3 & "," & v4)

        If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
            MsgBox(ResponceString, vbCritical, ResponceString)
            If Mod1_PublicVars.LogRxErrors Then PrintLine(3, TimeOfDay & "_" & "Command: " & "maxCfm=" & v1 & "," & v2 & "," & v3 & "," & v4 & "Response: " & ResponceString)
            Exit Sub
        End If
        frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_MaxCfm, ResponceString)
        ResponceString = ResponceString.split("="c)
        ResponceString = Trim(ResponceString(1))
        Dim c As Char = ","c
        Dim RxArg() As String = ResponceString.Split(c)

        ' InvariantCulture makes "." the decimal separator whatever the PC's locale, so "1250.5"
        ' parses to 1250.5 even where "," is the local separator. Text that is not numeric throws
        ' FormatException, which goes to the caller. A failure on a later field leaves the earlier
        ' maxCfm variables already updated.
        maxCfm1_2 = Double.Parse(RxArg(0), Globalization.CultureInfo.InvariantCulture)
        maxCfm3_4 = Double.Parse(RxArg(1), Globalization.CultureInfo.InvariantCulture)
        maxCfmLocal = Double.Parse(RxArg(2), Globalization.CultureInfo.InvariantCulture)
        maxCfmSystem = Double.Parse(RxArg(3), Globalization.CultureInfo.InvariantCulture)

    End Sub

    ''' <summary>
    ''' Sends macAddr with one value and stores the echoed text in macAddress.
    ''' </summary>
    Public Sub Write_macAddr()

        Dim SelectedProcess As Process = Process.GetCurrentProcess()
        SelectedProcess.PriorityClass = ProcessPriorityClass.High
        Dim ResponceString As Object

        ResponceString = frmCommunications.PollData("macAddr", "macAddr=" & v1)

        If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
            MsgBox(ResponceString, vbCritical, ResponceString)
            If Mod1_PublicVars.LogRxErrors Then PrintLine(3, TimeOfDay & "_" & "Command: " & "macAddr=" & v1 & "Response: " & ResponceString)
            Exit Sub
        End If

        frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_macAddr, ResponceString)
        ResponceString = ResponceString.split("="c)
        ResponceString = Trim(ResponceString(1))
        Dim c As Char = ","c
        Dim RxArg() As String = ResponceString.Split(c)

        ' The address is kept as text exactly as echoed, with no format checks.
        macAddress = RxArg(0)

    End Sub

    ''' <summary>
    ''' Sends cfmCal with five values and stores the echoed index together with the low and high
    ''' Hz/Cfm points in the CfmCal0 variables.
    ''' </summary>
    Public Sub Write_cfmCal_0()

        Dim SelectedProcess As Process = Process.GetCurrentProcess()
        SelectedProcess.PriorityClass = ProcessPriorityClass.High
        Dim ResponceString As Object

        ' The key given to PollData is "cfmCal=0", but the command text holds only v1 to v5. The
        ' text therefore has the same shape as in Write_cfmCal_1, and any difference comes only
        ' from the values in v1 to v5.
        ResponceString = frmCommunications.PollData("cfmCal=0", "cfmCal=" & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5)

        If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
            MsgBox(ResponceString, vbCritical, ResponceString)
            If Mod1_PublicVars.LogRxErrors Then PrintLine(3, TimeOfDay & "_" & "Command: " & "cfmCal=" & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5 & "Response: " & ResponceString)
            Exit Sub
        End If
        frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_cfmCal_0, ResponceString)
        ResponceString = ResponceString.split("="c)
        ResponceString = Trim(ResponceString(1))
        Dim c As Char = ","c
        Dim RxArg() As String = ResponceString.Split(c)

        ' Field 0 is the echoed first value. Fields 1 to 4 form the low point and the high point,
        ' each as an Hz value followed by a Cfm value.
        CfmCal0 = RxArg(0)
        CfmCal0Ch1_2LowHz = RxArg(1)
        CfmCal0Ch1_2LowCfm = RxArg(2)
        CfmCal0Ch1_2HighHz = RxArg(3)
        CfmCal0Ch1_2HighCfm = RxArg(4)

    End Sub

    ''' <summary>
    ''' Sends cfmCal with five values and mirrors Write_cfmCal_0, but writes the CfmCal1 3_4
    ''' variables and the tooltip of btn_cfmCal_1.
    ''' </summary>
    Public Sub Write_cfmCal_1()

        Dim SelectedProcess As Process = Process.GetCurrentProcess()
        SelectedProcess.PriorityClass = ProcessPriorityClass.High
        Dim ResponceString As Object

        ' The command text is identical to the one in Write_cfmCal_0. Only the key passed to
        ' PollData and the variables filled here differ.
        ResponceString = frmCommunications.PollData("cfmCal=1", "cfmCal=" & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5)

        If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
            MsgBox(ResponceString, vbCritical, ResponceString)
            If Mod1_PublicVars.LogRxErrors Then PrintLine(3, TimeOfDay & "_" & "Command: " & "cfmCal=" & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5 & "Response: " & ResponceString)
            Exit Sub
        End If
        frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_cfmCal_1, ResponceString)
        ResponceString = ResponceString.split("="c)
        ResponceString = Trim(ResponceString(1))
        Dim c As Char = ","c
        Dim RxArg() As String = ResponceString.Split(c)

        CfmCal1 = RxArg(0)
        CfmCal1Ch3_4LowHz = RxArg(1)
        CfmCal1Ch3_4LowCfm = RxArg(2)
        CfmCal1Ch3_4HighHz = RxArg(3)
        CfmCal1Ch3_4HighCfm = RxArg(4)

    End Sub

    ''' <summary>
    ''' Sends fArea with one value and stores the echoed field in DuctArea.
    ''' </summary>
    Public Sub Write_fArea()

        Dim SelectedProcess As Process = Process.GetCurrentProcess()
        SelectedProcess.PriorityClass = ProcessPriorityClass.High
        Dim ResponceString As Object

        ResponceString = frmCommunications.PollData("fArea", "fArea=" & v1)

        If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
            MsgBox(ResponceString, vbCritical, ResponceString)
            If Mod1_PublicVars.LogRxErrors Then PrintLine(3, TimeOfDay & "_" & "Command: " & "fArea=" & v1 & "Response: " & ResponceString)
            Exit Sub
        End If
        frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_fArea, ResponceString)
        ResponceString = ResponceString.split("="c)
        ResponceString = Trim(ResponceString(1))
        Dim c As Char = ","c
        Dim RxArg() As String = ResponceString.Split(c)
        ' Only the first field is used; any further comma fields in the reply are ignored.
        DuctArea = RxArg(0)

    End Sub

    ''' <summary>
    ''' Sends flshRest with nothing after "=". The reply is only checked for failure and is then
    ''' discarded, so no variables or tooltips change.
    ''' </summary>
    Public Sub Write_flshRest()

        Dim SelectedProcess As Process = Process.GetCurrentProcess()
        SelectedProcess.PriorityClass = ProcessPriorityClass.High
        Dim ResponceString As Object

        ' An empty argument still keeps the "=" in the text sent, which gives the same key=value
        ' shape as the other commands.
        ResponceString = frmCommunications.PollData("flshRest", "flshRest=")

        If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
            MsgBox(ResponceString, vbCritical, ResponceString)
            If Mod1_PublicVars.LogRxErrors Then PrintLine(3, TimeOfDay & "_" & "Command: " & "flshRest=" & "Response: " & ResponceString)
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Sends flshWrite with nothing after "=". Only the failure check runs, and a successful reply
    ''' is discarded.
    ''' </summary>
    Public Sub Write_flshWrite()

        Dim SelectedProcess As Process = Process.GetCurrentProcess()
        SelectedProcess.PriorityClass = ProcessPriorityClass.High
        Dim ResponceString As Object

        ResponceString = frmCommunications.PollData("flshWrite", "flshWrite=")

        If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
            MsgBox(ResponceString, vbCritical, ResponceString)
            If Mod1_PublicVars.LogRxErrors Then PrintLine(3, TimeOfDay & "_" & "Command: " & "flshWrite=" & "Response: " & ResponceString)
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Sends flshDflt with nothing after "=". It follows the same path as flshWrite: a failure is
    ''' shown and logged, and a successful reply is ignored.
    ''' </summary>
    Public Sub Write_flshDflt()

        Dim SelectedProcess As Process = Process.GetCurrentProcess()
        SelectedProcess.PriorityClass = ProcessPriorityClass.High
        Dim ResponceString As Object

        ResponceString = frmCommunications.PollData("flshDflt", "flshDflt=")

        If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
            MsgBox(ResponceString, vbCritical, ResponceString)
            If Mod1_PublicVars.LogRxErrors Then PrintLine(3, TimeOfDay & "_" & "Command: " & "flshDflt=" & "Response: " & ResponceString)
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Sends mark with nothing after "=". Only the failure check runs, and no variables change.
    ''' </summary>
    Public Sub Write_mark()

        Dim SelectedProcess As Process = Process.GetCurrentProcess()
        SelectedProcess.PriorityClass = ProcessPriorityClass.High
        Dim ResponceString As Object

        ResponceString = frmCommunications.PollData("mark", "mark=")

        If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
            MsgBox(ResponceString, vbCritical, ResponceString)
            If Mod1_PublicVars.LogRxErrors Then PrintLine(3, TimeOfDay & "_" & "Command: " & "mark=" & "Response: " & ResponceString)
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Sends sysReset with nothing after "=". Only the failure check runs on the reply, and nothing
    ''' is parsed or stored.
    ''' </summary>
    Public Sub Write_sysReset()

        Dim SelectedProcess As Process = Process.GetCurrentProcess()
        SelectedProcess.PriorityClass = ProcessPriorityClass.High
        Dim ResponceString As Object

        ResponceString = frmCommunications.PollData("sysReset", "sysReset=")

        If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
            MsgBox(ResponceString, vbCritical, ResponceString)
            If Mod1_PublicVars.LogRxErrors Then PrintLine(3, TimeOfDay & "_" & "Command: " & "sysReset=" & "Response: " & ResponceString)
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Sends dataDump with nothing after "=". The reply is checked for failure and then discarded,
    ''' so none of its content is stored.
    ''' </summary>
    Public Sub Write_dataDump()

        Dim SelectedProcess As Process = Process.GetCurrentProcess()
        SelectedProcess.PriorityClass = ProcessPriorityClass.High
        Dim ResponceString As Object

        ResponceString = frmCommunications.PollData("dataDump", "dataDump=")

        If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
            MsgBox(ResponceString, vbCritical, ResponceString)
            If Mod1_PublicVars.LogRxErrors Then PrintLine(3, TimeOfDay & "_" & "Command: " & "dataDump=" & "Response: " & ResponceString)
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Sends bslReq with the value in v1. The reply is checked for failure and then discarded, and
    ''' no variables change.
    ''' </summary>
    Public Sub Write_bslReq()

        Dim SelectedProcess As Process = Process.GetCurrentProcess()
        SelectedProcess.PriorityClass = ProcessPriorityClass.High
        Dim ResponceString As Object

        ResponceString = frmCommunications.PollData("bslReq", "bslReq=" & v1)

        If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
            MsgBox(ResponceString, vbCritical, ResponceString)
            If Mod1_PublicVars.LogRxErrors Then PrintLine(3, TimeOfDay & "_" & "Command: " & "bslReq=" & v1 & "Response: " & ResponceString)
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Sends bleConfig1 with five values, keeps the raw reply in a public variable and stores the
    ''' five echoed fields in Mod1_AVCPublicVars. This is the only routine here that catches its own
    ''' exceptions and the only one that does not log failures to file number 3.
    ''' </summary>
    Public Sub Write_bleConfig1()

        ' Any exception in the steps below, such as a reply with fewer than five fields or with no
        ' "=", goes to the Catch block instead of to the caller.
        Try

            Dim SelectedProcess As Process = Process.GetCurrentProcess()
            SelectedProcess.PriorityClass = ProcessPriorityClass.High

            Dim ResponceString As Object
            ResponceString = frmCommunications.PollData("bleConfig1", "bleConfig1=" & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5)
            ' The raw reply is saved before the failure check, so Mod1_PublicVars.ResponceString
            ' also holds error replies.
            Mod1_PublicVars.ResponceString = ResponceString 'save to public variable
            If InStr(ResponceString, ("Unknown Command/Key")) Or (ResponceString = ("ERROR")) Then
                MsgBox(ResponceString, vbCritical, ResponceString)
                Exit Sub
            End If
            ' AVC_command is set only after a successful reply, so an error reply leaves its
            ' earlier value unchanged.
            Mod2_PollAVC5000Commands.AVC_command = ("bleConfig1=")
            ' This tooltip goes on btn_aoPoll, not on a button named for bleConfig1.
            frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, ResponceString)
            ResponceString = ResponceString.split("="c)
            ResponceString = Trim(ResponceString(1))
            Dim c As Char = ","c
            Dim RxArg() As String = ResponceString.Split(c)

            'save data to public variables
            Mod1_AVCPublicVars.BTTagNumber = RxArg(0)
            ' The assignments run in order. If a later index is missing, the earlier fields stay
            ' updated, and the exception is handled below rather than raised to the caller.
            Mod1_AVCPublicVars.bleEnabled = RxArg(1)
            Mod1_AVCPublicVars.bleConfigured = RxArg(2)
            Mod1_AVCPublicVars.bleRequestsTimeout = RxArg(3)
            Mod1_AVCPublicVars.resetBluetoothTimeout = RxArg(4)

        Catch ex As Exception
            ' With DebugModeFlag set, the full exception is shown, and the user can choose to end
            ' the application.
            If Mod1_PublicVars.DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                Mod1_PublicVars.MessageResponse = MsgBox("Force EXIT?", vbYesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ' This flag is set before Application.Exit, and End then stops the process at
                    ' once, so no code after this line in the routine runs.
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            ' DebugModeVFlag is checked on its own, so both debug flags can show messages for the
            ' same exception. If neither flag is set, the exception is swallowed and the routine
            ' simply returns.
            If Mod1_PublicVars.DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

End Module
