' Handles the editing, device-query and shutdown events of the master parameter window. Typing in
' a field or committing a combo choice only enables the matching write button. The write handlers
' copy control text into the shared v1 to v6 values, call a write routine that takes no arguments,
' pause, then reload the boxes from shared values and disable the button again. AIM query handlers
' lock the command group on frmCommunications while a query runs, then show the shared AccuNet
' result. Closing stops frmMain's timers and offers to save unsaved changes to flash, then returns
' the user to frmCommunications and closes the port; loading places the window and chooses its
' title and tabs.
Partial Public Class frmViewAll
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any key except Tab counts as an edit, so tabbing through the boxes leaves the write button
    ''' disabled. Arrow keys or Shift, however, do enable it; only btn_Write_lfecCut_Click disables
    ''' it again.
    ''' </summary>
    Private Sub txt_lfecCut2_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_lfecCut2.KeyDown
        If e.KeyCode <> Keys.Tab Then
            btn_Write_lfecCut.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' The cut boxes all share btn_Write_lfecCut, so an edit in any of them sends the whole group
    ''' when the button is clicked.
    ''' </summary>
    Private Sub txt_lfecCut3_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_lfecCut3.KeyDown
        If e.KeyCode <> Keys.Tab Then
            btn_Write_lfecCut.Enabled = True
        End If
    End Sub

    Private Sub txt_lfecCut4_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_lfecCut4.KeyDown
        If e.KeyCode <> Keys.Tab Then
            btn_Write_lfecCut.Enabled = True
        End If
    End Sub

    Private Sub txt_lfecCut5_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_lfecCut5.KeyDown
        If e.KeyCode <> Keys.Tab Then
            btn_Write_lfecCut.Enabled = True
        End If
    End Sub

    Private Sub txt_lfecCut6_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_lfecCut6.KeyDown
        If e.KeyCode <> Keys.Tab Then
            btn_Write_lfecCut.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The Off boxes enable their own button, separate from the Cut and On groups, so only the
    ''' group that was edited needs to be written.
    ''' </summary>
    Private Sub txt_lfecOff2_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_lfecOff2.KeyDown
        If e.KeyCode <> Keys.Tab Then
            btn_Write_lfecOff.Enabled = True
        End If

    End Sub

    Private Sub txt_lfecOff3_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_lfecOff3.KeyDown
        If e.KeyCode <> Keys.Tab Then
            btn_Write_lfecOff.Enabled = True
        End If
    End Sub

    Private Sub txt_lfecOff4_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_lfecOff4.KeyDown
        If e.KeyCode <> Keys.Tab Then
            btn_Write_lfecOff.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The On boxes follow the same rule with btn_Write_lfecOn.
    ''' </summary>
    Private Sub txt_lfecOn2_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_lfecOn2.KeyDown
        If e.KeyCode <> Keys.Tab Then
            btn_Write_lfecOn.Enabled = True
        End If
    End Sub

    Private Sub txt_lfecOn3_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_lfecOn3.KeyDown
        If e.KeyCode <> Keys.Tab Then
            btn_Write_lfecOn.Enabled = True
        End If
    End Sub

    Private Sub txt_lfecOn4_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_lfecOn4.KeyDown
        If e.KeyCode <> Keys.Tab Then
            btn_Write_lfecOn.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' This box shares btn_Write_maxCfm with txt_maxCfmLocal and txt_maxCfmSystem further down.
    ''' </summary>
    Private Sub txt_maxCfm3_4_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_maxCfm3_4.KeyDown
        If e.KeyCode <> Keys.Tab Then
            btn_Write_maxCfm.Enabled = True
        End If

    End Sub

    Private Sub txt_AoCfg1Mode_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode <> Keys.Tab Then
            btn_Write_aoCfg.Enabled = True
        End If
    End Sub

    Private Sub txt_AoCfg1Units_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode <> Keys.Tab Then
            btn_Write_aoCfg.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' btn_Write_aoCfg is also enabled by a committed choice in cmbo_AoCfg1Mode.
    ''' </summary>
    Private Sub txt_AoCfg1UserSetting_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txt_AoCfg1UserSetting.KeyDown
        If e.KeyCode <> Keys.Tab Then
            btn_Write_aoCfg.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The BACnet object name and description enable btn_Write_bacBaud, so these edits go out
    ''' through that button's handler rather than a button of their own.
    ''' </summary>
    Private Sub txt_BACnetDeviceObjectName_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txt_BACnetDeviceObjectName.KeyDown
        If e.KeyCode <> Keys.Tab Then
            btn_Write_bacBaud.Enabled = True
        End If
    End Sub

    Private Sub txt_BACnetDeviceObjectDescription_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txt_BACnetDeviceObjectDescription.KeyDown
        If e.KeyCode <> Keys.Tab Then
            btn_Write_bacBaud.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' SelectionChangeCommitted fires only when the user picks an item, not when code sets the
    ''' selection. Refilling the combo from device data therefore does not enable the write button.
    ''' </summary>
    Private Sub cmbo_AoCfg1Mode_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles cmbo_AoCfg1Mode.SelectionChangeCommitted
        btn_Write_aoCfg.Enabled = True
    End Sub

    ''' <summary>
    ''' Both flow-unit combos share btn_Write_flUnits.
    ''' </summary>
    Private Sub cmbo_flUnitsBacnet_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles cmbo_flUnitsBacnet.SelectionChangeCommitted
        btn_Write_flUnits.Enabled = True
    End Sub

    Private Sub cmbo_flUnitsDisplay_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles cmbo_flUnitsDisplay.SelectionChangeCommitted
        btn_Write_flUnits.Enabled = True

    End Sub

    ''' <summary>
    ''' Write_lfecCut takes no arguments, so the six texts are staged in v1 to v6 first. The
    ''' assignments must come before the call, and the order of the boxes sets which value lands in
    ''' which slot.
    ''' </summary>
    Private Sub btn_Write_lfecCut_Click(sender As System.Object, e As System.EventArgs) Handles btn_Write_lfecCut.Click

        v1 = txt_lfecCut1.Text
        v2 = txt_lfecCut2.Text
        v3 = txt_lfecCut3.Text
        v4 = txt_lfecCut4.Text
        v5 = txt_lfecCut5.Text
        v6 = txt_lfecCut6.Text

        Call Write_lfecCut()
        ' The short pause comes before the button is disabled and the boxes are refilled.
        Call WaitTicker(10)
        btn_Write_lfecCut.Enabled = False

        ' The boxes are refilled from the LFECCut values rather than left as typed, so afterwards
        ' they show what those variables hold. The mapping alternates: box 1 gets Disable1_2, box
        ' 2 Enable1_2, box 3 Disable3_4, box 4 Enable3_4, and the last two get the side-flow Hz
        ' and valve-percent values.
        txt_lfecCut1.Text = LFECCutDisable1_2
        txt_lfecCut2.Text = LFECCutEnable1_2
        txt_lfecCut3.Text = LFECCutDisable3_4
        txt_lfecCut4.Text = LFECCutEnable3_4
        txt_lfecCut5.Text = HzToDisableLFEC1SideFlow
        txt_lfecCut6.Text = ValvePercentToDisableLFEC1SideFlow

    End Sub

    ''' <summary>
    ''' Each calibration combo has its own write button, so the two calibration sets are written
    ''' separately.
    ''' </summary>
    Private Sub cmbo_CfmCal0_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles cmbo_CfmCal0.SelectionChangeCommitted
        btn_Write_cfmCal_0.Enabled = True

    End Sub

    Private Sub cmbo_CfmCal1_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles cmbo_CfmCal1.SelectionChangeCommitted
        btn_Write_cfmCal_1.Enabled = True
    End Sub

    ''' <summary>
    ''' Close raises FormClosing and then, unless that handler cancels, FormClosed, both below.
    ''' </summary>
    Private Sub CloseToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs only if FormClosing did not cancel, and acts only while frmMain is hidden. In that case
    ''' this window is the active UI, and closing it hands control back to frmCommunications. The
    ''' three timers are stopped first so that no poll or display tick runs against the port while
    ''' it is being closed.
    ''' </summary>
    Private Sub frmViewAll_FormClosed(ByVal sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            If frmMain.Visible = False Then
                frmMain.tmrPollForActiveData.Enabled = False
                frmMain.tmrUpdateDisplayData.Enabled = False
                frmMain.tmrCommFlash.Enabled = False

                ' After the pause, the port selection is cleared and the command group and menu
                ' items are disabled, so the user has to connect again before sending commands.
                ' Only then is frmCommunications shown.
                Call WaitTicker(10)
                frmCommunications.cmboComPort.Text = Nothing
                frmCommunications.gbCommandButtons.Enabled = False
                frmCommunications.MainDisplayToolStripMenuItem.Enabled = False
                frmCommunications.AllParametersToolStripMenuItem.Enabled = False
                frmCommunications.Visible = True

                ' The force flag is reset here so that a later close of a parameter window goes
                ' through the flash prompt again.
                ForceCloseFromMainUI = False
                CloseCommPort()

            End If
        Catch Ex As Exception
            ' In debug mode, the full exception is shown and the user is offered a forced exit.
            ' Answering Yes sets ForceCloseFromMainUI so that closing handlers reached during
            ' Application.Exit skip the flash prompt, and End then stops the process.
            If DebugModeFlag = True Then
                MsgBox(Ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            ' The verbose flag is checked on its own, so when both flags are set the user sees
            ' both sets of message boxes.
            If DebugModeVFlag = True Then
                MsgBox(Ex.Message)
                MsgBox(Ex.StackTrace)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Asks about unsaved flash changes, but only when frmMain is hidden and the close was not
    ''' forced by the error path. Timers are stopped before the device is queried so that their
    ''' ticks do not interleave with the query.
    ''' </summary>
    Private Sub frmViewAll_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try

            If frmMain.Visible = False Then
                If ForceCloseFromMainUI = False Then
                    frmMain.tmrPollForActiveData.Enabled = False
                    frmMain.tmrUpdateDisplayData.Enabled = False
                    frmMain.tmrCommFlash.Enabled = False

                    Call WaitTicker(10)
                    ' Polling is switched off around the flDirty query and switched back on right
                    ' after.
                    PollForData = False
                    flDirty()
                    PollForData = True

                    Application.DoEvents()
                    TotalSeconds = 0

                    ' Val takes the leading number of flashDirty. A value of 0 means nothing is
                    ' waiting to be saved, so the handler exits and the close goes ahead without a
                    ' prompt. Any other value, such as 1, leads to the dialog.
                    If Val(flashDirty) = 0 Then
                        Exit Sub
                    Else
                        Dim DialogResult As DialogResult

                        ' No restores the last flash values, Cancel keeps the window open, and
                        ' Case Else handles the only remaining answer, Yes, by saving.
                        DialogResult = MessageBox.Show(vbCrLf & "Changes Made HAVE NOT Been Saved To Flash." & vbCrLf & vbCrLf & vbCrLf & "Save Changes To Flash?", "UPDATE FLASH", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation)

                        Select Case DialogResult

                            Case System.Windows.Forms.DialogResult.No
                                'IF THE USER DOES NOT WANT TO SAVE CHANGES TO FLASH, THEN SET VALUES BACK TO THE LAST KNOWN FLASH VALUES

                                PollForData = False
                                ' The restore is followed by a fresh flDirty query, so the dirty
                                ' state is read again after the reset. The longer 75 wait comes
                                ' before the confirmation message.
                                Write_flshRest()
                                Call WaitTicker(10)

                                Call flDirty()
                                Call WaitTicker(10)
                                PollForData = True
                                Call WaitTicker(75)
                                Call openMessageForm("CURRENT CHANGES WERE NOT SAVED. TRANSMITTER RESET FROM FLASH", Nothing, "")

                            Case System.Windows.Forms.DialogResult.Cancel
                                ' Setting e.Cancel keeps the form open, so FormClosed does not run
                                ' and the port stays open.
                                e.Cancel = True
                            Case Else
                                PollForData = False
                                ' flshCnt is read first so the write limit can be checked before
                                ' writing. For example, a count of 9998 passes the check and
                                ' writes, while 9999 only shows the critical message. In both
                                ' cases the window still closes.
                                Call flshCnt()
                                Call WaitTicker(10)

                                If Val(FlashCount) < 9999 Then
                                    Write_flshWrite()
                                    Call WaitTicker(10)
                                    Call flDirty()
                                    Call WaitTicker(75)
                                    Call openMessageForm("Changes Saved, Flash Updated", Nothing, "")

                                Else
                                    Call openMessageForm("The Number Of Transmitter Flash Writes Has Been Exceeded", PublicMessageOptions.CRITICAL, "FLASH WRITES EXCEEDED")
                                End If
                                ' Polling is switched back on in both the write and the limit
                                ' branches before leaving.
                                PollForData = True
                                Exit Sub
                        End Select

                    End If
                End If
            End If
        Catch Ex As Exception
            If DebugModeFlag = True Then
                MsgBox(Ex.ToString, MsgBoxStyle.Exclamation, "ERROR")
                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If
            End If
            If DebugModeVFlag = True Then
                MsgBox(Ex.Message)
                MsgBox(Ex.StackTrace)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' The local and system maximum boxes share btn_Write_maxCfm with txt_maxCfm3_4.
    ''' </summary>
    Private Sub txt_maxCfmLocal_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_maxCfmLocal.KeyDown
        If e.KeyCode <> Keys.Tab Then
            btn_Write_maxCfm.Enabled = True
        End If
    End Sub

    Private Sub txt_maxCfmSystem_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_maxCfmSystem.KeyDown
        If e.KeyCode <> Keys.Tab Then
            btn_Write_maxCfm.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Every AIM query handler follows this order: disable the frmCommunications command group, run
    ''' the query, pause, re-enable the group, then copy the shared AccuNet value into the box.
    ''' Setting Text from code raises no KeyDown, so showing the result does not enable the matching
    ''' write button.
    ''' </summary>
    Private Sub btnAimAccunetId_Click(sender As Object, e As EventArgs) Handles btnAimAccunetId.Click
        frmCommunications.gbCommandButtons.Enabled = False

        AimAccunetId()
        Call WaitTicker(10)
        frmCommunications.gbCommandButtons.Enabled = True

        txtAimAccunetId.Text = AccuNetId
    End Sub

    Private Sub btnAimCpuId_Click(sender As Object, e As EventArgs) Handles btnAimCpuId.Click
        frmCommunications.gbCommandButtons.Enabled = False

        AimCpuId()
        Call WaitTicker(10)
        frmCommunications.gbCommandButtons.Enabled = True

        txtAimCpuId.Text = AccuNetCpuId
    End Sub

    Private Sub btnAimCpuType_Click(sender As Object, e As EventArgs) Handles btnAimCpuType.Click
        frmCommunications.gbCommandButtons.Enabled = False

        AimCpuType()
        Call WaitTicker(10)
        frmCommunications.gbCommandButtons.Enabled = True

        txtAimCpuType.Text = AccuNetCpuType
    End Sub

    Private Sub btnAimEsn_Click(sender As Object, e As EventArgs) Handles btnAimEsn.Click
        frmCommunications.gbCommandButtons.Enabled = False

        AimEsn()
        Call WaitTicker(10)
        frmCommunications.gbCommandButtons.Enabled = True

        txtAimEsn.Text = AccuNetEsn
    End Sub

    Private Sub btnAimFlDirty_Click(sender As Object, e As EventArgs) Handles btnAimFlDirty.Click
        frmCommunications.gbCommandButtons.Enabled = False

        AimFlDirty()
        Call WaitTicker(10)
        frmCommunications.gbCommandButtons.Enabled = True

        txtAimFlDirty.Text = AccuNetFlDirty
    End Sub

    Private Sub btnAimFlshCnt_Click(sender As Object, e As EventArgs) Handles btnAimFlshCnt.Click
        frmCommunications.gbCommandButtons.Enabled = False

        AimFlshCnt()
        Call WaitTicker(10)
        frmCommunications.gbCommandButtons.Enabled = True

        txtAimFlshCnt.Text = AccuNetFlshCnt
    End Sub

    Private Sub btnAimHostEsn_Click(sender As Object, e As EventArgs) Handles btnAimHostEsn.Click
        frmCommunications.gbCommandButtons.Enabled = False

        AimHostEsn()
        Call WaitTicker(10)
        frmCommunications.gbCommandButtons.Enabled = True

        txtAimHostEsn.Text = AccuNetHostEsn
    End Sub

    Private Sub btnAimName_Click(sender As Object, e As EventArgs) Handles btnAimName.Click
        frmCommunications.gbCommandButtons.Enabled = False

        AimName()

        Call WaitTicker(10)
        frmCommunications.gbCommandButtons.Enabled = True

        txtAimName.Text = AccuNetName
    End Sub

    ''' <summary>
    ''' The node map query fills four shared values, one per box.
    ''' </summary>
    Private Sub btnAimNodeMap_Click(sender As Object, e As EventArgs) Handles btnAimNodeMap.Click
        frmCommunications.gbCommandButtons.Enabled = False

        AimNodeMap()
        Call WaitTicker(10)
        frmCommunications.gbCommandButtons.Enabled = True

        txtAimNodeMap1.Text = AccuNetNodeMap1
        txtAimNodeMap2.Text = AccuNetNodeMap2
        txtAimNodeMap3.Text = AccuNetNodeMap3
        txtAimNodeMap4.Text = AccuNetNodeMap4

    End Sub

    Private Sub btnAimProbe_Click(sender As Object, e As EventArgs) Handles btnAimProbe.Click
    End Sub

    ''' <summary>
    ''' The sum query fills two shared values, shown in two boxes.
    ''' </summary>
    Private Sub btnAimSum_Click(sender As Object, e As EventArgs) Handles btnAimSum.Click
        frmCommunications.gbCommandButtons.Enabled = False

        AimSum()
        Call WaitTicker(10)
        frmCommunications.gbCommandButtons.Enabled = True

        txtAimSum1.Text = AccuNetSum1
        txtAimSum2.Text = AccuNetSum2

    End Sub

    Private Sub btnAimVarOut_Click(sender As Object, e As EventArgs) Handles btnAimVarOut.Click
        frmCommunications.gbCommandButtons.Enabled = False

        AimVarOut()
        Call WaitTicker(10)
        frmCommunications.gbCommandButtons.Enabled = True

        txtAimVarOut.Text = AccuNetVarOut
    End Sub

    Private Sub btnAimVersion_Click(sender As Object, e As EventArgs) Handles btnAimVersion.Click
        frmCommunications.gbCommandButtons.Enabled = False

        AimVersion()
        Call WaitTicker(10)
        frmCommunications.gbCommandButtons.Enabled = True

        txtAimVersion.Text = AccuNetVersion
    End Sub

    ''' <summary>
    ''' Editing an AIM field enables only that field's write button, so each AIM value is written on
    ''' its own.
    ''' </summary>
    Private Sub txtAimAccunetId_KeyDown(sender As Object, e As KeyEventArgs) Handles txtAimAccunetId.KeyDown
        If e.KeyCode <> Keys.Tab Then
            btnWriteAimAccunetId.Enabled = True
        End If
    End Sub

    Private Sub txtAimEsn_KeyDown(sender As Object, e As KeyEventArgs) Handles txtAimEsn.KeyDown
        If e.KeyCode <> Keys.Tab Then
            btnWriteAimEsn.Enabled = True
        End If
    End Sub

    Private Sub txtAimFlshCnt_KeyDown(sender As Object, e As KeyEventArgs) Handles txtAimFlshCnt.KeyDown
        If e.KeyCode <> Keys.Tab Then
            btnWriteAimFlshCnt.Enabled = True
        End If
    End Sub

    Private Sub txtAimHostEsn_KeyDown(sender As Object, e As KeyEventArgs) Handles txtAimHostEsn.KeyDown
        If e.KeyCode <> Keys.Tab Then
            btnWriteAimHostEsn.Enabled = True
        End If
    End Sub

    Private Sub txtAimName_KeyDown(sender As Object, e As KeyEventArgs) Handles txtAimName.KeyDown
        If e.KeyCode <> Keys.Tab Then
            btnWriteAimName.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Both totalizer boxes and cmboAimTotalizerMode share btnWriteAimTotalizer, because the three
    ''' values are written together.
    ''' </summary>
    Private Sub txtAimTotalizerMode1_KeyDown(sender As Object, e As KeyEventArgs) Handles txtAimTotalizerMode1.KeyDown
        If e.KeyCode <> Keys.Tab Then
            btnWriteAimTotalizer.Enabled = True
        End If
    End Sub

    Private Sub txtAimTotalizerMode2_KeyDown(sender As Object, e As KeyEventArgs) Handles txtAimTotalizerMode2.KeyDown
        If e.KeyCode <> Keys.Tab Then
            btnWriteAimTotalizer.Enabled = True
        End If
    End Sub

    Private Sub cmboAimTotalizerMode_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmboAimTotalizerMode.SelectionChangeCommitted
        btnWriteAimTotalizer.Enabled = True
    End Sub

    ''' <summary>
    ''' Each AIM write stages the box text in v1, calls the write, pauses, and refills the box from
    ''' the shared value. The box then shows that value rather than what was typed, and the button
    ''' is disabled until the next edit.
    ''' </summary>
    Private Sub btnWriteAimAccunetId_Click(sender As Object, e As EventArgs) Handles btnWriteAimAccunetId.Click
        v1 = txtAimAccunetId.Text
        Call WriteAimAccunetId()
        Call WaitTicker(10)
        txtAimAccunetId.Text = AccuNetId
        btnWriteAimAccunetId.Enabled = False
    End Sub

    Private Sub btnWriteAimEsn_Click(sender As Object, e As EventArgs) Handles btnWriteAimEsn.Click
        v1 = txtAimEsn.Text
        Call WriteAimEsn()
        Call WaitTicker(10)
        txtAimEsn.Text = AccuNetEsn
        btnWriteAimEsn.Enabled = False
    End Sub

    Private Sub btnWriteAimFlshCnt_Click(sender As Object, e As EventArgs) Handles btnWriteAimFlshCnt.Click
        v1 = txtAimFlshCnt.Text
        Call WriteAimFlshCnt()
        Call WaitTicker(10)
        txtAimFlshCnt.Text = AccuNetFlshCnt
        btnWriteAimFlshCnt.Enabled = False
    End Sub

    Private Sub btnWriteAimHostEsn_Click(sender As Object, e As EventArgs) Handles btnWriteAimHostEsn.Click
        v1 = txtAimHostEsn.Text
        Call WriteAimHostEsn()
        Call WaitTicker(10)
        txtAimHostEsn.Text = AccuNetHostEsn
        btnWriteAimHostEsn.Enabled = False
    End Sub

    Private Sub btnWriteAimName_Click(sender As Object, e As EventArgs) Handles btnWriteAimName.Click
        v1 = txtAimName.Text
        Call WriteAimName()
        Call WaitTicker(10)
        txtAimName.Text = AccuNetName
        btnWriteAimName.Enabled = False
    End Sub

    ''' <summary>
    ''' The combo text goes to v1 and the two boxes to v2 and v3. Unlike the other AIM writes,
    ''' nothing is refilled afterwards, so the boxes keep what was typed.
    ''' </summary>
    Private Sub btnWriteAimTotalizer_Click(sender As Object, e As EventArgs) Handles btnWriteAimTotalizer.Click
        v1 = cmboAimTotalizerMode.Text
        v2 = txtAimTotalizerMode1.Text
        v3 = txtAimTotalizerMode2.Text

        Call WriteAimTotalizer()
        Call WaitTicker(10)
        btnWriteAimTotalizer.Enabled = False
    End Sub

    Private Sub btnAimTotalizer_Click(sender As Object, e As EventArgs) Handles btnAimTotalizer.Click

    End Sub

    Private Sub frmViewAll_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The window is placed before the title and tabs are set.
        Location = GetRelativePosition()

        ' The AIM tab is removed only when the device type is GARVIDEX4000. For other types, the
        ' firmware test picks the title, and the tab stays even when the title reads GARVIDEX4000.
        If DeviceType = "GARVIDEX4000" Then
            Me.Text = String.Format("{0} Master Parameter Window", "GARVIDEX4000")
            ' Removing the page from TabPages hides it for this instance only. Its controls and
            ' the handlers above still exist but cannot be reached by the user.
            TabControl1.TabPages.Remove(tabAimCommands)
        Else
            Dim testForGARVIDEX6000 As Boolean = GARVIDEXFirmwareTest()
            If testForGARVIDEX6000 = True Then
                Me.Text = String.Format("{0} Master Parameter Window", "GARVIDEX6000")
            Else
                Me.Text = String.Format("{0} Master Parameter Window", "GARVIDEX4000")
            End If
        End If

    End Sub
End Class
