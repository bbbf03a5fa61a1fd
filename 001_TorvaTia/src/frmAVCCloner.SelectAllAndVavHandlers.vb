' Keeps the cloner form's selection checkboxes in step. Two master boxes set or clear every plain
' CheckBox that sits directly inside the form's group boxes. One shared handler keeps the two
' masters from contradicting a manual choice, keeps a running count and colours each box. Because
' the master loops work by changing CheckState, every box that actually flips raises
' CheckedChanged, so the shared handler runs once per flipped box and the count follows. Other
' handlers pass state changes with their output entries to updateOutputList, or build hover
' tooltips from text boxes reached through frmAVCViewer, read at the moment of hovering.
Imports TorvaTia.frmAVCViewer
Partial Public Class frmAVCCloner
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Acts only when the box becomes checked, so the shared handler can clear Select All after a
    ''' single box is unticked without this handler undoing the user's other choices.
    ''' </summary>
    Private Sub cbSelectAll_CheckedChanged(sender As Object, e As EventArgs) Handles cbSelectAll.CheckedChanged
        If cbSelectAll.Checked = True Then
            ' Clearing the opposite master before the loop means the shared handler, run for each
            ' box flipped below, finds Select None already off and only updates the count and
            ' colour.
            cbSelectNone.Checked = False

            ' Walks only the form's direct children, so a checkbox outside any GroupBox, or nested
            ' deeper than one GroupBox, is never touched.
            For Each control In Me.Controls
                ' Uses exact type equality, so a control of a class derived from GroupBox (or from
                ' CheckBox below) is skipped.
                If control.GetType() = GetType(System.Windows.Forms.GroupBox) Then
                    For Each checkbox In control.Controls
                        If checkbox.GetType = (GetType(CheckBox)) Then
                            ' If Select None lives in one of these group boxes, skipping it keeps
                            ' the loop from checking it, which would fire its handler and clear
                            ' everything again.
                            If checkbox.Name <> cbSelectNone.Name Then
                                ' Only boxes that were unchecked raise CheckedChanged here;
                                ' already-checked boxes, Select All included, raise nothing, so
                                ' the count is not raised twice for them.
                                checkbox.CheckState = CheckState.Checked
                            End If
                        End If
                    Next
                End If
            Next
        End If

    End Sub

    Private Sub cbSelectNone_CheckedChanged(sender As Object, e As EventArgs) Handles cbSelectNone.CheckedChanged
        ' Mirrors Select All: acts only on becoming checked, so being cleared by the shared
        ' handler does nothing here.
        If cbSelectNone.Checked = True Then
            ' Cleared first so the shared handler, run for each box unticked below, has no master
            ' left to switch off.
            cbSelectAll.Checked = False

            For Each control In Me.Controls
                If control.GetType() = GetType(System.Windows.Forms.GroupBox) Then
                    For Each checkbox In control.Controls
                        If checkbox.GetType = (GetType(CheckBox)) Then
                            ' This handler is attached only to cbSelectNone, so sender is that
                            ' box; as sender is Object, Name is resolved by late binding.
                            If checkbox.Name <> sender.Name Then
                                ' Example: with 10 of the boxes ticked, only those 10 raise
                                ' CheckedChanged here, the shared handler subtracts 1 for each,
                                ' and the count falls by 10.
                                checkbox.CheckState = CheckState.Unchecked
                            End If
                        End If
                    Next
                End If
            Next
        End If
    End Sub


    ''' <summary>
    ''' One handler for all the selection boxes; sender is typed Object, so Checked and ForeColor
    ''' are resolved by late binding at run time.
    ''' </summary>
    Private Sub cbaoCfg1_CheckedChanged(sender As Object, e As EventArgs) Handles cbdoSet.CheckedChanged, cbActLimit.CheckedChanged, cbCfmBiasSet.CheckedChanged, cbaiScale4.CheckedChanged, cbaiScale3.CheckedChanged, cbaiScale2.CheckedChanged, cbAiScale1.CheckedChanged, cbaoScale4.CheckedChanged, cbaoScale3.CheckedChanged, cbaoScale2.CheckedChanged, cbaoScale1.CheckedChanged, cbaoCfg4.CheckedChanged, cbaoCfg3.CheckedChanged, cbaoCfg2.CheckedChanged, cbActOvr.CheckedChanged, cbaoCfg1.CheckedChanged, cbActCh.CheckedChanged, cbPurgeCfg.CheckedChanged, cbFlshCnt.CheckedChanged, cbDevAlrm.CheckedChanged, cbflSafeSet.CheckedChanged, cbflPid.CheckedChanged, cbflFact.CheckedChanged, cbFlUnits.CheckedChanged, cbfArea.CheckedChanged, cbdiCfg1.CheckedChanged, cbdiCfg0.CheckedChanged, cbFiltc.CheckedChanged, cbVlvId2.CheckedChanged, cbVlvId1.CheckedChanged, cbCavSetName3.CheckedChanged, cbCavSetName2.CheckedChanged, cbCavSetName1.CheckedChanged, cbCavSet.CheckedChanged, cbBACnetFHSetpoint.CheckedChanged, cbavSet.CheckedChanged, cbMaxCfm.CheckedChanged, cbSashDef.CheckedChanged, cbVavCfg3.CheckedChanged, cbVavCfg2.CheckedChanged, cbVavCfg1.CheckedChanged, cbVavCfg0.CheckedChanged, cbCavSetName0.CheckedChanged
        ' Unticking any box while Select All is on turns Select All off; that master's handler
        ' ignores the change because it only acts when checked.
        If sender.Checked = False And cbSelectAll.Checked = True Then
            cbSelectAll.Checked = False
        ElseIf sender.Checked = True And cbSelectNone.Checked = True Then
            cbSelectNone.Checked = False
        End If


        ' The count is a running tally, not a recount: it stays right only if its starting value
        ' matched the ticked boxes and every change of these boxes passes through here.
        If sender.Checked = False Then
            checkCount -= 1
            ' Red marks a box that is left out; black marks one that is included.
            sender.ForeColor = Drawing.Color.IndianRed
        ElseIf sender.Checked = True Then
            checkCount += 1
            sender.ForeColor = Drawing.Color.Black
        End If

        ' Rewritten on every change, so the label shows the tally straight after each click or
        ' master action.
        lblCheckCount.Text = checkCount & "/32 Selected"
    End Sub

    Private Sub cbMaxCfm_CheckedChanged(sender As Object, e As EventArgs) Handles cbMaxCfm.CheckedChanged

    End Sub

    Private Sub cbMaxCfm_MouseEnter(sender As Object, e As EventArgs) Handles cbMaxCfm.MouseEnter
        ' Rebuilt on each hover, so the tooltip lists the viewer's two max-flow text values as
        ' they stand at that moment, joined by ", ".
        ToolTip1.SetToolTip(sender, "Value(s): " & frmAVCViewer.tbAVC6_maxCfm1_2.Text & ", " & frmAVCViewer.tbAVC6_maxCfm3_4.Text)
    End Sub

    Private Sub cbSashDef_CheckStateChanged(sender As Object, e As EventArgs) Handles cbSashDef.CheckStateChanged
        ' Passes the box itself with sashDefOut, the output entry tied to it; CheckStateChanged
        ' fires alongside CheckedChanged, so the count handler still runs too.
        updateOutputList(sender, sashDefOut)
    End Sub

    Private Sub cbSashDef_MouseEnter(sender As Object, e As EventArgs) Handles cbSashDef.MouseEnter
    End Sub

    Private Sub cbFlshCnt_MouseEnter(sender As Object, e As EventArgs) Handles cbFlshCnt.MouseEnter
        ' Shows the single flash-count value from the viewer as the box's tooltip.
        ToolTip1.SetToolTip(sender, "Value(s): " & frmAVCViewer.tbAVC6_FlashCount.Text)
    End Sub

    Private Sub cbActCh_CheckStateChanged(sender As Object, e As EventArgs) Handles cbActCh.CheckStateChanged

    End Sub

    Private Sub cbActCh_MouseEnter(sender As Object, e As EventArgs) Handles cbActCh.MouseEnter
        ' Single value: the viewer's active-channels text.
        ToolTip1.SetToolTip(sender, "Value(s): " & frmAVCViewer.tbAVC6_ActiveChannels.Text)
    End Sub


    Private Sub cbavSet_MouseEnter(sender As Object, e As EventArgs) Handles cbavSet.MouseEnter
        ' Three viewer values in this fixed order: mode, out-of-service minimum sash percent,
        ' out-of-service volume setpoint.
        ToolTip1.SetToolTip(sender, "Value(s): " & frmAVCViewer.tbAVC6_avSet1_Mode.Text & ", " & frmAVCViewer.tbAVC6_avSet2_oosMinSashPercent.Text & ", " & frmAVCViewer.tbAVC6_avSet3_oosVolCtrlStpt.Text)
    End Sub

    Private Sub cbActLimit_CheckStateChanged(sender As Object, e As EventArgs) Handles cbActLimit.CheckStateChanged
        ' Same pattern as the sash box: this box plus its one output entry, actLimitOut.
        updateOutputList(sender, actLimitOut)
    End Sub

    Private Sub cbActLimit_MouseEnter(sender As Object, e As EventArgs) Handles cbActLimit.MouseEnter
        ' Four values in order: low limit, high limit, deviation fault percent, fault delay.
        ToolTip1.SetToolTip(sender, "Value(s): " & frmAVCViewer.tbAVC6_actLimit_lo.Text & ", " & frmAVCViewer.tbAVC6_actLimit_hi.Text & ", " & frmAVCViewer.tbAVC6_actLimit_ActuatorDeviationFaultPercent.Text & ", " & frmAVCViewer.tbAVC6_actLimit_ActuatorFaultInDelay.Text)

    End Sub

    Private Sub cbflPid_MouseEnter(sender As Object, e As EventArgs) Handles cbflPid.MouseEnter
        ' Seven PID-related values in order: P, I, D, action, dead band, priority level, minimum
        ' flow.
        ToolTip1.SetToolTip(sender, "Value(s): " & frmAVCViewer.tbAVC6_flPid_P.Text & ", " & frmAVCViewer.tbAVC6_flPid_I.Text & ", " & frmAVCViewer.tbAVC6_flPid_D.Text & ", " & frmAVCViewer.tbAVC6_flPid_Action.Text & ", " & frmAVCViewer.tbAVC6_flPid_DeadBand.Text & ", " & frmAVCViewer.tbAVC6_flPid_BacPrioLvl.Text & ", " & frmAVCViewer.tbAVC6_flPid_MinFlow.Text)
    End Sub


    Private Sub cbVavCfg3_CheckStateChanged(sender As Object, e As EventArgs) Handles cbVavCfg3.CheckStateChanged
        ' One box drives six output entries; each call gets the same sender, so all six follow
        ' this box's state together.
        updateOutputList(sender, vavCfg3Out1)
        updateOutputList(sender, vavCfg3Out2)
        updateOutputList(sender, vavCfg3Out3)
        updateOutputList(sender, vavCfg3Out4)
        updateOutputList(sender, vavCfg3Out5)
        updateOutputList(sender, vavCfg3Out6)
    End Sub

    Private Sub cbVavCfg3_MouseEnter(sender As Object, e As EventArgs) Handles cbVavCfg3.MouseEnter
        With frmAVCViewer
            ' The With block reads every field from frmAVCViewer; the list runs setpoint, min and
            ' max volume, then the CFM, CFM-deviation, FV, FV-deviation and sash alarm groups,
            ' then the relay flag.
            ToolTip1.SetToolTip(sender, "Value(s): " & .tbAVC6_vavCfg3Setpoint.Text & ", " & .tbAVC6_vavCfg3CfmMinVol.Text & ", " & .tbAVC6_vavCfg3CfmMaxVol.Text & ", " & .tbAVC6_vavCfg3CfmAlarmInDelay.Text & ", " & .tbAVC6_vavCfg3CfmAlarmOutDelay.Text & ", " & .tbAVC6_vavCfg3CfmAlarmLowerLimit.Text & ", " & .tbAVC6_vavCfg3CfmAlarmUpperLimit.Text & ", " & .tbAVC6_vavCfg3CfmAlarmEnable.Text & ", " & .tbAVC6_vavCfg3CfmDevAlarmInDelay.Text & ", " & .tbAVC6_vavCfg3CfmDevAlarmOutDelay.Text & ", " & .tbAVC6_vavCfg3CfmDevAlarmLowerLimit.Text & ", " & .tbAVC6_vavCfg3CfmDevAlarmUpperLimit.Text & ", " & .tbAVC6_vavCfg3CfmDevAlarmEnable.Text & ", " & .tbAVC6_vavCfg3FvAlarmInDelay.Text & ", " & .tbAVC6_vavCfg3FvAlarmOutDelay.Text & ", " & .tbAVC6_vavCfg3FvAlarmLowerLimit.Text & ", " & .tbAVC6_vavCfg3FvAlarmUpperLimit.Text & ", " & .tbAVC6_vavCfg3FvAlarmEnable.Text & ", " & .tbAVC6_vavCfg3FvDevAlarmInDelay.Text & ", " & .tbAVC6_vavCfg3FvDevAlarmOutDelay.Text & ", " & .tbAVC6_vavCfg3FvDevAlarmLowerLimit.Text & ", " & .tbAVC6_vavCfg3FvDevAlarmUpperLimit.Text & ", " & .tbAVC6_vavCfg3FvDevAlarmEnable.Text & ", " & .tbAVC6_vavCfg3SashPositionAlarmInDelay.Text & ", " & .tbAVC6_vavCfg3SashPositionAlarmOutDelay.Text & ", " & .tbAVC6_vavCfg3SashPositionAlarmLowerLimit.Text & ", " & .tbAVC6_vavCfg3SashPositionAlarmUpperLimit.Text & ", " & .tbAVC6_vavCfg3SashPositionAlarmEnable.Text & ", " & .tbAVC6_vavCfg3RelayInverted.Text)
        End With
    End Sub

    Private Sub cbVavCfg2_CheckStateChanged(sender As Object, e As EventArgs) Handles cbVavCfg2.CheckStateChanged
        ' Same six-entry pattern as cbVavCfg3, using the vavCfg2 outputs.
        updateOutputList(sender, vavCfg2Out1)
        updateOutputList(sender, vavCfg2Out2)
        updateOutputList(sender, vavCfg2Out3)
        updateOutputList(sender, vavCfg2Out4)
        updateOutputList(sender, vavCfg2Out5)
        updateOutputList(sender, vavCfg2Out6)
    End Sub

    Private Sub cbVavCfg2_MouseEnter(sender As Object, e As EventArgs) Handles cbVavCfg2.MouseEnter
        With frmAVCViewer
            ' Same field order as the vavCfg3 tooltip, taken from the vavCfg2 text boxes.
            ToolTip1.SetToolTip(sender, "Value(s): " & .tbAVC6_vavCfg2Setpoint.Text & ", " & .tbAVC6_vavCfg2CfmMinVol.Text & ", " & .tbAVC6_vavCfg2CfmMaxVol.Text & ", " & .tbAVC6_vavCfg2CfmAlarmInDelay.Text & ", " & .tbAVC6_vavCfg2CfmAlarmOutDelay.Text & ", " & .tbAVC6_vavCfg2CfmAlarmLowerLimit.Text & ", " & .tbAVC6_vavCfg2CfmAlarmUpperLimit.Text & ", " & .tbAVC6_vavCfg2CfmAlarmEnable.Text & ", " & .tbAVC6_vavCfg2CfmDevAlarmInDelay.Text & ", " & .tbAVC6_vavCfg2CfmDevAlarmOutDelay.Text & ", " & .tbAVC6_vavCfg2CfmDevAlarmLowerLimit.Text & ", " & .tbAVC6_vavCfg2CfmDevAlarmUpperLimit.Text & ", " & .tbAVC6_vavCfg2CfmDevAlarmEnable.Text & ", " & .tbAVC6_vavCfg2FvAlarmInDelay.Text & ", " & .tbAVC6_vavCfg2FvAlarmOutDelay.Text & ", " & .tbAVC6_vavCfg2FvAlarmLowerLimit.Text & ", " & .tbAVC6_vavCfg2FvAlarmUpperLimit.Text & ", " & .tbAVC6_vavCfg2FvAlarmEnable.Text & ", " & .tbAVC6_vavCfg2FvDevAlarmInDelay.Text & ", " & .tbAVC6_vavCfg2FvDevAlarmOutDelay.Text & ", " & .tbAVC6_vavCfg2FvDevAlarmLowerLimit.Text & ", " & .tbAVC6_vavCfg2FvDevAlarmUpperLimit.Text & ", " & .tbAVC6_vavCfg2FvDevAlarmEnable.Text & ", " & .tbAVC6_vavCfg2SashPositionAlarmInDelay.Text & ", " & .tbAVC6_vavCfg2SashPositionAlarmOutDelay.Text & ", " & .tbAVC6_vavCfg2SashPositionAlarmLowerLimit.Text & ", " & .tbAVC6_vavCfg2SashPositionAlarmUpperLimit.Text & ", " & .tbAVC6_vavCfg2SashPositionAlarmEnable.Text & ", " & .tbAVC6_vavCfg2RelayInverted.Text)
        End With
    End Sub


    Private Sub cbVavCfg1_CheckStateChanged(sender As Object, e As EventArgs) Handles cbVavCfg1.CheckStateChanged
        ' Same six-entry pattern, using the vavCfg1 outputs.
        updateOutputList(sender, vavCfg1Out1)
        updateOutputList(sender, vavCfg1Out2)
        updateOutputList(sender, vavCfg1Out3)
        updateOutputList(sender, vavCfg1Out4)
        updateOutputList(sender, vavCfg1Out5)
        updateOutputList(sender, vavCfg1Out6)
    End Sub

    Private Sub cbVavCfg1_MouseEnter(sender As Object, e As EventArgs) Handles cbVavCfg1.MouseEnter
        With frmAVCViewer
            ' Same field order as the other VAV tooltips, taken from the vavCfg1 text boxes.
            ToolTip1.SetToolTip(sender, "Value(s): " & .tbAVC6_vavCfg1Setpoint.Text & ", " & .tbAVC6_vavCfg1CfmMinVol.Text & ", " & .tbAVC6_vavCfg1CfmMaxVol.Text & ", " & .tbAVC6_vavCfg1CfmAlarmInDelay.Text & ", " & .tbAVC6_vavCfg1CfmAlarmOutDelay.Text & ", " & .tbAVC6_vavCfg1CfmAlarmLowerLimit.Text & ", " & .tbAVC6_vavCfg1CfmAlarmUpperLimit.Text & ", " & .tbAVC6_vavCfg1CfmAlarmEnable.Text & ", " & .tbAVC6_vavCfg1CfmDevAlarmInDelay.Text & ", " & .tbAVC6_vavCfg1CfmDevAlarmOutDelay.Text & ", " & .tbAVC6_vavCfg1CfmDevAlarmLowerLimit.Text & ", " & .tbAVC6_vavCfg1CfmDevAlarmUpperLimit.Text & ", " & .tbAVC6_vavCfg1CfmDevAlarmEnable.Text & ", " & .tbAVC6_vavCfg1FvAlarmInDelay.Text & ", " & .tbAVC6_vavCfg1FvAlarmOutDelay.Text & ", " & .tbAVC6_vavCfg1FvAlarmLowerLimit.Text & ", " & .tbAVC6_vavCfg1FvAlarmUpperLimit.Text & ", " & .tbAVC6_vavCfg1FvAlarmEnable.Text & ", " & .tbAVC6_vavCfg1FvDevAlarmInDelay.Text & ", " & .tbAVC6_vavCfg1FvDevAlarmOutDelay.Text & ", " & .tbAVC6_vavCfg1FvDevAlarmLowerLimit.Text & ", " & .tbAVC6_vavCfg1FvDevAlarmUpperLimit.Text & ", " & .tbAVC6_vavCfg1FvDevAlarmEnable.Text & ", " & .tbAVC6_vavCfg1SashPositionAlarmInDelay.Text & ", " & .tbAVC6_vavCfg1SashPositionAlarmOutDelay.Text & ", " & .tbAVC6_vavCfg1SashPositionAlarmLowerLimit.Text & ", " & .tbAVC6_vavCfg1SashPositionAlarmUpperLimit.Text & ", " & .tbAVC6_vavCfg1SashPositionAlarmEnable.Text & ", " & .tbAVC6_vavCfg1RelayInverted.Text)
        End With
    End Sub

    Private Sub cbVavCfg0_CheckStateChanged(sender As Object, e As EventArgs) Handles cbVavCfg0.CheckStateChanged
        ' Same six-entry pattern, using the vavCfg0 outputs.
        updateOutputList(sender, vavCfg0Out1)
        updateOutputList(sender, vavCfg0Out2)
        updateOutputList(sender, vavCfg0Out3)
        updateOutputList(sender, vavCfg0Out4)
        updateOutputList(sender, vavCfg0Out5)
        updateOutputList(sender, vavCfg0Out6)
    End Sub
End Class
