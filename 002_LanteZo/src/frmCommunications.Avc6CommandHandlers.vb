' Click handlers for the AVC5 command panel each disable gbCommandButtons, pass one command key to
' CallButtomCommand or CallAVC5ButtomCommand, and then enable the group again, so the panel takes
' no new clicks while a command runs. Handlers for settings that have several channels first ask
' for a number with InputBox. They map that number to a per-channel key, or send every channel in
' turn with WaitTicker pauses between them. The Bluetooth part fills discoveredDevices from scan
' results, binds it to the device combo box and list box, and attaches the connected unit's
' message and status events to the form. Incoming messages go to txtReceived and, while their
' flags are set, to the totalizer listing or the data dump buffer; any status change drops the
' link and tells the user.
Imports System.Threading
Imports System.Drawing.Imaging
Imports NationalInstruments.UI
Imports NationalInstruments.UI.WindowsForms
Imports System.ComponentModel
Imports BLELibrary
Partial Public Class frmCommunications
    Inherits System.Windows.Forms.Form

#Region "Modified AVC5000 Buttom Click Event Code"

    ''' <summary>
    ''' Plain command names such as tagString go to CallButtomCommand. The same pattern of disabling
    ''' and then re-enabling gbCommandButtons repeats in every single-command handler below.
    ''' </summary>
    Private Sub btnAVC5_tagString_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_tagString.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("tagString")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_mfrDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_mfrDate.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("mfrDate")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_eSn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_eSn.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("eSn")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_bacDevId_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_bacDevId.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("bacDevId")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_cfmCal_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_cfmCal_0.Click
        gbCommandButtons.Enabled = False
        ' The two cfmCal buttons differ only in the value after the equals sign, so the argument
        ' travels inside the command string rather than through a prompt.
        CallButtomCommand("cfmCal=0")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_cfmCal_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_cfmCal_1.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("cfmCal=1")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_cpuPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_cpuPass.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("cpuPass")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_fArea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_fArea.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("fArea")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_fCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_fCut.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("fCut")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_filtc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_filtc.Click
        gbCommandButtons.Enabled = False
        ' Keys with the AVC5 prefix go to CallAVC5ButtomCommand instead. filtc, flUnits and
        ' version use that path while most of their neighbours use CallButtomCommand, so pick the
        ' dispatcher that matches the key's prefix when adding a button.
        CallAVC5ButtomCommand("AVC5filtc")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_flDirty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_flDirty.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("flDirty")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_flshCnt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_flshCnt.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("flshCnt")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_flUnits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_flUnits.Click
        gbCommandButtons.Enabled = False
        CallAVC5ButtomCommand("AVC5flUnits")
        gbCommandButtons.Enabled = True
    End Sub


    Private Sub btnAVC5_ftune_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_ftune.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("ftune")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_lfecCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_lfecCut.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("lfecCut")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_lfecOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_lfecOff.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("lfecOff")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_lfecOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_lfecOn.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("lfecOn")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_MaxCfm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_MaxCfm.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("maxCfm")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_usbStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_usbStatus.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("usbStatus")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_version_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_version.Click
        gbCommandButtons.Enabled = False
        CallAVC5ButtomCommand("AVC5version")
        gbCommandButtons.Enabled = True
    End Sub


    Private Sub btnAVC5aiPoll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5aiPoll.Click
        Dim AVC5ChNumber As String
        ' The default answer is "1", so pressing OK without typing polls channel 1. Cancel returns
        ' an empty string, which Val reads as 0, so the range check fails and nothing is sent.
        AVC5ChNumber = InputBox("Channel Number (1-4, Select 5 for all)", "Select Channel", "1")
        ' Val reads only the leading number of the text, so this check passes for values from 1 to
        ' 6. The Select below compares the raw string, so only exactly "1" to "5" send anything;
        ' "6" or " 2" pass the check, match no case, and simply re-enable the buttons.
        If Val(AVC5ChNumber) > 0 And Val(AVC5ChNumber) < 7 Then
            gbCommandButtons.Enabled = False
            Select Case AVC5ChNumber
                Case "1"
                    CallAVC5ButtomCommand("AVC5aiPoll_1")
                Case "2"
                    CallAVC5ButtomCommand("AVC5aiPoll_2")
                Case "3"
                    CallAVC5ButtomCommand("AVC5aiPoll_3")
                Case "4"
                    CallAVC5ButtomCommand("AVC5aiPoll_4")
                ' Choice 5 expands to all four channels in order 1 to 4, with WaitTicker(10) after
                ' each request, including the last.
                Case "5"
                    CallAVC5ButtomCommand("AVC5aiPoll_1")
                    WaitTicker(10)
                    CallAVC5ButtomCommand("AVC5aiPoll_2")
                    WaitTicker(10)
                    CallAVC5ButtomCommand("AVC5aiPoll_3")
                    WaitTicker(10)
                    CallAVC5ButtomCommand("AVC5aiPoll_4")
                    WaitTicker(10)
            End Select
            gbCommandButtons.Enabled = True
        End If
    End Sub

    Private Sub btnAVC5_diPoll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_diPoll.Click
        gbCommandButtons.Enabled = False
        CallAVC5ButtomCommand("AVC5diPoll")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_doSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_doSet.Click
        gbCommandButtons.Enabled = False
        CallAVC5ButtomCommand("AVC5doSet")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_flow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_flow.Click
        gbCommandButtons.Enabled = False
        CallAVC5ButtomCommand("AVC5flow")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_pidFlow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_pidFlow.Click
        gbCommandButtons.Enabled = False
        CallAVC5ButtomCommand("AVC5pidFlow")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnACV5_macAddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnACV5_macAddr.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("macAddr")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_bleConfig1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_bleConfig1.Click
        gbCommandButtons.Enabled = False
        CallAVC5ButtomCommand("AVC5bleConfig1")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_flFact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_flFact.Click
        gbCommandButtons.Enabled = False
        CallAVC5ButtomCommand("AVC5flFact")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_flPid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_flPid.Click
        gbCommandButtons.Enabled = False
        CallAVC5ButtomCommand("AVC5flPid")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_cavSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_cavSet.Click
        gbCommandButtons.Enabled = False
        CallAVC5ButtomCommand("AVC5cavSet")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_avSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_avSet.Click
        gbCommandButtons.Enabled = False
        CallAVC5ButtomCommand("AVC5avSet")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_flSafeSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_flSafeSet.Click
        gbCommandButtons.Enabled = False
        CallAVC5ButtomCommand("AVC5flSafeSet")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_actLimit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_actLimit.Click
        gbCommandButtons.Enabled = False
        CallAVC5ButtomCommand("AVC5actLimit")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_actOvr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_actOvr.Click
        gbCommandButtons.Enabled = False
        CallAVC5ButtomCommand("AVC5actOvr")
        gbCommandButtons.Enabled = True
    End Sub


    Private Sub btnAVC5_cfmAlrm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_cfmAlrm.Click
        gbCommandButtons.Enabled = False
        CallAVC5ButtomCommand("AVC5cfmAlrm")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_devAlrm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_devAlrm.Click
        gbCommandButtons.Enabled = False
        CallAVC5ButtomCommand("AVC5devAlrm")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_cfmBiasSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_cfmBiasSet.Click
        gbCommandButtons.Enabled = False
        CallAVC5ButtomCommand("AVC5cfmBiasSet")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_aiScale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_aiScale.Click
        Dim AVC5ChNumber As String
        AVC5ChNumber = InputBox("Channel Number (1-4, Select 5 for all)", "Select Channel", "1")
        ' This uses the same prompt and mapping as the analog-input poll, but the upper bound here
        ' is below 6, so Val results from 1 to 5 pass. For example, "3" sends AVC5aiScale_3 and
        ' "5" sends scales 1 to 4 in order.
        If Val(AVC5ChNumber) > 0 And Val(AVC5ChNumber) < 6 Then
            gbCommandButtons.Enabled = False
            Select Case AVC5ChNumber
                Case "1"
                    CallAVC5ButtomCommand("AVC5aiScale_1")
                Case "2"
                    CallAVC5ButtomCommand("AVC5aiScale_2")
                Case "3"
                    CallAVC5ButtomCommand("AVC5aiScale_3")
                Case "4"
                    CallAVC5ButtomCommand("AVC5aiScale_4")
                Case "5"
                    CallAVC5ButtomCommand("AVC5aiScale_1")
                    WaitTicker(10)
                    CallAVC5ButtomCommand("AVC5aiScale_2")
                    WaitTicker(10)
                    CallAVC5ButtomCommand("AVC5aiScale_3")
                    WaitTicker(10)
                    CallAVC5ButtomCommand("AVC5aiScale_4")
                    WaitTicker(10)
            End Select
            gbCommandButtons.Enabled = True
        End If
    End Sub

    Private Sub btnAVC5_vlvId_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_vlvId.Click
        Dim AVC5v As String
        ' The prompt offers valves 1 and 2, with 3 for both. "1" and "2" map to their own keys and
        ' "3" sends both in order, each followed by WaitTicker(10); text that Val reads as 4 or 5
        ' passes the range check but matches no case.
        AVC5v = InputBox("Valve Number (1-2, Select 3 for all)", "Select Valve", "1")
        If Val(AVC5v) > 0 And Val(AVC5v) < 6 Then
            gbCommandButtons.Enabled = False
            Select Case AVC5v
                Case "1"
                    CallAVC5ButtomCommand("AVC5vlvId1")
                Case "2"
                    CallAVC5ButtomCommand("AVC5vlvId2")
                Case "3"
                    CallAVC5ButtomCommand("AVC5vlvId1")
                    WaitTicker(10)
                    CallAVC5ButtomCommand("AVC5vlvId2")
                    WaitTicker(10)
            End Select
            gbCommandButtons.Enabled = True
        End If
    End Sub

    Private Sub btnAVC5_cavSetName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_cavSetName.Click
        Dim AVC5cavNumber As String
        AVC5cavNumber = InputBox("cavSetName for Number (1-4, Select 5 for all)", "Select cavSet Number", "1")
        ' Names are set per numbered set: "2" sends AVC5cavSetName2, and "5" sends sets 1 through
        ' 4 in order with a WaitTicker(10) pause after each.
        If Val(AVC5cavNumber) > 0 And Val(AVC5cavNumber) < 6 Then
            gbCommandButtons.Enabled = False
            Select Case AVC5cavNumber
                Case "1"
                    CallAVC5ButtomCommand("AVC5cavSetName1")
                Case "2"
                    CallAVC5ButtomCommand("AVC5cavSetName2")
                Case "3"
                    CallAVC5ButtomCommand("AVC5cavSetName3")
                Case "4"
                    CallAVC5ButtomCommand("AVC5cavSetName4")
                Case "5"
                    CallAVC5ButtomCommand("AVC5cavSetName1")
                    WaitTicker(10)
                    CallAVC5ButtomCommand("AVC5cavSetName2")
                    WaitTicker(10)
                    CallAVC5ButtomCommand("AVC5cavSetName3")
                    WaitTicker(10)
                    CallAVC5ButtomCommand("AVC5cavSetName4")
                    WaitTicker(10)
            End Select
            gbCommandButtons.Enabled = True
        End If
    End Sub

    Private Sub btnAVC5_Mark_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_Mark.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("mark")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_flshRest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_flshRest.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("flshRest")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_flshWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_flshWrite.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("flshWrite")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_flshDflt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_flshDflt.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("flshDflt")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_sysReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_sysReset.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("sysReset")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_dataDump_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_dataDump.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("dataDump")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_bslReq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_bslReq.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("bslReq")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_KpCal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_KpCal.Click
        gbCommandButtons.Enabled = False
        CallAVC5ButtomCommand("AVC5KpCal")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_KiCal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_KiCal.Click
        gbCommandButtons.Enabled = False
        CallAVC5ButtomCommand("AVC5KiCal")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_setClk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_setClk.Click
        gbCommandButtons.Enabled = False
        CallAVC5ButtomCommand("AVC5setClk")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_sashDef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_sashDef.Click
        gbCommandButtons.Enabled = False
        CallAVC5ButtomCommand("AVC5sashDef")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_purgeCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_purgeCfg.Click
        gbCommandButtons.Enabled = False
        CallAVC5ButtomCommand("AVC5purgeCfg")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_vavCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_vavCfg.Click
        Dim AVC5vavNumber As String
        ' Unlike the other prompts this one counts from zero: configurations 0 to 3, with 4 for
        ' all, and the default answer is "0".
        AVC5vavNumber = InputBox("vavCfg Number (0-3, Select 4 for all)", "Select Channel", "0")
        ' The lower bound is inclusive, so Cancel passes this check, because its empty string has
        ' Val 0. The empty text then matches no case, so nothing is sent and the group is just
        ' re-enabled.
        If Val(AVC5vavNumber) >= 0 And Val(AVC5vavNumber) <= 4 Then
            gbCommandButtons.Enabled = False
            Select Case AVC5vavNumber
                Case "0"
                    CallAVC5ButtomCommand("AVC5vavCfg_0")
                Case "1"
                    CallAVC5ButtomCommand("AVC5vavCfg_1")
                Case "2"
                    CallAVC5ButtomCommand("AVC5vavCfg_2")
                Case "3"
                    CallAVC5ButtomCommand("AVC5vavCfg_3")
                Case "4"
                    CallAVC5ButtomCommand("AVC5vavCfg_0")
                    WaitTicker(10)
                    CallAVC5ButtomCommand("AVC5vavCfg_1")
                    WaitTicker(10)
                    CallAVC5ButtomCommand("AVC5vavCfg_2")
                    WaitTicker(10)
                    CallAVC5ButtomCommand("AVC5vavCfg_3")
                    WaitTicker(10)
            End Select
            gbCommandButtons.Enabled = True
        End If
    End Sub

    Private Sub btnAVC5_EnrgConsAlrm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_EnrgConsAlrm.Click
        gbCommandButtons.Enabled = False
        CallAVC5ButtomCommand("AVC5EnrgConsAlrm")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_BACnetFHSetpoint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_BACnetFHSetpoint.Click
        gbCommandButtons.Enabled = False
        CallAVC5ButtomCommand("AVC5BACnetFHSetpoint")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_demoMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_demoMode.Click
        gbCommandButtons.Enabled = False
        CallButtomCommand("demoMode")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_diCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_diCfg.Click
        Dim AVC5vavNumber As String
        ' DI channels also count from zero: 0 and 1, with 2 for both. As with vavCfg, Cancel
        ' passes the >= 0 check through Val but matches no case and sends nothing.
        AVC5vavNumber = InputBox("DI Channel Number (0-1, Select 2 for all)", "Select Channel", "0")
        If Val(AVC5vavNumber) >= 0 And Val(AVC5vavNumber) <= 2 Then
            gbCommandButtons.Enabled = False
            Select Case AVC5vavNumber
                Case "0"
                    CallAVC5ButtomCommand("AVC5diCfg0")
                Case "1"
                    CallAVC5ButtomCommand("AVC5diCfg1")
                Case "2"
                    ' Choice 2 sends channel 0 and then channel 1 back to back, with no WaitTicker
                    ' call between or after them.
                    CallAVC5ButtomCommand("AVC5diCfg0")
                    CallAVC5ButtomCommand("AVC5diCfg1")
            End Select
            gbCommandButtons.Enabled = True
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        gbCommandButtons.Enabled = False
        ' One click runs AVC5QueryAllCalls as a single step, and the command group stays disabled
        ' for its whole duration.
        AVC5QueryAllCalls()
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnTestFunction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestFunction.Click
        gbCommandButtons.Enabled = False
        ' v1 through v7 are all set to Nothing before Write_AVC5_vavCfg_0 runs, so none of them
        ' still holds a value from an earlier click when the write starts.
        v1 = Nothing
        v2 = Nothing
        v3 = Nothing
        v4 = Nothing
        v5 = Nothing
        v6 = Nothing
        v7 = Nothing
        Write_AVC5_vavCfg_0()
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_resetBluetooth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_resetBluetooth.Click
        gbCommandButtons.Enabled = False
        CallAVC5ButtomCommand("AVC5resetBluetooth")
        gbCommandButtons.Enabled = True
    End Sub

    Private Sub btnAVC5_sysInfo1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAVC5_sysInfo1.Click
        gbCommandButtons.Enabled = False
        ' The key here is sysInfo1AVC5, with AVC5 at the end rather than the start, and it goes
        ' through CallButtomCommand, not the AVC5 dispatcher.
        CallButtomCommand("sysInfo1AVC5")
        gbCommandButtons.Enabled = True
    End Sub


#End Region

#Region "Bluetooth"

    ''' <summary>
    ''' Handles one scan result. Every step that touches controls or the bound list is wrapped in
    ''' Invoke, which runs it on the form's thread and waits for it to finish, so this can be called
    ''' from another thread.
    ''' </summary>
    Private Sub AdReceived(ByVal scanInfo As ScanInfo)

        ' The first two characters of the advertised name are dropped, so a 12-character name
        ' keeps its last 10. A name shorter than two characters makes Substring throw
        ' ArgumentOutOfRangeException before anything is added.
        Dim desc = scanInfo.Name.Substring(2)

        ' The shortened name is written back into the ScanInfo itself, so the combo box and list
        ' box bound to discoveredDevices display it.
        scanInfo.Name = desc
        ' Every advertisement adds an entry; nothing here checks whether the same unit is already
        ' in the list.
        Invoke(New CrossThreadInvoke(Sub() discoveredDevices.Add(scanInfo)))
        ' The counter is incremented on the calling thread, outside Invoke, and only then
        ' displayed; btnStartScanningForDevices_Click sets it back to 0.
        NumberOfDiscoveredDevices += 1
        Invoke(New CrossThreadInvoke(AddressOf UpdateNumberOfDiscoveredDevices))
        ' UpdateComboBox runs after the add, so the selection made when the item was added is
        ' cleared again.
        Invoke(New CrossThreadInvoke(AddressOf UpdateComboBox))
        Invoke(New CrossThreadInvoke(Sub() cmboComBT.Enabled = True))
    End Sub

    ''' <summary>
    ''' A parameterless delegate that lets both lambdas and method addresses be passed to
    ''' Control.Invoke.
    ''' </summary>
    Private Delegate Sub CrossThreadInvoke()

    Private Sub UpdateNumberOfDiscoveredDevices()
        ' A count of 3 shows as "( 3 )", in the same form as the "( 0 )" written when a scan
        ' starts.
        lblNumberOfUnitsFound.Text = "( " & NumberOfDiscoveredDevices & " )"
    End Sub

    ''' <summary>
    ''' The bound list selects its first unit when one is added; the selection is cleared so that
    ''' a unit is connected only when the user picks it.
    ''' </summary>
    Private Sub UpdateComboBox()
        cmboComBT.SelectedIndex = -1
        ' The prompt text is set after SelectedIndex is cleared, so the box shows the prompt
        ' rather than an item. The leading spaces pad it inside the box.
        cmboComBT.Text = "        Select BT Device"
    End Sub

    ''' <summary>
    ''' Starts taking the connected unit's messages and status changes, and the ping timer that
    ''' keeps the link open. False when no unit is paired.
    ''' </summary>
    Private Function ReadKeystream() As Boolean
        If connectedDevice Is Nothing Then Return False
        BLEHelper.ConnectedDevice = connectedDevice
        ' Handlers are removed before they are added. RemoveHandler does nothing when a handler is
        ' not attached, so calling this again for the same unit leaves one copy of each handler
        ' and each message is handled once.
        RemoveHandler connectedDevice.ConnectionStatusChanged, AddressOf StatusChanged
        RemoveHandler connectedDevice.MessageReceived, AddressOf MessageReceived
        AddHandler connectedDevice.ConnectionStatusChanged, AddressOf StatusChanged
        AddHandler connectedDevice.MessageReceived, AddressOf MessageReceived
        ' BTstopwatch restarts from zero at the moment the connection timer is started.
        BTstopwatch.Restart()
        tmrBluetoothConnectionTimer.Start()
        ' The handlers and the timer are set up even when the unit is not in Paired mode; the
        ' return value only reports that mode.
        Return connectedDevice.Mode = BLEConnectionMode.Paired
    End Function

    Private Sub btnStartScanningForDevices_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStartScanningForDevices.Click
        ' Any running scan is stopped first, so the new scan always starts from a stopped state.
        BLEHelper.Instance.StopScan()
        lbBTDevices.Enabled = False
        NumberOfDiscoveredDevices = 0
        lblNumberOfUnitsFound.Text = "( 0 )"
        ' A unit that is still connected is disconnected, and its two handlers are then detached
        ' from StatusChanged and MessageReceived.
        If Not connectedDevice Is Nothing Then
            BLEHelper.ConnectedDevice.Disconnect()
            RemoveHandler connectedDevice.ConnectionStatusChanged, AddressOf StatusChanged
            RemoveHandler connectedDevice.MessageReceived, AddressOf MessageReceived
        End If

        discoveredDevices.Clear()

        ' Both controls get a new BindingSource over the same discoveredDevices list, so entries
        ' that AdReceived adds appear in the combo box and the list box alike.
        cmboComBT.DataSource = New BindingSource With {.DataSource = discoveredDevices}
        lbBTDevices.DataSource = New BindingSource With {.DataSource = discoveredDevices}

        ' Val takes the leading number in the text box, so "-80" gives -80 and non-numeric text
        ' gives 0. CInt then rounds a fractional value such as -72.5 to the nearest even integer,
        ' -72.
        BLEHelper.Instance.StartScan(CInt(Val(txtMinRssi.Text)))
        ' The progress bar is reset to 0 and shown before the scan timer starts.
        pbBluetoothScanProgress.Value = 0
        pbBluetoothScanProgress.Visible = True
        tmrBluetoothScanTimer.Start()
    End Sub

    Private Sub MessageReceived(ByVal deviceInformation As ScanInfo, ByVal message As String)
        ' Carriage returns are stripped first, so each message is stored without its own line
        ' ending and each append below adds exactly one separator.
        message = message.Replace(vbCr, "")
        Console.WriteLine("Message Received - Device: " & deviceInformation.Name & " Message: " & message)
        ' InStr returns 0 when "ping" is absent, so ping replies never overwrite the last other
        ' reply shown in txtReceived; the console line above still logs them.
        If InStr(message, "ping") = 0 Then txtReceived.Text = message
        ' While RequestAimTotalizerList is set, every message, including pings, is appended as its
        ' own line ending in CR LF.
        If RequestAimTotalizerList Then AimTotalizerListing &= message & vbCrLf
        ' During a data dump the text builds up in ddString with a single CR after each message,
        ' which is a different separator from the totalizer listing's.
        If DataDumpInProgress Then ddString = ddString & message & Chr(13)
    End Sub

    Private Sub StatusChanged(ByVal scanInfo As ScanInfo, ByVal oldStatus As BLEStatus, ByVal newStatus As BLEStatus)

        ' Every status change, whatever oldStatus and newStatus are, re-enables the connect
        ' button, disconnects the unit and shows the zero-bar signal image.
        btnBTConnect.Enabled = True

        BLEHelper.ConnectedDevice.Disconnect()
        PnlSignalStrength.BackgroundImage = My.Resources.Bar0

        ' A message box appears only when BleUserStatus is set, and UserBTDisconnect chooses
        ' between the disconnect notice and the failure notice. BleUserStatus ends False in both
        ' branches, so a later status change shows nothing until it is set again.
        If BleUserStatus = True Then
            If UserBTDisconnect = True Then
                MsgBox("Disconnected from " & connectedDevice.Info.Name & ".", MsgBoxStyle.OkOnly, "Connection Status")
                UserBTDisconnect = False
                ' Only a user-requested disconnect clears UserBTDisconnect and resets the connect
                ' progress bar to an empty continuous bar.
                pbAVCConnect.Style = ProgressBarStyle.Continuous
                pbAVCConnect.Value = 0
            Else
                MsgBox("Connection to " & connectedDevice.Info.Name & " has FAILED. Your changes have NOT been saved. Please reconnect to save changes.", MsgBoxStyle.OkOnly, "Connection Status")
            End If
            BleUserStatus = False
            ' DeviceAvailable is cleared and the wait cursor is dropped in both branches, so the
            ' form stops showing that it is waiting on the unit.
            DeviceAvailable = False
            UseWaitCursor = False
            Cursor = Cursors.Default
        End If
    End Sub


    Private Sub cmboComBT_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmboComBT.DropDown

    End Sub

#End Region

End Class
