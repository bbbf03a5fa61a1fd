' Polls the AVC5000 controller for its integral and proportional calibration, sash definition,
' purge configuration and clock settings, and stores each reply's comma-separated fields in
' module-level AVC5_* variables. Each routine raises the process priority and calls
' frmCommunications.PollData with a key and its expected reply prefix. It keeps the raw reply in
' ResponceString and rejects error replies with a message box. Otherwise it records the prefix in
' AVC_command, shows the raw reply as the poll button's tooltip, and splits the text after the
' first '=' into positional fields. After a rejected reply the AVC5_* variables keep their
' previous values.
Partial Module Mod2_PollAVC5000Commands

    Public Sub AVC5_KiCal()
        Try

            ' The priority is raised to High before polling and is not lowered again here, so the
            ' process stays at High after the routine returns.
            Dim proc As Process = Process.GetCurrentProcess
            proc.PriorityClass = ProcessPriorityClass.High

            'doKiCal='<low integral>,<high integral>,<integral filter alpha
            Dim tempobject
            ' tempobject is declared without a type, so it holds the reply string now, a string
            ' array after the '=' split, and then a string again; the later Split and indexing on
            ' it are late-bound.
            tempobject = frmCommunications.PollData("doKiCal", "doKiCal=")
            ResponceString = tempobject

            ' InStr returns the match position, so the Or result is non-zero when the error text
            ' appears anywhere in the reply or when the reply is exactly "ERROR".
            If InStr(tempobject, "Unknown Command/Key") Or tempobject = "ERROR" Then

                MsgBox(tempobject, MsgBoxStyle.Critical, tempobject)

            Else
                ' AVC_command is only updated for an accepted reply, so it holds the prefix of the
                ' last poll that succeeded.
                AVC_command = "doKiCal="
                'display tool tip over poll button
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, tempobject)
                ' For a reply such as "doKiCal=1,2,3,4,5", element 1 of the split is "1,2,3,4,5"
                ' and Trim strips surrounding spaces. If the reply has a second '=', only the text
                ' between the first and second '=' is kept.
                tempobject = tempobject.split("="c)
                tempobject = Trim(tempobject(1))

                'seperate the data string
                Dim sep As Char = ","
                ' Fields are taken by position, so a reply with fewer than five fields raises
                ' IndexOutOfRangeException into the Catch. Variables assigned before the failing
                ' index keep their new values, and the rest keep their old ones.
                Dim ipList() As String = tempobject.Split(sep)
                AVC5_KiCalLowDp = ipList(0)
                AVC5_KiCalLowIntegral = ipList(1)
                AVC5_KiCalHighDp = ipList(2)
                AVC5_KiCalHighIntegral = ipList(3)
                AVC5_KiCalFilter = ipList(4)
            End If

        Catch ex As Exception
            ' In debug mode the full exception is shown and the user may force the application to
            ' close.
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                'exit app?
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    ' Application.Exit only asks the forms to close; the End statement that
                    ' follows stops the process at once.
                    Application.Exit()
                    End
                End If
            End If
            ' This flag is checked independently of DebugModeFlag. If neither flag is set, the
            ' exception is silently swallowed and the routine just returns.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message) : MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

    Public Sub AVC5_KpCal()
        Try

            Dim proc As Process = Process.GetCurrentProcess
            proc.PriorityClass = ProcessPriorityClass.High

            'doKpCal='<low propertional,<high propertional,<proportional filter alpha
            Dim tempobject
            ' This follows the same sequence as AVC5_KiCal with the doKpCal key; its five fields
            ' go to the AVC5_KpCal* variables in the same positional order.
            tempobject = frmCommunications.PollData("doKpCal", "doKpCal=")
            ResponceString = tempobject

            If InStr(tempobject, "Unknown Command/Key") Or tempobject = "ERROR" Then

                MsgBox(tempobject, MsgBoxStyle.Critical, tempobject)

            Else
                AVC_command = "doKpCal="
                'display tool tip over poll button
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, tempobject)
                tempobject = tempobject.split("="c)
                tempobject = Trim(tempobject(1))

                'seperate the data string
                Dim sep As Char = ","
                Dim ipList() As String = tempobject.Split(sep)
                AVC5_KpCalLowDp = ipList(0)
                AVC5_KpCalLowIntegral = ipList(1)
                AVC5_KpCalHighDp = ipList(2)
                AVC5_KpCalHighIntegral = ipList(3)
                AVC5_KpCalFilter = ipList(4)
            End If

        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                'exit app?
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            If DebugModeVFlag = True Then
                MsgBox(ex.Message) : MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

    Public Sub AVC5_sashDef()
        Try

            Dim proc As Process = Process.GetCurrentProcess
            proc.PriorityClass = ProcessPriorityClass.High

            'like this: sashDef='12.00,12.00,0.0,0.0,12.00,12.00,0,0.0,false,0,0,0,0,0
            '       or  sashDef='12.00,12.00,0.5,0.3,12.00,12.00,0,1.3,false,16,0,16,0,16

            Dim tempobject
            ' The sample replies in the comment above show the fourteen comma-separated fields
            ' this routine expects.
            tempobject = frmCommunications.PollData("sashDef", "sashDef=")

            ResponceString = tempobject

            If InStr(tempobject, "Unknown Command/Key") Or tempobject = "ERROR" Then
                MsgBox(tempobject, MsgBoxStyle.Critical, tempobject)
            Else
                AVC_command = "sashDef="
                'display tool tip over poll button
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, tempobject)
                tempobject = tempobject.split("="c)
                tempobject = Trim(tempobject(1))

                'seperate the data string
                Dim sep As Char = ","
                ' With the second sample reply, index 8 gives "false" to the sash sensor fault
                ' enable and index 13 gives "16" to the vertical sash sensor count. A reply with
                ' fewer than fourteen fields throws inside the assignments and leaves the later
                ' variables unchanged.
                Dim ipList() As String = tempobject.Split(sep)

                AVC5_sashDefMaxVertWidthFt = ipList(0)
                AVC5_sashDefMaxVertHeightFt = ipList(1)
                AVC5_sashDefAirFoilSlotHeightFt = ipList(2)
                AVC5_sashDefBypassSlotHeightFt = ipList(3)
                AVC5_sashDefMaxHorzWidthFt = ipList(4)
                AVC5_sashDefMaxHorzHeightFt = ipList(5)
                AVC5_sashDefSashMode = ipList(6)
                AVC5_sashDefFvOpenAreaAdjust = ipList(7) '13Aug2020
                AVC5_sashDefSashSensorFaultEnable = ipList(8) 'added 1Feb2020
                ' Indices 9 to 12 hold the raw maximum and minimum opening readings, vertical
                ' first and then horizontal.
                AVC5_sashDefMaxVertOpenRaw = ipList(9)
                AVC5_sashDefMinVertOpenRaw = ipList(10)
                AVC5_sashDefMaxHorzOpenRaw = ipList(11)
                AVC5_sashDefMinHorzOpenRaw = ipList(12)
                AVC5_sashDefVertSashSensors = ipList(13) 'added 12Aug2020 How many vertical sash sensors are fitted?
            End If

        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                'exit app?
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            If DebugModeVFlag = True Then
                MsgBox(ex.Message) : MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

    Public Sub AVC5_purgeCfg()
        Try

            Dim proc As Process = Process.GetCurrentProcess
            proc.PriorityClass = ProcessPriorityClass.High

            'like this: purgeCfg='12.00,'0',false,false,0,0,0,false
            Dim tempobject
            ' The sample in the comment above has eight fields.
            tempobject = frmCommunications.PollData("purgeCfg", "purgeCfg=")
            ResponceString = tempobject

            If InStr(tempobject, "Unknown Command/Key") Or tempobject = "ERROR" Then

                MsgBox(tempobject, MsgBoxStyle.Critical, tempobject)

            Else
                AVC_command = "purgeCfg="
                'display tool tip over poll button
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, tempobject)
                tempobject = tempobject.split("="c)
                tempobject = Trim(tempobject(1))

                'seperate the data string
                Dim sep As Char = ","
                ' Only the first four fields are read into variables; any further fields in the
                ' reply are not used.
                Dim ipList() As String = tempobject.Split(sep)
                AVC5_purgeCfgHowPurge = ipList(0)
                AVC5_purgeCfgPurgeAct = ipList(1)
                AVC5_purgeCfgPurgeCfm = ipList(2)
                AVC5_purgeCfgPurgeActive = ipList(3)
            End If

        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                'exit app?
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            If DebugModeVFlag = True Then
                MsgBox(ex.Message) : MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

    Public Sub AVC5_setClk()
        Try

            Dim proc As Process = Process.GetCurrentProcess
            proc.PriorityClass = ProcessPriorityClass.High

            Dim tempobject
            ' The reply is expected to begin with "setClk=", and the same rejection test and '='
            ' split are used as for the other settings.
            tempobject = frmCommunications.PollData("setClk", "setClk=")

            'specifically looking for the ui data
            ResponceString = tempobject

            If InStr(tempobject, "Unknown Command/Key") Or tempobject = "ERROR" Then

                MsgBox(tempobject, MsgBoxStyle.Critical, tempobject)

            Else
                AVC_command = "setClk="
                'display tool tip over poll button
                frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, tempobject)
                tempobject = tempobject.split("="c)
                tempobject = Trim(tempobject(1))

                'seperate the data string
                Dim sep As Char = ","
                Dim ipList() As String = tempobject.Split(sep)
                ' Only the first comma-separated field is kept. A reply with no comma after '='
                ' puts all of that text into AVC5_setClkValue.
                AVC5_setClkValue = ipList(0)
            End If

        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                'exit app?
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = vbYes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            ' As in the routines above, this verbose output also runs after the debug-mode
            ' handling when the user declines the forced exit.
            If DebugModeVFlag = True Then
                MsgBox(ex.Message) : MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

End Module
