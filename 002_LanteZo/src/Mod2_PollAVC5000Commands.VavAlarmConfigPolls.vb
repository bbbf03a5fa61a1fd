' Polls the connected controller for VAV configuration records 0, 1 and 2 and parses each
' comma-separated reply into module-level fields for that record. Each sub raises the process
' priority, sends its query through frmCommunications.PollData, and puts the raw reply in
' ResponceString and a button tooltip. On a good reply it records AVC_command and fills the
' fields. The three subs are independent copies that differ only in the record sent and the fields
' written, so they can be called in any order.
Option Strict Off
Option Explicit On

Imports System.Threading.Thread
Imports System.Data.SqlClient
Imports System.Reflection.Assembly
Imports System.Diagnostics.Process
Partial Module Mod2_PollAVC5000Commands



#Region "AVC_Alarm Polling"

  ''' <summary>
  ''' Callers read record 0 from the AVC5_vavCfg0 fields afterwards; these change only when a reply
  ''' gets past the error check.
  ''' </summary>
  Public Sub AVC5_vavCfg_0()
    Try
      Dim thisProc As Process = GetCurrentProcess()
      ' Raises the whole process to High priority, and nothing here lowers it again, so it stays
      ' raised after the sub returns.
      thisProc.PriorityClass = ProcessPriorityClass.High
      Dim result = frmCommunications.PollData("vavCfg", "vavCfg= 0")
      ' Stored before the error check, so an error reply is also left here for other code to
      ' inspect.
      ResponceString = result

      ' InStr gives the 1-based match position or 0, so any occurrence of the unknown-command
      ' text, or an exact "ERROR" reply, takes the error branch.
      If InStr(result, "Unknown Command/Key") Or result = "ERROR" Then
        MsgBox(result, vbCritical, result)
        Exit Sub
      Else
        AVC_command = "vavCfg= 0"
        frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, result)
        ' Result is reused, first as the parts around "=", then as the trimmed text after the
        ' first "="; this mixing of types depends on Option Strict Off. A reply with no "=" has
        ' only one part, so result(1) throws and the Catch handles it.
        result = result.split("="c)
        result = Trim(result(1))
        ' Example: "vavCfg= 0,450,200,900,..." becomes "0,450,200,900,..." and splits into
        ' "0","450","200","900". Index 0 is never read, so Setpoint gets "450". Only the ends are
        ' trimmed, so spaces after commas stay inside the values.
        Dim splits() As String = result.Split(","c)
        AVC5_vavCfg0Setpoint = splits(1)
        AVC5_vavCfg0CfmMinVol = splits(2)
        AVC5_vavCfg0CfmMaxVol = splits(3)

        ' Indices 4 to 28 come in groups of five (in-delay, out-delay, lower, upper, enable) for
        ' CFM, CFM deviation, Fv, Fv deviation and sash position.
        AVC5_vavCfg0CfmAlarmInDelay = splits(4)
        AVC5_vavCfg0CfmAlarmOutDelay = splits(5)
        AVC5_vavCfg0CfmAlarmLowerLimit = splits(6)
        AVC5_vavCfg0CfmAlarmUpperLimit = splits(7)
        AVC5_vavCfg0CfmAlarmEnable = splits(8)
        AVC5_vavCfg0CfmDevAlarmInDelay = splits(9)
        AVC5_vavCfg0CfmDevAlarmOutDelay = splits(10)
        AVC5_vavCfg0CfmDevAlarmLowerLimit = splits(11)
        AVC5_vavCfg0CfmDevAlarmUpperLimit = splits(12)
        AVC5_vavCfg0CfmDevAlarmEnable = splits(13)
        AVC5_vavCfg0FvAlarmInDelay = splits(14)
        AVC5_vavCfg0FvAlarmOutDelay = splits(15)
        AVC5_vavCfg0FvAlarmLowerLimit = splits(16)
        AVC5_vavCfg0FvAlarmUpperLimit = splits(17)
        AVC5_vavCfg0FvAlarmEnable = splits(18)
        AVC5_vavCfg0FvDevAlarmInDelay = splits(19)
        AVC5_vavCfg0FvDevAlarmOutDelay = splits(20)
        AVC5_vavCfg0FvDevAlarmLowerLimit = splits(21)
        AVC5_vavCfg0FvDevAlarmUpperLimit = splits(22)
        AVC5_vavCfg0FvDevAlarmEnable = splits(23)
        AVC5_vavCfg0SashPositionAlarmIndelay = splits(24)
        AVC5_vavCfg0SashPositionAlarmOutDelay = splits(25)
        AVC5_vavCfg0SashPositionAlarmLowerLimit = splits(26)
        AVC5_vavCfg0SashPositionAlarmUpperLimit = splits(27)
        AVC5_vavCfg0SashPositinAlarmEnable = splits(28)
        ' The reply must hold at least 30 fields. With a shorter reply, the fields already
        ' assigned keep their new values and the rest keep their old ones.
        AVC5_vavCfg0RelayInverted = splits(29)
      End If
    Catch ex As Exception
      ' The user may end the application here. ForceCloseFromMainUI is set before
      ' Application.Exit, and End then stops execution at once.
      If DebugModeFlag = True Then
        MsgBox(ex.ToString, vbExclamation + vbOKOnly, "ERROR")
        MessageResponse = MsgBox("Force EXIT?", vbYesNo, "OOPS! Something went wrong")
        If MessageResponse = vbYes Then
          ForceCloseFromMainUI = True
          Application.Exit()
          End
        End If
      End If
      ' This check is separate from the one above, so both sets of boxes may appear. With neither
      ' flag set, the exception is discarded and the sub returns quietly.
      If DebugModeVFlag = True Then
        MsgBox(ex.Message)
        MsgBox(ex.StackTrace)
      End If
    End Try
  End Sub


  Public Sub AVC5_vavCfg_1()
    Try
      Dim thisProc As Process = GetCurrentProcess()
      thisProc.PriorityClass = ProcessPriorityClass.High
      ' This query has no space after "=", unlike the one for record 0, while AVC_command below
      ' keeps the spaced form.
      Dim result = frmCommunications.PollData("vavCfg", "vavCfg=1")
      ResponceString = result

      If InStr(result, "Unknown Command/Key") Or result = "ERROR" Then
        MsgBox(result, vbCritical, result)
        Exit Sub
      Else
        ' Set only on success, so after a failed poll it still names the last command that
        ' succeeded.
        AVC_command = "vavCfg= 1"
        frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, result)
        result = result.split("="c)
        result = Trim(result(1))
        Dim splits() As String = result.Split(","c)
        AVC5_vavCfg1Setpoint = splits(1)
        AVC5_vavCfg1CfmMinVol = splits(2)
        AVC5_vavCfg1CfmMaxVol = splits(3)

        AVC5_vavCfg1CfmAlarmInDelay = splits(4)
        AVC5_vavCfg1CfmAlarmOutDelay = splits(5)
        AVC5_vavCfg1CfmAlarmLowerLimit = splits(6)
        AVC5_vavCfg1CfmAlarmUpperLimit = splits(7)
        AVC5_vavCfg1CfmAlarmEnable = splits(8)
        AVC5_vavCfg1CfmDevAlarmInDelay = splits(9)
        AVC5_vavCfg1CfmDevAlarmOutDelay = splits(10)
        AVC5_vavCfg1CfmDevAlarmLowerLimit = splits(11)
        AVC5_vavCfg1CfmDevAlarmUpperLimit = splits(12)
        AVC5_vavCfg1CfmDevAlarmEnable = splits(13)
        AVC5_vavCfg1FvAlarmInDelay = splits(14)
        AVC5_vavCfg1FvAlarmOutDelay = splits(15)
        AVC5_vavCfg1FvAlarmLowerLimit = splits(16)
        AVC5_vavCfg1FvAlarmUpperLimit = splits(17)
        AVC5_vavCfg1FvAlarmEnable = splits(18)
        AVC5_vavCfg1FvDevAlarmInDelay = splits(19)
        AVC5_vavCfg1FvDevAlarmOutDelay = splits(20)
        AVC5_vavCfg1FvDevAlarmLowerLimit = splits(21)
        AVC5_vavCfg1FvDevAlarmUpperLimit = splits(22)
        AVC5_vavCfg1FvDevAlarmEnable = splits(23)
        AVC5_vavCfg1SashPositionAlarmIndelay = splits(24)
        AVC5_vavCfg1SashPositionAlarmOutDelay = splits(25)
        AVC5_vavCfg1SashPositionAlarmLowerLimit = splits(26)
        AVC5_vavCfg1SashPositionAlarmUpperLimit = splits(27)
        AVC5_vavCfg1SashPositinAlarmEnable = splits(28)
        ' Same 30-field layout as record 0, written to the AVC5_vavCfg1 fields.
        AVC5_vavCfg1RelayInverted = splits(29)

      End If
    Catch ex As Exception
      If DebugModeFlag = True Then
        MsgBox(ex.ToString, vbExclamation + vbOKOnly, "ERROR")
        MessageResponse = MsgBox("Force EXIT?", vbYesNo, "OOPS! Something went wrong")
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


  Public Sub AVC5_vavCfg_2()
    Try
      Dim thisProc As Process = GetCurrentProcess()
      thisProc.PriorityClass = ProcessPriorityClass.High
      ' The subs share ResponceString, AVC_command and the tooltip, so whichever runs last
      ' overwrites what the others left there.
      Dim result = frmCommunications.PollData("vavCfg", "vavCfg=2")
      ResponceString = result

      If InStr(result, "Unknown Command/Key") Or result = "ERROR" Then
        MsgBox(result, vbCritical, result)
        Exit Sub
      Else
        AVC_command = "vavCfg= 2"
        frmCommunications.ToolTip1.SetToolTip(frmCommunications.btn_aoPoll, result)
        result = result.split("="c)
        result = Trim(result(1))
        Dim splits() As String = result.Split(","c)
        AVC5_vavCfg2Setpoint = splits(1)
        AVC5_vavCfg2CfmMinVol = splits(2)
        AVC5_vavCfg2CfmMaxVol = splits(3)

        AVC5_vavCfg2CfmAlarmInDelay = splits(4)
        AVC5_vavCfg2CfmAlarmOutDelay = splits(5)
        AVC5_vavCfg2CfmAlarmLowerLimit = splits(6)
        AVC5_vavCfg2CfmAlarmUpperLimit = splits(7)
        AVC5_vavCfg2CfmAlarmEnable = splits(8)
        AVC5_vavCfg2CfmDevAlarmInDelay = splits(9)
        AVC5_vavCfg2CfmDevAlarmOutDelay = splits(10)
        AVC5_vavCfg2CfmDevAlarmLowerLimit = splits(11)
        AVC5_vavCfg2CfmDevAlarmUpperLimit = splits(12)
        AVC5_vavCfg2CfmDevAlarmEnable = splits(13)
        AVC5_vavCfg2FvAlarmInDelay = splits(14)
        AVC5_vavCfg2FvAlarmOutDelay = splits(15)
        AVC5_vavCfg2FvAlarmLowerLimit = splits(16)
        AVC5_vavCfg2FvAlarmUpperLimit = splits(17)
        AVC5_vavCfg2FvAlarmEnable = splits(18)
        AVC5_vavCfg2FvDevAlarmInDelay = splits(19)
        AVC5_vavCfg2FvDevAlarmOutDelay = splits(20)
        AVC5_vavCfg2FvDevAlarmLowerLimit = splits(21)
        AVC5_vavCfg2FvDevAlarmUpperLimit = splits(22)
        AVC5_vavCfg2FvDevAlarmEnable = splits(23)
        AVC5_vavCfg2SashPositionAlarmIndelay = splits(24)
        AVC5_vavCfg2SashPositionAlarmOutDelay = splits(25)
        AVC5_vavCfg2SashPositionAlarmLowerLimit = splits(26)
        AVC5_vavCfg2SashPositionAlarmUpperLimit = splits(27)
        AVC5_vavCfg2SashPositinAlarmEnable = splits(28)
        AVC5_vavCfg2RelayInverted = splits(29)
      End If

    Catch ex As Exception
      ' A failure here returns normally unless the user chooses to exit, so a caller can still go
      ' on to poll other records.
      If DebugModeFlag = True Then
        MsgBox(ex.ToString, vbExclamation + vbOKOnly, "ERROR")
        MessageResponse = MsgBox("Force EXIT?", vbYesNo, "OOPS! Something went wrong")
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


#End Region

End Module
