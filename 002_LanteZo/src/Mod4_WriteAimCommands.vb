''' <summary>
''' Sends write commands for a group of Aim keys through frmCommunications.PollData and records what
''' the device echoes back. Each command is built as "Key=value" from the shared v1, or from v1, v2
''' and v3 for the totalizer, so callers must set those values before calling. Every method follows
''' the same path: raise process priority, poll, copy the raw reply into ResponceString, then either
''' show a critical box or put the reply on its button's tooltip and store the first comma field
''' after "=" in the matching AccuNet variable. Each method catches its own exceptions and reports
''' them only when debug flags are set.
''' </summary>
Module Mod4_WriteAimCommands

	''' <summary>
	''' Writes v1 as the AimAccunetId value and stores the first echoed field in AccuNetId; the
	''' other methods below repeat this same sequence for other keys.
	''' </summary>
	Public Sub WriteAimAccunetId()

		'Set the current process variables such that we run as quickly as possible.
		Try
			' Raises the whole process to High priority. The method does not restore it, so it
			' stays in effect after the method returns.
			Dim thisProcessToSetPriority As Process = Process.GetCurrentProcess()
			thisProcessToSetPriority.PriorityClass = ProcessPriorityClass.High

			Dim ResponceAimAccunetIdS As Object

			' PollData receives the key name and the full "Key=value" command. Its reply is a
			' late-bound Object, so the string calls below are resolved at run time.
			ResponceAimAccunetIdS = frmCommunications.PollData("AimAccunetId", "AimAccunetId=" & v1)

			' The raw reply is copied to the shared ResponceString before any checks, so it holds
			' error replies too. Every method in this module overwrites it.
			ResponceString = ResponceAimAccunetIdS

			' A reply that contains "Unknown Command/Key" or equals exactly "ERROR" counts as
			' rejected. The reply is then both the text and the title of the box, and AccuNetId
			' keeps its previous value.
			If InStr(ResponceAimAccunetIdS, "Unknown Command/Key") Or ResponceAimAccunetIdS = "ERROR" Then
				MsgBox(ResponceAimAccunetIdS, MsgBoxStyle.Critical, ResponceAimAccunetIdS)

			Else
				' The full unparsed reply becomes the button's tooltip, so hovering shows the last
				' answer from the device.
				frmCommunications.ToolTip1.SetToolTip(frmCommunications.btnAimAccunetId, ResponceAimAccunetIdS)

				' Example: the reply "AimAccunetId=12,34" splits on "=" into "AimAccunetId" and
				' "12,34", and element 1 trimmed gives "12,34". A reply with no "=" has no element
				' 1, so the index throws and the Catch below handles it.
				ResponceAimAccunetIdS = ResponceAimAccunetIdS.split("="c)
				ResponceAimAccunetIdS = Trim(ResponceAimAccunetIdS(1))

				Dim splitter As Char = ","
				Dim arr As String() = ResponceAimAccunetIdS.Split(splitter)

				' Only the first comma field is kept, so "12,34" gives arr(0) = "12". Without a
				' comma, arr(0) is the whole trimmed value.
				AccuNetId = arr(0)

			End If

		Catch ex As Exception
			' With DebugModeFlag set, the full exception is shown and the user may force an exit.
			' Yes sets ForceCloseFromMainUI before Application.Exit, and End then stops the
			' process immediately.
			If DebugModeFlag = True Then
				MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
				MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
				If MessageResponse = MsgBoxResult.Yes Then
					ForceCloseFromMainUI = True
					Application.Exit()
					End
				End If
			End If

			' DebugModeVFlag is checked separately, so the message and the stack trace appear in
			' their own boxes even when DebugModeFlag is off. With neither flag set, the exception
			' is swallowed silently.
			If DebugModeVFlag = True Then MsgBox(ex.Message)
			If DebugModeVFlag = True Then MsgBox(ex.StackTrace)
		End Try


	End Sub

	''' <summary>
	''' Same sequence as WriteAimAccunetId for the AimVarOut key, with btnAimVarOut as the tooltip
	''' target and AccuNetVarOut as the result.
	''' </summary>
	Public Sub WiteAimVarOut()
		'Set the current process variables such that we run as quickly as possible.
		Try
			Dim thisProcessToSetPriority As Process = Process.GetCurrentProcess()
			thisProcessToSetPriority.PriorityClass = ProcessPriorityClass.High

			Dim ResponceMotAimVarOut As Object

			ResponceMotAimVarOut = frmCommunications.PollData("AimVarOut", "AimVarOut=" & v1)

			ResponceString = ResponceMotAimVarOut

			If InStr(ResponceMotAimVarOut, "Unknown Command/Key") Or ResponceMotAimVarOut = "ERROR" Then
				MsgBox(ResponceMotAimVarOut, MsgBoxStyle.Critical, ResponceMotAimVarOut)

			Else
				frmCommunications.ToolTip1.SetToolTip(frmCommunications.btnAimVarOut, ResponceMotAimVarOut)

				ResponceMotAimVarOut = ResponceMotAimVarOut.split("="c)
				ResponceMotAimVarOut = Trim(ResponceMotAimVarOut(1))

				Dim splitter As Char = ","
				Dim arr As String() = ResponceMotAimVarOut.Split(splitter)

				AccuNetVarOut = arr(0)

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

			If DebugModeVFlag = True Then MsgBox(ex.Message)
			If DebugModeVFlag = True Then MsgBox(ex.StackTrace)
		End Try


	End Sub

	''' <summary>
	''' Unlike the other methods, sends three values joined by commas, e.g. "AimTotalizer=a,b,c".
	''' </summary>
	Public Sub WriteAimTotalizer()
		'Set the current process variables such that we run as quickly as possible.
		Try
			Dim thisProcessToSetPriority As Process = Process.GetCurrentProcess()
			thisProcessToSetPriority.PriorityClass = ProcessPriorityClass.High

			Dim ResponceftAimTotalizer As Object

			ResponceftAimTotalizer = frmCommunications.PollData("AimTotalizer", "AimTotalizer=" & v1 & "," & v2 & "," & v3)

			ResponceString = ResponceftAimTotalizer

			If InStr(ResponceftAimTotalizer, "Unknown Command/Key") Or ResponceftAimTotalizer = "ERROR" Then
				MsgBox(ResponceftAimTotalizer, MsgBoxStyle.Critical, ResponceftAimTotalizer)

			Else
				frmCommunications.ToolTip1.SetToolTip(frmCommunications.btnAimTotalizer, ResponceftAimTotalizer)

				ResponceftAimTotalizer = ResponceftAimTotalizer.split("="c)
				ResponceftAimTotalizer = Trim(ResponceftAimTotalizer(1))

				Dim splitter As Char = ","
				Dim arr As String() = ResponceftAimTotalizer.Split(splitter)

				' Only the first field of the echoed totalizer reply is stored; any remaining
				' fields are discarded.
				AccuNetTotalizerTotal = arr(0)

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

			If DebugModeVFlag = True Then MsgBox(ex.Message)
			If DebugModeVFlag = True Then MsgBox(ex.StackTrace)
		End Try


	End Sub


	''' <summary>
	''' Same sequence for AimFlshCnt; the tooltip goes on btnAimFlshCnt and the first field goes to
	''' AccuNetFlshCnt.
	''' </summary>
	Public Sub WriteAimFlshCnt()
		'Set the current process variables such that we run as quickly as possible.
		Try
			Dim thisProcessToSetPriority As Process = Process.GetCurrentProcess()
			thisProcessToSetPriority.PriorityClass = ProcessPriorityClass.High

			Dim ResponceftAimFlshCnt As Object

			ResponceftAimFlshCnt = frmCommunications.PollData("AimFlshCnt", "AimFlshCnt=" & v1)

			ResponceString = ResponceftAimFlshCnt

			If InStr(ResponceftAimFlshCnt, "Unknown Command/Key") Or ResponceftAimFlshCnt = "ERROR" Then
				MsgBox(ResponceftAimFlshCnt, MsgBoxStyle.Critical, ResponceftAimFlshCnt)

			Else
				frmCommunications.ToolTip1.SetToolTip(frmCommunications.btnAimFlshCnt, ResponceftAimFlshCnt)

				ResponceftAimFlshCnt = ResponceftAimFlshCnt.split("="c)
				ResponceftAimFlshCnt = Trim(ResponceftAimFlshCnt(1))

				Dim splitter As Char = ","
				Dim arr As String() = ResponceftAimFlshCnt.Split(splitter)

				AccuNetFlshCnt = arr(0)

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

			If DebugModeVFlag = True Then MsgBox(ex.Message)
			If DebugModeVFlag = True Then MsgBox(ex.StackTrace)
		End Try


	End Sub
	''' <summary>
	''' Same sequence for AimEsn; the tooltip goes on btnAimEsn and the first field goes to
	''' AccuNetEsn.
	''' </summary>
	Public Sub WriteAimEsn()
		'Set the current process variables such that we run as quickly as possible.
		Try
			Dim thisProcessToSetPriority As Process = Process.GetCurrentProcess()
			thisProcessToSetPriority.PriorityClass = ProcessPriorityClass.High

			Dim ResponceftAimEsn As Object

			ResponceftAimEsn = frmCommunications.PollData("AimEsn", "AimEsn=" & v1)

			ResponceString = ResponceftAimEsn

			If InStr(ResponceftAimEsn, "Unknown Command/Key") Or ResponceftAimEsn = "ERROR" Then
				MsgBox(ResponceftAimEsn, MsgBoxStyle.Critical, ResponceftAimEsn)

			Else
				frmCommunications.ToolTip1.SetToolTip(frmCommunications.btnAimEsn, ResponceftAimEsn)

				ResponceftAimEsn = ResponceftAimEsn.split("="c)
				ResponceftAimEsn = Trim(ResponceftAimEsn(1))

				Dim splitter As Char = ","
				Dim arr As String() = ResponceftAimEsn.Split(splitter)

				AccuNetEsn = arr(0)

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

			If DebugModeVFlag = True Then MsgBox(ex.Message)
			If DebugModeVFlag = True Then MsgBox(ex.StackTrace)
		End Try

	End Sub


	''' <summary>
	''' Same sequence for AimHostEsn; the tooltip goes on btnAimHostEsn and the first field goes to
	''' AccuNetHostEsn.
	''' </summary>
	Public Sub WriteAimHostEsn()
		'Set the current process variables such that we run as quickly as possible.
		Try
			Dim thisProcessToSetPriority As Process = Process.GetCurrentProcess()
			thisProcessToSetPriority.PriorityClass = ProcessPriorityClass.High

			Dim ResponceftAimHostEsn As Object

			ResponceftAimHostEsn = frmCommunications.PollData("AimHostEsn", "AimHostEsn=" & v1)

			ResponceString = ResponceftAimHostEsn

			If InStr(ResponceftAimHostEsn, "Unknown Command/Key") Or ResponceftAimHostEsn = "ERROR" Then
				MsgBox(ResponceftAimHostEsn, MsgBoxStyle.Critical, ResponceftAimHostEsn)

			Else
				frmCommunications.ToolTip1.SetToolTip(frmCommunications.btnAimHostEsn, ResponceftAimHostEsn)

				ResponceftAimHostEsn = ResponceftAimHostEsn.split("="c)
				ResponceftAimHostEsn = Trim(ResponceftAimHostEsn(1))

				Dim splitter As Char = ","
				Dim arr As String() = ResponceftAimHostEsn.Split(splitter)

				AccuNetHostEsn = arr(0)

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

			If DebugModeVFlag = True Then MsgBox(ex.Message)
			If DebugModeVFlag = True Then MsgBox(ex.StackTrace)
		End Try


	End Sub

	''' <summary>
	''' Same sequence for AimName, with the result in AccuNetName. Because the reply is split on
	''' commas, a name containing a comma is stored only up to its first comma.
	''' </summary>
	Public Sub WriteAimName()
		'Set the current process variables such that we run as quickly as possible.
		Try
			Dim thisProcessToSetPriority As Process = Process.GetCurrentProcess()
			thisProcessToSetPriority.PriorityClass = ProcessPriorityClass.High

			Dim ResponceftAimName As Object

			ResponceftAimName = frmCommunications.PollData("AimName", "AimName=" & v1)

			ResponceString = ResponceftAimName

			If InStr(ResponceftAimName, "Unknown Command/Key") Or ResponceftAimName = "ERROR" Then
				MsgBox(ResponceftAimName, MsgBoxStyle.Critical, ResponceftAimName)

			Else
				frmCommunications.ToolTip1.SetToolTip(frmCommunications.btnAimName, ResponceftAimName)

				ResponceftAimName = ResponceftAimName.split("="c)
				ResponceftAimName = Trim(ResponceftAimName(1))

				Dim splitter As Char = ","
				Dim arr As String() = ResponceftAimName.Split(splitter)

				AccuNetName = arr(0)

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

			If DebugModeVFlag = True Then MsgBox(ex.Message)
			If DebugModeVFlag = True Then MsgBox(ex.StackTrace)
		End Try


	End Sub


End Module
