' Sends device commands through the communications form and keeps the replies in module-level
' state. AVC5_resetBluetooth polls a reset command and shows error replies in a message box.
' Otherwise it records the command and shows the raw reply as the poll button's tooltip.
' sysInfo1AVC5 copies six sysInfo1 entries into shared status values.
Imports NationalInstruments
Imports NationalInstruments.UI
Imports NationalInstruments.UI.WindowsForms
Imports NationalInstruments.Windows

Partial Module Mod2_PollAVC5000Commands

#Region "AvcCom13"

  Public Sub AVC5_resetBluetooth()
    Try
      Dim CurrentProcess As Process = Process.GetCurrentProcess()
      ' Raises the whole process to High priority before polling, and it is not lowered again
      ' here.
      CurrentProcess.PriorityClass = ProcessPriorityClass.High
      Dim TempReading = frmCommunications.PollData("resetBluetooth", "resetBluetooth=")
      ResponceString = CType(TempReading, String)
      ' Or evaluates both tests, so either an unknown-command reply or a bare ERROR counts as
      ' failure.
      If InStr(CStr(TempReading), "Unknown Command/Key") Or (TempReading = "ERROR") Then
        MsgBox(TempReading, vbCritical, TempReading)
      Else
        AVC_command = "resetBluetooth="
        frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, CType(TempReading, String))
        ' For "resetBluetooth=OK" index 1 is "OK"; a reply without "=" throws into the Catch.
        TempReading = TempReading.split("="c)
        TempReading = Trim(TempReading(1))
        Dim SD As Char = ","c
        ' split the string at this character, delimiters can be anything...
        Dim mySplitResult() As String = TempReading.Split(SD)
      End If
    Catch ex As Exception
      ' Without either debug flag, exceptions pass silently.
      If DebugModeFlag = True Then
        MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
        MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
        If MessageResponse = MsgBoxResult.Yes Then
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

#End Region

#Region "NewSysInfoModule"

  Public Sub sysInfo1AVC5()
    Dim tempvar = sysInfo1()
    ' Expects at least six entries in this order; a shorter result (an error reply gives one)
    ' leaves the stored values as they were.
    If tempvar.Length < 6 Then Exit Sub
    ' A non-numeric entry throws here, since this method has no handler.
    BluetoothBoardStatus = CType(tempvar(0), Integer)
    UsbPowerStatus = CType(tempvar(1), Integer)
    AccunetBoardStatus = CType(tempvar(2), Integer)
    AcPowerStatus = CType(tempvar(3), Integer)
    DisplayStatus = CType(tempvar(4), Integer)
    AccuNetStatus = CType(tempvar(5), String)
  End Sub

#End Region

End Module
