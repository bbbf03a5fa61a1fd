' Sends analog-calibration write commands to the device through frmCommunications.PollData and
' copies the parsed replies into module-level AVC5_* fields. Each routine builds its command text
' from the shared values v1 to v17, so a caller must load those before calling. The raw reply is
' always kept in ResponceString and, when it is not an error, is shown as a tooltip before the
' text after "=" is split on commas into fields. Exceptions are reported only according to
' DebugModeFlag and DebugModeVFlag.
Partial Module Mod4_WriteAVC5000Commands

    Public Sub Write_AVC5_cfmBiasSet()

        Try
            ' This raises the whole process to High priority, and nothing here sets it back, so it
            ' stays High after the routine returns.
            Dim priority As Process = Process.GetCurrentProcess()
            priority.PriorityClass = ProcessPriorityClass.High

            Dim ch As Object
            ' Only v1 is sent; the first argument names the key being written, and the second is
            ' the full "key=value" command.
            ch = frmCommunications.PollData("cfmBiasSet", "cfmBiasSet=" & v1)
            ResponceString = ch

            ' InStr returns a position, so any reply containing the text counts as a failure, as
            ' does a reply of exactly "ERROR". On failure nothing is parsed and
            ' AVC5_cfmBiasSetValue keeps its previous value.
            If InStr(ch, "Unknown Command/Key") Or ch = "ERROR" Then

                MsgBox(ch, MsgBoxStyle.Critical, ch)

            Else

                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_macAddr, ch)

                ' For a reply "cfmBiasSet= 12, 3" the split gives "cfmBiasSet" and " 12, 3", Trim
                ' gives "12, 3", and arr(0) becomes "12". A reply without "=" makes ch(1) throw,
                ' which lands in the Catch below.
                ch = ch.split("="c)
                ch = Trim(ch(1))
                Dim separator As Char = ","c
                Dim arr As String() = ch.Split(separator)
                AVC5_cfmBiasSetValue = arr(0)

            End If


        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")

                ' Answering Yes sets ForceCloseFromMainUI before Application.Exit, and End then
                ' stops the program at once, so no code after this runs.
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then

                    ForceCloseFromMainUI = True
                    System.Windows.Forms.Application.Exit()
                    End

                End If
            End If

            ' This flag is checked on its own, so both kinds of message can appear for one
            ' exception.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try

    End Sub

    Public Sub Write_AVC5_aiScale_1()


        Try
            Dim priority As Process = Process.GetCurrentProcess()
            priority.PriorityClass = ProcessPriorityClass.High

            Dim ch As Object
            ' The leading "1," selects the first analog input, followed by seventeen values in the
            ' same order the reply is unpacked below.
            ch = frmCommunications.PollData("aiScale", "aiScale=1," & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5 & "," & v6 & "," & v7 & "," & v8 & "," & v9 & "," & V10 & "," & v11 & "," & v12 & "," & v13 & "," & v14 & "," & v15 & "," & v16 & "," & v17)
            ResponceString = ch

            If InStr(ch, "Unknown Command/Key") Or ch = "ERROR" Then

                MsgBox(ch, MsgBoxStyle.Critical, ch)

            Else

                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoScale, ch)

                ' The reply must hold at least 18 comma fields. With fewer, the first missing
                ' index throws, fields assigned before it keep their new values, and later ones
                ' keep their old values.
                ch = ch.split("="c)
                ch = Trim(ch(1))
                Dim separator As Char = ","c
                Dim arr As String() = ch.Split(separator)
                AVC5_aiScale1_FullScaleInput = arr(0)
                AVC5_aiScale1_FullScaleInput = arr(1)
                AVC5_aiScale1_Vref = arr(2)
                AVC5_aiScale1_PrimaryCal1x = arr(3)
                AVC5_aiScale1_PrimaryCal1y = arr(4)
                AVC5_aiScale1_PrimaryCal2x = arr(5)
                AVC5_aiScale1_PrimaryCal2y = arr(6)
                AVC5_aiScale1_Type = arr(7)
                AVC5_aiScale1_TypeP1 = arr(8)
                AVC5_aiScale1_TypeP2 = arr(9)
                AVC5_aiScale1_TypeP3 = arr(10)
                AVC5_aiScale1_TypeP4 = arr(11)
                AVC5_aiScale1_SecondaryCal1x = arr(12)
                AVC5_aiScale1_SecondaryCal1y = arr(13)
                AVC5_aiScale1_SecondaryCal2x = arr(14)
                AVC5_aiScale1_SecondaryCal2y = arr(15)
                AVC5_aiScale1_MinInput = arr(16)
                AVC5_aiScale1_MaxInput = arr(17)


            End If


        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")

                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then

                    ForceCloseFromMainUI = True
                    System.Windows.Forms.Application.Exit()
                    End

                End If
            End If

            If DebugModeVFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try

    End Sub

    Public Sub Write_AVC5_aiScale_2()


        Try
            Dim priority As Process = Process.GetCurrentProcess()
            priority.PriorityClass = ProcessPriorityClass.High

            Dim ch As Object
            ' Same command as Write_AVC5_aiScale_1 but with "2," selecting the second input, and
            ' the reply fills the AVC5_aiScale2_* fields instead.
            ch = frmCommunications.PollData("aiScale", "aiScale=2," & v1 & "," & v2 & "," & v3 & "," & v4 & "," & v5 & "," & v6 & "," & v7 & "," & v8 & "," & v9 & "," & V10 & "," & v11 & "," & v12 & "," & v13 & "," & v14 & "," & v15 & "," & v16 & "," & v17)
            ResponceString = ch

            If InStr(ch, "Unknown Command/Key") Or ch = "ERROR" Then

                MsgBox(ch, MsgBoxStyle.Critical, ch)

            Else

                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoScale, ch)

                ch = ch.split("="c)
                ' Only the piece between the first and second "=" is kept, so any further "=" in
                ' the reply drops the text after it.
                ch = Trim(ch(1))
                Dim separator As Char = ","c
                Dim arr As String() = ch.Split(separator)
                AVC5_aiScale2_FullScaleInput = arr(0)
                AVC5_aiScale2_FullScaleInput = arr(1)
                AVC5_aiScale2_Vref = arr(2)
                AVC5_aiScale2_PrimaryCal1x = arr(3)
                AVC5_aiScale2_PrimaryCal1y = arr(4)
                AVC5_aiScale2_PrimaryCal2x = arr(5)
                AVC5_aiScale2_PrimaryCal2y = arr(6)
                AVC5_aiScale2_Type = arr(7)
                AVC5_aiScale2_TypeP1 = arr(8)
                AVC5_aiScale2_TypeP2 = arr(9)
                AVC5_aiScale2_TypeP3 = arr(10)
                AVC5_aiScale2_TypeP4 = arr(11)
                AVC5_aiScale2_SecondaryCal1x = arr(12)
                AVC5_aiScale2_SecondaryCal1y = arr(13)
                AVC5_aiScale2_SecondaryCal2x = arr(14)
                AVC5_aiScale2_SecondaryCal2y = arr(15)
                AVC5_aiScale2_MinInput = arr(16)
                AVC5_aiScale2_MaxInput = arr(17)


            End If


        Catch ex As Exception
            ' Error handling matches the other two routines, including the forced exit when Yes is
            ' chosen.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")

                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then

                    ForceCloseFromMainUI = True
                    System.Windows.Forms.Application.Exit()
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
