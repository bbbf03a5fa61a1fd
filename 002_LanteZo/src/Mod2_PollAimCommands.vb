''' <summary>
''' Polls a connected board for single named values and copies each reply into shared globals. Each
''' routine follows the same path: check AccunetBoardStatus, raise the process priority, pass a pair
''' of strings to frmCommunications.PollData, store the raw reply in ResponceString, then either
''' show an error box or put the reply on the matching button's tooltip and parse it. Parsing keeps
''' the text after the first '=' and splits it into comma fields. A reply naming an unknown command,
''' or equal to "ERROR", is only reported, and its target globals keep their earlier values.
''' Exceptions are caught in place and surface only when a debug flag is set.
''' </summary>
Module Mod2_PollAimCommands
    ''' <summary>
    ''' Reads two comma fields. The first is stored as a Double in AccuNetTotalFlowCfm and as text
    ''' in AccuNetSum1, and the second is stored as text in AccuNetSum2.
    ''' </summary>
    Public Sub AimSum()
        ' When AccunetBoardStatus is False the routine does nothing: it sends no poll, leaves the
        ' priority unchanged, and every global keeps its old value.
        If (AccunetBoardStatus) Then
            Try
                Dim p As Process = Process.GetCurrentProcess()
                ' PriorityClass belongs to the whole process, not to this call, so it is still
                ' High after the routine returns. It is set before polling, so the wait inside
                ' PollData already runs at that priority.
                p.PriorityClass = ProcessPriorityClass.High
                Dim sResonse = frmCommunications.PollData("AimSum", "AimSum=")
                ' ResponceString is written before the error check, so it holds the latest reply
                ' even when that reply is an error.
                ResponceString = sResonse
                ' InStr returns 0 when the text is absent and its 1-based position otherwise. The
                ' non-short-circuit Or combines that Integer with the Boolean comparison, and any
                ' nonzero result counts as True. For "Unknown Command/Key" InStr gives 1 and the
                ' box shows. For "AimSum=12.5,7" InStr gives 0 and the comparison is False, so the
                ' reply is parsed.
                If InStr(sResonse, "Unknown Command/Key") Or sResonse = "ERROR" Then
                    ' The reply is used as both the text and the title of the box, and nothing is
                    ' parsed or assigned on this branch.
                    MsgBox(sResonse, MsgBoxStyle.Critical, sResonse)
                Else
                    ' The tooltip receives the whole raw reply, key and '=' included, so hovering
                    ' the button shows exactly what the board sent.
                    frmCommunications.ToolTip1.SetToolTip(frmCommunications.btnAimSum, sResonse)
                    ' Only the text between the first and second '=' is kept. "AimSum= 12.5,7"
                    ' gives " 12.5,7", which Trim turns into "12.5,7" and Split into {"12.5","7"}.
                    ' A reply with no '=' throws at index 1, and the Catch below handles it.
                    Dim sString As String() = Trim(sResonse.split("="c)(1)).Split(","c)
                    ' Double.Parse throws on non-numeric text. The exception is caught below, and nothing
                    ' after this line is assigned.
                    AccuNetTotalFlowCfm = Double.Parse(sString(0), System.Globalization.CultureInfo.InvariantCulture)
                    AccuNetSum1 = sString(0)
                    ' Trim runs before the comma split, so spaces after a comma survive:
                    ' "AimSum=1, 2" stores " 2". With a one-field reply such as "AimSum=12.5",
                    ' index 1 throws after AccuNetTotalFlowCfm and AccuNetSum1 are already
                    ' updated, and AccuNetSum2 keeps its previous value.
                    AccuNetSum2 = sString(1)
                End If
            Catch ex As Exception
                ' With DebugModeFlag set, the full exception text is shown first and the user may
                ' then end the program.
                If DebugModeFlag Then
                    MsgBox(ex.ToString, vbExclamation, "ERROR")
                    ' MessageResponse is a shared global, so this prompt overwrites whatever it
                    ' held before.
                    MessageResponse = MsgBox("Force EXIT?", vbYesNo, "OOPS! Something went wrong")
                    If MessageResponse = vbYes Then
                        ' The flag is set before the exit starts, so it is already True while
                        ' Application.Exit closes the forms.
                        ForceCloseFromMainUI = True
                        ' Application.Exit asks the open forms to close and then returns, and the
                        ' End statement after it stops the program at once, so nothing else in
                        ' this routine runs.
                        Application.Exit()
                        End
                    End If
                End If
                ' DebugModeVFlag is checked on its own. With both flags set and the exit declined,
                ' the message and stack trace follow in two more boxes. With neither flag set, the
                ' exception is swallowed and the caller gets no sign of failure.
                If DebugModeVFlag Then
                    MsgBox(ex.Message)
                    MsgBox(ex.StackTrace)
                End If
            End Try
        End If
    End Sub
    Public Sub AimAccunetId()
        If (AccunetBoardStatus) Then
            Try
                Dim p As Process = Process.GetCurrentProcess()
                p.PriorityClass = ProcessPriorityClass.High
                ' PollData receives the command name and the same name followed by '=', the
                ' pattern every single-value routine in this module uses.
                Dim sResonse = frmCommunications.PollData("AimAccunetId", "AimAccunetId=")
                ResponceString = sResonse
                If InStr(sResonse, "Unknown Command/Key") Or sResonse = "ERROR" Then
                    MsgBox(sResonse, MsgBoxStyle.Critical, sResonse)
                Else
                    frmCommunications.ToolTip1.SetToolTip(frmCommunications.btnAimAccunetId, sResonse)
                    Dim sString As String() = Trim(sResonse.split("="c)(1)).Split(","c)
                    ' Only the first comma field is kept: "AimAccunetId=17,x" stores "17", and any
                    ' further fields are ignored.
                    AccuNetId = sString(0)
                End If
            Catch ex As Exception
                If DebugModeFlag Then
                    MsgBox(ex.ToString, vbExclamation, "ERROR")
                    MessageResponse = MsgBox("Force EXIT?", vbYesNo, "OOPS! Something went wrong")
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
        End If
    End Sub
    Public Sub AimCpuId()
        If (AccunetBoardStatus) Then
            Try
                Dim p As Process = Process.GetCurrentProcess()
                p.PriorityClass = ProcessPriorityClass.High
                ' As with the other single-value routines, PollData's result is used directly as a
                ' string with no timeout or retry handling here.
                Dim sResonse = frmCommunications.PollData("AimCpuId", "AimCpuId=")
                ResponceString = sResonse
                If InStr(sResonse, "Unknown Command/Key") Or sResonse = "ERROR" Then
                    MsgBox(sResonse, MsgBoxStyle.Critical, sResonse)
                Else
                    frmCommunications.ToolTip1.SetToolTip(frmCommunications.btnAimCpuId, sResonse)
                    Dim sString As String() = Trim(sResonse.split("="c)(1)).Split(","c)
                    ' The first field is assigned as text taken from the trimmed value: "AimCpuId=
                    ' A,B" stores "A".
                    AccuNetCpuId = sString(0)
                End If
            Catch ex As Exception
                If DebugModeFlag Then
                    MsgBox(ex.ToString, vbExclamation, "ERROR")
                    MessageResponse = MsgBox("Force EXIT?", vbYesNo, "OOPS! Something went wrong")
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
        End If
    End Sub
    Public Sub AimVersion()
        If (AccunetBoardStatus) Then
            Try
                Dim p As Process = Process.GetCurrentProcess()
                p.PriorityClass = ProcessPriorityClass.High
                ' The routine depends on AccunetBoardStatus being True before it is called;
                ' otherwise the previous AccuNetVersion remains in place.
                Dim sResonse = frmCommunications.PollData("AimVersion", "AimVersion=")
                ResponceString = sResonse
                If InStr(sResonse, "Unknown Command/Key") Or sResonse = "ERROR" Then
                    MsgBox(sResonse, MsgBoxStyle.Critical, sResonse)
                Else
                    frmCommunications.ToolTip1.SetToolTip(frmCommunications.btnAimVersion, sResonse)
                    Dim sString As String() = Trim(sResonse.split("="c)(1)).Split(","c)
                    ' A version reply that itself contains a comma is cut at that comma:
                    ' "AimVersion=1,2" stores only "1".
                    AccuNetVersion = sString(0)
                End If
            Catch ex As Exception
                If DebugModeFlag Then
                    MsgBox(ex.ToString, vbExclamation, "ERROR")
                    MessageResponse = MsgBox("Force EXIT?", vbYesNo, "OOPS! Something went wrong")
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
        End If
    End Sub
    Public Sub AimVarOut()
        If (AccunetBoardStatus) Then
            Try
                Dim p As Process = Process.GetCurrentProcess()
                p.PriorityClass = ProcessPriorityClass.High
                ' The reply for this key follows the same "key=value" form the split below relies
                ' on.
                Dim sResonse = frmCommunications.PollData("AimVarOut", "AimVarOut=")
                ResponceString = sResonse
                If InStr(sResonse, "Unknown Command/Key") Or sResonse = "ERROR" Then
                    MsgBox(sResonse, MsgBoxStyle.Critical, sResonse)
                Else
                    frmCommunications.ToolTip1.SetToolTip(frmCommunications.btnAimVarOut, sResonse)
                    Dim sString As String() = Trim(sResonse.split("="c)(1)).Split(","c)
                    ' Only the first comma field reaches AccuNetVarOut, and later fields are
                    ' dropped.
                    AccuNetVarOut = sString(0)
                End If
            Catch ex As Exception
                If DebugModeFlag Then
                    MsgBox(ex.ToString, vbExclamation, "ERROR")
                    MessageResponse = MsgBox("Force EXIT?", vbYesNo, "OOPS! Something went wrong")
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
        End If
    End Sub
    Public Sub AimNodeMap()
        If (AccunetBoardStatus) Then
            Try
                Dim p As Process = Process.GetCurrentProcess()
                p.PriorityClass = ProcessPriorityClass.High
                Dim sResonse = frmCommunications.PollData("AimNodeMap", "AimNodeMap=")
                ResponceString = sResonse
                If InStr(sResonse, "Unknown Command/Key") Or sResonse = "ERROR" Then
                    MsgBox(sResonse, MsgBoxStyle.Critical, sResonse)
                Else
                    frmCommunications.ToolTip1.SetToolTip(frmCommunications.btnAimNodeMap, sResonse)
                    ' This reply needs at least three comma fields, because indexes 0, 1 and 2 are
                    ' read below.
                    Dim sString As String() = Trim(sResonse.split("="c)(1)).Split(","c)
                    ' Fields are copied in order, so a short reply fails partway. "AimNodeMap=a,b"
                    ' sets AccuNetNodeMap1, 2 and 3 and then throws at index 2, leaving
                    ' AccuNetNodeMap4 unchanged.
                    AccuNetNodeMap1 = sString(0)
                    AccuNetNodeMap2 = sString(0)
                    ' AccuNetNodeMap3 takes the second field and AccuNetNodeMap4 the third, each
                    ' keeping any space that followed its comma.
                    AccuNetNodeMap3 = sString(1)
                    AccuNetNodeMap4 = sString(2)
                End If
            Catch ex As Exception
                If DebugModeFlag Then
                    MsgBox(ex.ToString, vbExclamation, "ERROR")
                    MessageResponse = MsgBox("Force EXIT?", vbYesNo, "OOPS! Something went wrong")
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
        End If
    End Sub
    Public Sub AimTotalizer()
        If (AccunetBoardStatus) Then
            Try
                Dim p As Process = Process.GetCurrentProcess()
                p.PriorityClass = ProcessPriorityClass.High
                Dim sResonse = frmCommunications.PollData("AimTotalizer", "AimTotalizer=")
                ResponceString = sResonse
                If InStr(sResonse, "Unknown Command/Key") Or sResonse = "ERROR" Then
                    MsgBox(sResonse, MsgBoxStyle.Critical, sResonse)
                Else
                    frmCommunications.ToolTip1.SetToolTip(frmCommunications.btnAimTotalizer, sResonse)
                    Dim sString As String() = Trim(sResonse.split("="c)(1)).Split(","c)
                    ' The comma split runs before parsing, and InvariantCulture treats '.' as the
                    ' decimal point in every locale. So "AimTotalizer=1,234.5" parses only "1" and
                    ' stores 1.0, while "AimTotalizer=1234.5" stores 1234.5.
                    AccuNetTotalizerTotal = Double.Parse(sString(0), System.Globalization.CultureInfo.InvariantCulture)
                End If
            Catch ex As Exception
                If DebugModeFlag Then
                    MsgBox(ex.ToString, vbExclamation, "ERROR")
                    MessageResponse = MsgBox("Force EXIT?", vbYesNo, "OOPS! Something went wrong")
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
        End If
    End Sub
    Public Sub AimFlDirty()
        If (AccunetBoardStatus) Then
            Try
                Dim p As Process = Process.GetCurrentProcess()
                p.PriorityClass = ProcessPriorityClass.High
                Dim sResonse = frmCommunications.PollData("AimFlDirty", "AimFlDirty=")
                ResponceString = sResonse
                If InStr(sResonse, "Unknown Command/Key") Or sResonse = "ERROR" Then
                    MsgBox(sResonse, MsgBoxStyle.Critical, sResonse)
                Else
                    frmCommunications.ToolTip1.SetToolTip(frmCommunications.btnAimFlDirty, sResonse)
                    Dim sString As String() = Trim(sResonse.split("="c)(1)).Split(","c)
                    ' AccuNetFlDirty gets the first field as text, and later fields are ignored.
                    AccuNetFlDirty = sString(0)
                End If
            Catch ex As Exception
                If DebugModeFlag Then
                    MsgBox(ex.ToString, vbExclamation, "ERROR")
                    MessageResponse = MsgBox("Force EXIT?", vbYesNo, "OOPS! Something went wrong")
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
        End If
    End Sub
    ''' <summary>
    ''' The first comma field must be numeric. Double.Parse throws otherwise, and AccuNetFlshCnt keeps its
    ''' previous value.
    ''' </summary>
    Public Sub AimFlshCnt()
        If (AccunetBoardStatus) Then
            Try
                Dim p As Process = Process.GetCurrentProcess()
                p.PriorityClass = ProcessPriorityClass.High
                Dim sResonse = frmCommunications.PollData("AimFlshCnt", "AimFlshCnt=")
                ResponceString = sResonse
                If InStr(sResonse, "Unknown Command/Key") Or sResonse = "ERROR" Then
                    MsgBox(sResonse, MsgBoxStyle.Critical, sResonse)
                Else
                    frmCommunications.ToolTip1.SetToolTip(frmCommunications.btnAimFlshCnt, sResonse)
                    Dim sString As String() = Trim(sResonse.split("="c)(1)).Split(","c)
                    ' "AimFlshCnt=42" stores 42.0, and "AimFlshCnt= 42 ,x" also works, since
                    ' Double.Parse allows leading and trailing white space.
                    AccuNetFlshCnt = Double.Parse(sString(0), System.Globalization.CultureInfo.InvariantCulture)
                End If
            Catch ex As Exception
                If DebugModeFlag Then
                    MsgBox(ex.ToString, vbExclamation, "ERROR")
                    MessageResponse = MsgBox("Force EXIT?", vbYesNo, "OOPS! Something went wrong")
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
        End If
    End Sub
    Public Sub AimCpuType()
        If (AccunetBoardStatus) Then
            Try
                Dim p As Process = Process.GetCurrentProcess()
                p.PriorityClass = ProcessPriorityClass.High
                Dim sResonse = frmCommunications.PollData("AimCpuType", "AimCpuType=")
                ResponceString = sResonse
                If InStr(sResonse, "Unknown Command/Key") Or sResonse = "ERROR" Then
                    MsgBox(sResonse, MsgBoxStyle.Critical, sResonse)
                Else
                    frmCommunications.ToolTip1.SetToolTip(frmCommunications.btnAimCpuType, sResonse)
                    Dim sString As String() = Trim(sResonse.split("="c)(1)).Split(","c)
                    ' Same single-field rule: "AimCpuType=X,Y" stores "X".
                    AccuNetCpuType = sString(0)
                End If
            Catch ex As Exception
                If DebugModeFlag Then
                    MsgBox(ex.ToString, vbExclamation, "ERROR")
                    MessageResponse = MsgBox("Force EXIT?", vbYesNo, "OOPS! Something went wrong")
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
        End If
    End Sub
    Public Sub AimEsn()
        If (AccunetBoardStatus) Then
            Try
                Dim p As Process = Process.GetCurrentProcess()
                p.PriorityClass = ProcessPriorityClass.High
                ' The reply must contain '=' for the split below; a bare value with no key throws,
                ' and the Catch handles it.
                Dim sResonse = frmCommunications.PollData("AimEsn", "AimEsn=")
                ResponceString = sResonse
                If InStr(sResonse, "Unknown Command/Key") Or sResonse = "ERROR" Then
                    MsgBox(sResonse, MsgBoxStyle.Critical, sResonse)
                Else
                    frmCommunications.ToolTip1.SetToolTip(frmCommunications.btnAimEsn, sResonse)
                    Dim sString As String() = Trim(sResonse.split("="c)(1)).Split(","c)
                    ' AccuNetEsn gets the first field; Trim removes spaces only around the whole
                    ' value, not around each field.
                    AccuNetEsn = sString(0)
                End If
            Catch ex As Exception
                If DebugModeFlag Then
                    MsgBox(ex.ToString, vbExclamation, "ERROR")
                    MessageResponse = MsgBox("Force EXIT?", vbYesNo, "OOPS! Something went wrong")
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
        End If
    End Sub

    Public Sub AimHostEsn()
        If (AccunetBoardStatus) Then
            Try
                Dim p As Process = Process.GetCurrentProcess()
                p.PriorityClass = ProcessPriorityClass.High
                Dim sResonse = frmCommunications.PollData("AimHostEsn", "AimHostEsn=")
                ResponceString = sResonse
                If InStr(sResonse, "Unknown Command/Key") Or sResonse = "ERROR" Then
                    MsgBox(sResonse, MsgBoxStyle.Critical, sResonse)
                Else
                    frmCommunications.ToolTip1.SetToolTip(frmCommunications.btnAimHostEsn, sResonse)
                    Dim sString As String() = Trim(sResonse.split("="c)(1)).Split(","c)
                    ' AccuNetHostEsn takes the first comma field of the trimmed value, in the same
                    ' way AimEsn fills AccuNetEsn.
                    AccuNetHostEsn = sString(0)
                End If
            Catch ex As Exception
                If DebugModeFlag Then
                    MsgBox(ex.ToString, vbExclamation, "ERROR")
                    MessageResponse = MsgBox("Force EXIT?", vbYesNo, "OOPS! Something went wrong")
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
        End If
    End Sub
    Public Sub AimName()
        If (AccunetBoardStatus) Then
            Try
                Dim p As Process = Process.GetCurrentProcess()
                p.PriorityClass = ProcessPriorityClass.High
                Dim sResonse = frmCommunications.PollData("AimName", "AimName=")
                ResponceString = sResonse
                If InStr(sResonse, "Unknown Command/Key") Or sResonse = "ERROR" Then
                    MsgBox(sResonse, MsgBoxStyle.Critical, sResonse)
                Else
                    frmCommunications.ToolTip1.SetToolTip(frmCommunications.btnAimName, sResonse)
                    Dim sString As String() = Trim(sResonse.split("="c)(1)).Split(","c)
                    ' A name containing a comma is cut at that comma: "AimName=Pump 1, north"
                    ' stores "Pump 1".
                    AccuNetName = sString(0)
                End If
            Catch ex As Exception
                If DebugModeFlag Then
                    MsgBox(ex.ToString, vbExclamation, "ERROR")
                    MessageResponse = MsgBox("Force EXIT?", vbYesNo, "OOPS! Something went wrong")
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
        End If
    End Sub
    Public Sub AimFlshRest()
        If (AccunetBoardStatus) Then
            Try
                Dim p As Process = Process.GetCurrentProcess()
                p.PriorityClass = ProcessPriorityClass.High
                Dim sResonse = frmCommunications.PollData("AimFlshRest", "AimFlshRest=")
                ResponceString = sResonse
                If InStr(sResonse, "Unknown Command/Key") Or sResonse = "ERROR" Then
                    MsgBox(sResonse, MsgBoxStyle.Critical, sResonse)
                Else
                    ' No global is filled from this reply. ResponceString and the tooltip are its
                    ' only visible results.
                    frmCommunications.ToolTip1.SetToolTip(frmCommunications.btnAimFlshRest, sResonse)
                    Dim sString As String() = Trim(sResonse.split("="c)(1)).Split(","c)
                End If
            Catch ex As Exception
                If DebugModeFlag Then
                    MsgBox(ex.ToString, vbExclamation, "ERROR")
                    MessageResponse = MsgBox("Force EXIT?", vbYesNo, "OOPS! Something went wrong")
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
        End If
    End Sub
    Public Sub AimFlshWrite()
        If (AccunetBoardStatus) Then
            Try
                Dim p As Process = Process.GetCurrentProcess()
                p.PriorityClass = ProcessPriorityClass.High
                Dim sResonse = frmCommunications.PollData("AimFlshWrite", "AimFlshWrite=")
                ResponceString = sResonse
                If InStr(sResonse, "Unknown Command/Key") Or sResonse = "ERROR" Then
                    MsgBox(sResonse, MsgBoxStyle.Critical, sResonse)
                Else
                    ' As with AimFlshRest, the reply is only checked and shown on the tooltip, and
                    ' no value is taken from it.
                    frmCommunications.ToolTip1.SetToolTip(frmCommunications.btnAimFlshWrite, sResonse)
                    Dim sString As String() = Trim(sResonse.split("="c)(1)).Split(","c)
                End If
            Catch ex As Exception
                If DebugModeFlag Then
                    MsgBox(ex.ToString, vbExclamation, "ERROR")
                    MessageResponse = MsgBox("Force EXIT?", vbYesNo, "OOPS! Something went wrong")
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
        End If
    End Sub
    Public Sub AimFlshDflt()
        If (AccunetBoardStatus) Then
            Try
                Dim p As Process = Process.GetCurrentProcess()
                p.PriorityClass = ProcessPriorityClass.High
                Dim sResonse = frmCommunications.PollData("AimFlshDflt", "AimFlshDflt=")
                ResponceString = sResonse
                If InStr(sResonse, "Unknown Command/Key") Or sResonse = "ERROR" Then
                    MsgBox(sResonse, MsgBoxStyle.Critical, sResonse)
                Else
                    ' The reply is checked and shown on the tooltip only, and none of its fields
                    ' is stored.
                    frmCommunications.ToolTip1.SetToolTip(frmCommunications.btnAimFlshDflt, sResonse)
                    Dim sString As String() = Trim(sResonse.split("="c)(1)).Split(","c)
                End If
            Catch ex As Exception
                If DebugModeFlag Then
                    MsgBox(ex.ToString, vbExclamation, "ERROR")
                    MessageResponse = MsgBox("Force EXIT?", vbYesNo, "OOPS! Something went wrong")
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
        End If
    End Sub

    Public Sub AimTotalizerList()
        If (AccunetBoardStatus) Then
            Try
                Dim p As Process = Process.GetCurrentProcess()
                p.PriorityClass = ProcessPriorityClass.High

                ' The tooltip and AimTotalizerListing are cleared before polling, so after an
                ' error reply or an exception neither still shows an earlier listing.
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btnAimTotalizerList, "")
                AimTotalizerListing = ""
                ' RequestAimTotalizerList is raised before PollData is called, so it is already
                ' True for the whole poll.
                RequestAimTotalizerList = True
                ' Unlike the single-value routines, the two strings are "AimTotalizer= End of
                ' List" and "AimTotalizer=list" instead of a name and that name followed by '='.
                Dim sResonse = frmCommunications.PollData("AimTotalizer= End of List", "AimTotalizer=list")
                ResponceString = sResonse
                If InStr(sResonse, "Unknown Command/Key") Or sResonse = "ERROR" Then
                    MsgBox(sResonse, MsgBoxStyle.Critical, sResonse)
                Else
                    ' The tooltip shows AimTotalizerListing, not the reply, so it holds whatever
                    ' that global contains when PollData returns.
                    frmCommunications.ToolTip1.SetToolTip(frmCommunications.btnAimTotalizerList, AimTotalizerListing)
                    Dim sString As String() = Trim(sResonse.split("="c)(1)).Split(","c)
                End If

                ' The flag is lowered only when USBUserStatus is True. Otherwise, or when an
                ' exception skips this step, RequestAimTotalizerList is still True after the
                ' routine returns.
                If frmCommunications.USBUserStatus = True Then
                    RequestAimTotalizerList = False
                End If
            Catch ex As Exception
                If DebugModeFlag Then
                    MsgBox(ex.ToString, vbExclamation, "ERROR")
                    MessageResponse = MsgBox("Force EXIT?", vbYesNo, "OOPS! Something went wrong")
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
        End If
    End Sub


End Module
