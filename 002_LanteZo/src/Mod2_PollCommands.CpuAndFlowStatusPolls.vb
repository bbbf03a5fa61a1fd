Partial Module Mod2_PollCommands

#Region "Polled Commands are Split Here."

    ''' <summary>
    ''' Each sub here polls one key with the same steps: send it, keep the raw reply, show error
    ''' replies, otherwise show the reply as a tooltip and store the value after "=". Nothing here
    ''' waits on or reads another poll, so they can run in any order.
    ''' </summary>
    Public Sub flowStatus()

        Try

            Dim PR As Process = Process.GetCurrentProcess()

            ' This raises the priority of the whole process, not only this poll. Nothing here sets
            ' it back, so it stays High after the sub returns.
            PR.PriorityClass = ProcessPriorityClass.High

            Dim Responce As Object
            ' The reply is held as Object, so the later Split and indexing calls are late-bound.
            Responce = frmCommunications.PollData("flowStatus", "flowStatus=")

            'to correct weird poll  bug when GPIO is requested immediately following Restore Command
            ResponceString = Responce

            ' InStr gives the match position, or 0 when there is none. Any nonzero position makes
            ' the Or true, so a key anywhere in the reply counts as an error. The "ERROR" test
            ' needs an exact match.
            Dim ErrorTest As Boolean = InStr(Responce, "Unknown Command/Key") Or Responce = "ERROR"
            If ErrorTest Then

                ' The reply is used as both the message and the title.
                MsgBox(Responce, vbCritical, Responce)

            Else

                'Tooltip for each command button
                'Does not apply to ALL commands Request N/A
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_flowStatus, Responce)

                ' This splits on every "=", so index 1 holds only the text between the first and
                ' second "=". A reply with no "=" has no index 1 and throws, which the Catch below
                ' handles.
                Responce = Responce.split("="c)
                ' For example, "adjCfm= 120.5, 98.0 " becomes "120.5, 98.0".
                Responce = Trim(Responce(1))  'Need to trim trailing white spaces

                'Split the string and assign each array element to specified variable.
                Dim Delimiter As Char = ","c
                ' Double.Parse throws on text that is not numeric. The Catch then takes over and
                ' TotalFlowCfm keeps its previous value.
                Dim strSplit2 As String() = Responce.Split(Delimiter)

                'Some variables are changed from string to Integer etc... & some first lettes were changed to 
                'Capitals to match the Hardware.  Additionally, '.Trim' and '.ToUpper' are implemented where necessary. ****
                TotalFlowCfm = Double.Parse(strSplit2(0), System.Globalization.CultureInfo.InvariantCulture)

            End If


        Catch ex As Exception

            ' With neither debug flag set, the exception is swallowed without any message. The
            ' stored value stays as it was before the poll.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString(), MsgBoxStyle.Exclamation, "ERROR")

                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ' The flag is set before Application.Exit so it is already true while forms
                    ' close. End then stops the program even if a form stays open.
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If

            End If

            If DebugModeVFlag = True Then
                MsgBox(ex.Message())
                MsgBox(ex.StackTrace())
            End If

        End Try

    End Sub 'See MainUI or TestMode Form for Description

    Public Sub flshCnt()

        Try

            Dim PR As Process = Process.GetCurrentProcess()

            PR.PriorityClass = ProcessPriorityClass.High

            Dim Responce As Object
            Responce = frmCommunications.PollData("flshCnt", "flshCnt=")

            'to correct weird poll  bug when GPIO is requested immediately following Restore Command
            ResponceString = Responce

            Dim ErrorTest As Boolean = InStr(Responce, "Unknown Command/Key") Or Responce = "ERROR"
            If ErrorTest Then

                MsgBox(Responce, vbCritical, Responce)

            Else

                'Tooltip for each command button
                'Does not apply to ALL commands Request N/A
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_flshCnt, Responce)

                Responce = Responce.split("="c)
                Responce = Trim(Responce(1))  'Need to trim trailing white spaces

                'Split the string and assign each array element to specified variable.
                Dim Delimiter As Char = ","c
                ' Unlike the Double.Parse and CInt polls, Val never throws. It reads digits up to the
                ' first character it cannot use, so "12abc" gives 12 and text with no leading
                ' number gives 0. A bad reply therefore sets FlashCount instead of keeping the old
                ' value.
                Dim strSplit2 As String() = Responce.Split(Delimiter)

                'Some variables are changed from string to Integer etc... & some first lettes were changed to 
                'Capitals to match the Hardware.  Additionally, '.Trim' and '.ToUpper' are implemented where necessary. ****
                FlashCount = Val(strSplit2(0))

            End If


        Catch ex As Exception

            If DebugModeFlag = True Then
                MsgBox(ex.ToString(), MsgBoxStyle.Exclamation, "ERROR")

                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If

            End If

            If DebugModeVFlag = True Then
                MsgBox(ex.Message())
                MsgBox(ex.StackTrace())
            End If

        End Try

    End Sub 'See MainUI or TestMode Form for Description


#End Region ' Polled Commands are Split Here.

#Region "Polled Commands from GearBox -- CPU COMMANDS and R970"

    Public Sub cpuPass()

        Try

            Dim PR As Process = Process.GetCurrentProcess()

            PR.PriorityClass = ProcessPriorityClass.High

            Dim Responce As Object
            Responce = frmCommunications.PollData("cpuPass", "cpuPass=")

            'to correct weird poll  bug when GPIO is requested immediately following Restore Command
            ResponceString = Responce

            Dim ErrorTest As Boolean = InStr(Responce, "Unknown Command/Key") Or Responce = "ERROR"
            If ErrorTest Then

                MsgBox(Responce, vbCritical, Responce)

            Else

                'Tooltip for each command button
                'Does not apply to ALL commands Request N/A
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_cpuPass, Responce)

                Responce = Responce.split("="c)
                Responce = Trim(Responce(1))  'Need to trim trailing white spaces

                'Split the string and assign each array element to specified variable.
                Dim Delimiter As Char = ","c
                ' The password is kept as text, so leading zeros and letters survive. Only the
                ' first comma field is kept.
                Dim strSplit2 As String() = Responce.Split(Delimiter)

                'Some variables are changed from string to Integer etc... & some first lettes were changed to 
                'Capitals to match the Hardware.  Additionally, '.Trim' and '.ToUpper' are implemented where necessary. ****
                CpuPassword = strSplit2(0)


            End If


        Catch ex As Exception

            If DebugModeFlag = True Then
                MsgBox(ex.ToString(), MsgBoxStyle.Exclamation, "ERROR")

                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If

            End If

            If DebugModeVFlag = True Then
                MsgBox(ex.Message())
                MsgBox(ex.StackTrace())
            End If

        End Try

    End Sub 'See MainUI or TestMode Form for Description

    Public Sub cpuType()

        Try

            Dim PR As Process = Process.GetCurrentProcess()

            PR.PriorityClass = ProcessPriorityClass.High

            Dim Responce As Object
            Responce = frmCommunications.PollData("cpuType", "cpuType=")

            'to correct weird poll  bug when GPIO is requested immediately following Restore Command
            ResponceString = Responce

            Dim ErrorTest As Boolean = InStr(Responce, "Unknown Command/Key") Or Responce = "ERROR"
            If ErrorTest Then

                MsgBox(Responce, vbCritical, Responce)

            Else

                'Tooltip for each command button
                'Does not apply to ALL commands Request N/A
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_cpuType, Responce)

                Responce = Responce.split("="c)
                Responce = Trim(Responce(1))  'Need to trim trailing white spaces

                'Split the string and assign each array element to specified variable.
                Dim Delimiter As Char = ","c
                ' CInt throws on text that is not numeric, which leaves CpuTypeNumber unchanged. A
                ' fractional value is rounded to the nearest whole number, and halves go to the
                ' even number.
                Dim strSplit2 As String() = Responce.Split(Delimiter)

                'Some variables are changed from string to Integer etc... & some first lettes were changed to 
                'Capitals to match the Hardware.  Additionally, '.Trim' and '.ToUpper' are implemented where necessary. ****
                CpuTypeNumber = CInt(strSplit2(0))


            End If

        Catch ex As Exception

            If DebugModeFlag = True Then
                MsgBox(ex.ToString(), MsgBoxStyle.Exclamation, "ERROR")

                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If

            End If

            If DebugModeVFlag = True Then
                MsgBox(ex.Message())
                MsgBox(ex.StackTrace())
            End If

        End Try

    End Sub 'See MainUI or TestMode Form for Description

    Public Sub eSn()

        Try

            Dim PR As Process = Process.GetCurrentProcess()

            PR.PriorityClass = ProcessPriorityClass.High

            Dim Responce As Object
            Responce = frmCommunications.PollData("eSn", "eSn=")

            'to correct weird poll  bug when GPIO is requested immediately following Restore Command
            ResponceString = Responce

            Dim ErrorTest As Boolean = InStr(Responce, "Unknown Command/Key") Or Responce = "ERROR"
            If ErrorTest Then

                MsgBox(Responce, vbCritical, Responce)

            Else

                'Tooltip for each command button
                'Does not apply to ALL commands Request N/A
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_eSn, Responce)

                Responce = Responce.split("="c)
                Responce = Trim(Responce(1))  'Need to trim trailing white spaces

                'Split the string and assign each array element to specified variable.
                Dim Delimiter As Char = ","c
                ' The serial number is stored as text with no numeric conversion, so its format is
                ' kept as sent.
                Dim strSplit2 As String() = Responce.Split(Delimiter)

                'Some variables are changed from string to Integer etc... & some first lettes were changed to 
                'Capitals to match the Hardware.  Additionally, '.Trim' and '.ToUpper' are implemented where necessary. ****
                ElecSerialNumber = strSplit2(0)

            End If


        Catch ex As Exception

            If DebugModeFlag = True Then
                MsgBox(ex.ToString(), MsgBoxStyle.Exclamation, "ERROR")

                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If

            End If

            If DebugModeVFlag = True Then
                MsgBox(ex.Message())
                MsgBox(ex.StackTrace())
            End If

        End Try

    End Sub 'See MainUI or TestMode Form for Description

    Public Sub adjCfm()

        Try

            Dim PR As Process = Process.GetCurrentProcess()

            PR.PriorityClass = ProcessPriorityClass.High

            Dim Responce As Object
            Responce = frmCommunications.PollData("adjCfm", "adjCfm=")

            'to correct weird poll  bug when GPIO is requested immediately following Restore Command
            ResponceString = Responce

            Dim ErrorTest As Boolean = InStr(Responce, "Unknown Command/Key") Or Responce = "ERROR"
            If ErrorTest Then

                MsgBox(Responce, vbCritical, Responce)

            Else

                'Tooltip for each command button
                'Does not apply to ALL commands Request N/A
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_adjCfm, Responce)

                Responce = Responce.split("="c)
                Responce = Trim(Responce(1))  'Need to trim trailing white spaces

                'Split the string and assign each array element to specified variable.
                Dim Delimiter As Char = ","c
                ' This reply needs two comma fields. For "120.5,98.0", adjCfm0 = 120.5 and adjCfm1
                ' = 98.0.
                Dim strSplit2 As String() = Responce.Split(Delimiter)

                'Some variables are changed from string to Integer etc... & some first lettes were changed to 
                'Capitals to match the Hardware.  Additionally, '.Trim' and '.ToUpper' are implemented where necessary. ****
                adjCfm0 = Double.Parse(strSplit2(0), System.Globalization.CultureInfo.InvariantCulture)
                ' If the reply has only one field, adjCfm0 has already been updated before this
                ' line throws. adjCfm1 then keeps its old value.
                adjCfm1 = Double.Parse(strSplit2(1), System.Globalization.CultureInfo.InvariantCulture)

            End If


        Catch ex As Exception

            If DebugModeFlag = True Then
                MsgBox(ex.ToString(), MsgBoxStyle.Exclamation, "ERROR")

                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If

            End If

            If DebugModeVFlag = True Then
                MsgBox(ex.Message())
                MsgBox(ex.StackTrace())
            End If

        End Try

    End Sub 'See MainUI or TestMode Form for Description

#End Region ' Polled Commands from GearBox -- CPU COMMANDS and R970

End Module
